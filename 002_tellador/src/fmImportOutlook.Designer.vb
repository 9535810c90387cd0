<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmImportOutlook
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmImportOutlook))
        Me.lbFolders = New System.Windows.Forms.Label
        Me.bnOK = New System.Windows.Forms.Button
        Me.bnPreview = New System.Windows.Forms.Button
        Me.liFoldernames = New System.Windows.Forms.ListBox
        Me.bnCancel = New System.Windows.Forms.Button
        Me.lbMapiProfile = New System.Windows.Forms.Label
        Me.tbMapiProfile = New System.Windows.Forms.TextBox
        Me.tbDisplayUsername = New System.Windows.Forms.TextBox
        Me.lbDisplayUsername = New System.Windows.Forms.Label
        Me.dgPreview = New System.Windows.Forms.DataGridView
        CType(Me.dgPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbFolders
        '
        Me.lbFolders.AccessibleDescription = Nothing
        Me.lbFolders.AccessibleName = Nothing
        resources.ApplyResources(Me.lbFolders, "lbFolders")
        Me.lbFolders.Name = "lbFolders"
        '
        'bnOK
        '
        Me.bnOK.AccessibleDescription = Nothing
        Me.bnOK.AccessibleName = Nothing
        resources.ApplyResources(Me.bnOK, "bnOK")
        Me.bnOK.BackgroundImage = Nothing
        Me.bnOK.Name = "bnOK"
        Me.bnOK.UseVisualStyleBackColor = True
        '
        'bnPreview
        '
        Me.bnPreview.AccessibleDescription = Nothing
        Me.bnPreview.AccessibleName = Nothing
        resources.ApplyResources(Me.bnPreview, "bnPreview")
        Me.bnPreview.BackgroundImage = Nothing
        Me.bnPreview.Font = Nothing
        Me.bnPreview.Name = "bnPreview"
        Me.bnPreview.UseVisualStyleBackColor = True
        '
        'liFoldernames
        '
        Me.liFoldernames.AccessibleDescription = Nothing
        Me.liFoldernames.AccessibleName = Nothing
        resources.ApplyResources(Me.liFoldernames, "liFoldernames")
        Me.liFoldernames.BackgroundImage = Nothing
        Me.liFoldernames.FormattingEnabled = True
        Me.liFoldernames.Name = "liFoldernames"
        '
        'bnCancel
        '
        Me.bnCancel.AccessibleDescription = Nothing
        Me.bnCancel.AccessibleName = Nothing
        resources.ApplyResources(Me.bnCancel, "bnCancel")
        Me.bnCancel.BackgroundImage = Nothing
        Me.bnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bnCancel.Name = "bnCancel"
        Me.bnCancel.UseVisualStyleBackColor = True
        '
        'lbMapiProfile
        '
        Me.lbMapiProfile.AccessibleDescription = Nothing
        Me.lbMapiProfile.AccessibleName = Nothing
        resources.ApplyResources(Me.lbMapiProfile, "lbMapiProfile")
        Me.lbMapiProfile.Name = "lbMapiProfile"
        '
        'tbMapiProfile
        '
        Me.tbMapiProfile.AccessibleDescription = Nothing
        Me.tbMapiProfile.AccessibleName = Nothing
        resources.ApplyResources(Me.tbMapiProfile, "tbMapiProfile")
        Me.tbMapiProfile.BackgroundImage = Nothing
        Me.tbMapiProfile.Name = "tbMapiProfile"
        Me.tbMapiProfile.TabStop = False
        '
        'tbDisplayUsername
        '
        Me.tbDisplayUsername.AccessibleDescription = Nothing
        Me.tbDisplayUsername.AccessibleName = Nothing
        resources.ApplyResources(Me.tbDisplayUsername, "tbDisplayUsername")
        Me.tbDisplayUsername.BackgroundImage = Nothing
        Me.tbDisplayUsername.Name = "tbDisplayUsername"
        '
        'lbDisplayUsername
        '
        Me.lbDisplayUsername.AccessibleDescription = Nothing
        Me.lbDisplayUsername.AccessibleName = Nothing
        resources.ApplyResources(Me.lbDisplayUsername, "lbDisplayUsername")
        Me.lbDisplayUsername.Name = "lbDisplayUsername"
        '
        'dgPreview
        '
        Me.dgPreview.AccessibleDescription = Nothing
        Me.dgPreview.AccessibleName = Nothing
        resources.ApplyResources(Me.dgPreview, "dgPreview")
        Me.dgPreview.BackgroundImage = Nothing
        Me.dgPreview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPreview.Font = Nothing
        Me.dgPreview.Name = "dgPreview"
        Me.dgPreview.ReadOnly = True
        '
        'fmImportOutlook
        '
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.Controls.Add(Me.dgPreview)
        Me.Controls.Add(Me.tbDisplayUsername)
        Me.Controls.Add(Me.lbDisplayUsername)
        Me.Controls.Add(Me.tbMapiProfile)
        Me.Controls.Add(Me.lbMapiProfile)
        Me.Controls.Add(Me.liFoldernames)
        Me.Controls.Add(Me.bnPreview)
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.lbFolders)
        Me.Font = Nothing
        Me.Name = "fmImportOutlook"
        CType(Me.dgPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbFolders As System.Windows.Forms.Label
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents bnPreview As System.Windows.Forms.Button
    Friend WithEvents liFoldernames As System.Windows.Forms.ListBox
    Friend WithEvents bnCancel As System.Windows.Forms.Button
    Friend WithEvents lbMapiProfile As System.Windows.Forms.Label
    Friend WithEvents tbMapiProfile As System.Windows.Forms.TextBox
    Friend WithEvents tbDisplayUsername As System.Windows.Forms.TextBox
    Friend WithEvents lbDisplayUsername As System.Windows.Forms.Label
    Friend WithEvents dgPreview As System.Windows.Forms.DataGridView

End Class
