<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmEinstellungen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmEinstellungen))
        Me.Label1 = New System.Windows.Forms.Label
        Me.bnBrowse = New System.Windows.Forms.Button
        Me.txDBPath = New System.Windows.Forms.TextBox
        Me.bnCompactDB = New System.Windows.Forms.Button
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.lbUserInfo = New System.Windows.Forms.Label
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label2 = New System.Windows.Forms.Label
        Me.txDbName = New System.Windows.Forms.TextBox
        Me.bnChangeName = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.bnChangeFolder = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.txDbIndividual = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GarrimexDataSet = New tellador.garrimexDataSet
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.GarrimexDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = Nothing
        Me.Label1.AccessibleName = Nothing
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Label1.Name = "Label1"
        '
        'bnBrowse
        '
        Me.bnBrowse.AccessibleDescription = Nothing
        Me.bnBrowse.AccessibleName = Nothing
        resources.ApplyResources(Me.bnBrowse, "bnBrowse")
        Me.bnBrowse.BackgroundImage = Nothing
        Me.bnBrowse.Image = Global.tellador.My.Resources.Resources.Folder_Open1
        Me.bnBrowse.Name = "bnBrowse"
        Me.bnBrowse.UseVisualStyleBackColor = True
        '
        'txDBPath
        '
        Me.txDBPath.AccessibleDescription = Nothing
        Me.txDBPath.AccessibleName = Nothing
        resources.ApplyResources(Me.txDBPath, "txDBPath")
        Me.txDBPath.BackColor = System.Drawing.SystemColors.Control
        Me.txDBPath.BackgroundImage = Nothing
        Me.txDBPath.Name = "txDBPath"
        Me.txDBPath.ReadOnly = True
        Me.txDBPath.TabStop = False
        '
        'bnCompactDB
        '
        Me.bnCompactDB.AccessibleDescription = Nothing
        Me.bnCompactDB.AccessibleName = Nothing
        resources.ApplyResources(Me.bnCompactDB, "bnCompactDB")
        Me.bnCompactDB.BackgroundImage = Nothing
        Me.bnCompactDB.Image = Global.tellador.My.Resources.Resources.Gear1
        Me.bnCompactDB.Name = "bnCompactDB"
        Me.bnCompactDB.UseVisualStyleBackColor = True
        '
        'FolderBrowserDialog1
        '
        resources.ApplyResources(Me.FolderBrowserDialog1, "FolderBrowserDialog1")
        '
        'lbUserInfo
        '
        Me.lbUserInfo.AccessibleDescription = Nothing
        Me.lbUserInfo.AccessibleName = Nothing
        resources.ApplyResources(Me.lbUserInfo, "lbUserInfo")
        Me.lbUserInfo.BackColor = System.Drawing.SystemColors.Control
        Me.lbUserInfo.Font = Nothing
        Me.lbUserInfo.Name = "lbUserInfo"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = ""
        resources.ApplyResources(Me.OpenFileDialog1, "OpenFileDialog1")
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = Nothing
        Me.Label2.AccessibleName = Nothing
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'txDbName
        '
        Me.txDbName.AccessibleDescription = Nothing
        Me.txDbName.AccessibleName = Nothing
        resources.ApplyResources(Me.txDbName, "txDbName")
        Me.txDbName.BackColor = System.Drawing.SystemColors.Control
        Me.txDbName.BackgroundImage = Nothing
        Me.txDbName.Name = "txDbName"
        Me.txDbName.TabStop = False
        '
        'bnChangeName
        '
        Me.bnChangeName.AccessibleDescription = Nothing
        Me.bnChangeName.AccessibleName = Nothing
        resources.ApplyResources(Me.bnChangeName, "bnChangeName")
        Me.bnChangeName.BackgroundImage = Nothing
        Me.bnChangeName.Image = Global.tellador.My.Resources.Resources.foldergreen1
        Me.bnChangeName.Name = "bnChangeName"
        Me.bnChangeName.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.bnChangeFolder)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.txDbIndividual)
        Me.GroupBox1.Controls.Add(Me.txDbName)
        Me.GroupBox1.Controls.Add(Me.bnChangeName)
        Me.GroupBox1.Controls.Add(Me.txDBPath)
        Me.GroupBox1.Controls.Add(Me.bnBrowse)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'bnChangeFolder
        '
        Me.bnChangeFolder.AccessibleDescription = Nothing
        Me.bnChangeFolder.AccessibleName = Nothing
        resources.ApplyResources(Me.bnChangeFolder, "bnChangeFolder")
        Me.bnChangeFolder.BackgroundImage = Nothing
        Me.bnChangeFolder.Image = Global.tellador.My.Resources.Resources.Folder_Open1
        Me.bnChangeFolder.Name = "bnChangeFolder"
        Me.bnChangeFolder.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = Nothing
        Me.Label3.AccessibleName = Nothing
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'txDbIndividual
        '
        Me.txDbIndividual.AccessibleDescription = Nothing
        Me.txDbIndividual.AccessibleName = Nothing
        resources.ApplyResources(Me.txDbIndividual, "txDbIndividual")
        Me.txDbIndividual.BackColor = System.Drawing.SystemColors.Control
        Me.txDbIndividual.BackgroundImage = Nothing
        Me.txDbIndividual.Name = "txDbIndividual"
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = Nothing
        Me.GroupBox2.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.BackgroundImage = Nothing
        Me.GroupBox2.Controls.Add(Me.bnCompactDB)
        Me.GroupBox2.Font = Nothing
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'GarrimexDataSet
        '
        Me.GarrimexDataSet.DataSetName = "garrimexDataSet"
        Me.GarrimexDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'fmEinstellungen
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbUserInfo)
        Me.Font = Nothing
        Me.KeyPreview = True
        Me.Name = "fmEinstellungen"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.GarrimexDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bnBrowse As System.Windows.Forms.Button
    Friend WithEvents txDBPath As System.Windows.Forms.TextBox
    Friend WithEvents bnCompactDB As System.Windows.Forms.Button
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lbUserInfo As System.Windows.Forms.Label
    Friend WithEvents GarrimexDataSet As garrimexDataSet
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txDbName As System.Windows.Forms.TextBox
    Friend WithEvents bnChangeName As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txDbIndividual As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents bnChangeFolder As System.Windows.Forms.Button
End Class
