<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmAdrEingabe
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

    'Hinweis: Die folgende Routine wird vom Windows Form-Designer benötigt.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmAdrEingabe))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lbLand = New System.Windows.Forms.Label
        Me.tbLand = New System.Windows.Forms.TextBox
        Me.lbRegion = New System.Windows.Forms.Label
        Me.tbRegion = New System.Windows.Forms.TextBox
        Me.lbOrt = New System.Windows.Forms.Label
        Me.tbOrt = New System.Windows.Forms.TextBox
        Me.lbPLZ = New System.Windows.Forms.Label
        Me.tbPLZ = New System.Windows.Forms.TextBox
        Me.lbStrasse = New System.Windows.Forms.Label
        Me.tbStrasse = New System.Windows.Forms.TextBox
        Me.bnOK = New System.Windows.Forms.Button
        Me.bnCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lbLand)
        Me.GroupBox1.Controls.Add(Me.tbLand)
        Me.GroupBox1.Controls.Add(Me.lbRegion)
        Me.GroupBox1.Controls.Add(Me.tbRegion)
        Me.GroupBox1.Controls.Add(Me.lbOrt)
        Me.GroupBox1.Controls.Add(Me.tbOrt)
        Me.GroupBox1.Controls.Add(Me.lbPLZ)
        Me.GroupBox1.Controls.Add(Me.tbPLZ)
        Me.GroupBox1.Controls.Add(Me.lbStrasse)
        Me.GroupBox1.Controls.Add(Me.tbStrasse)
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'lbLand
        '
        resources.ApplyResources(Me.lbLand, "lbLand")
        Me.lbLand.Name = "lbLand"
        '
        'tbLand
        '
        resources.ApplyResources(Me.tbLand, "tbLand")
        Me.tbLand.Name = "tbLand"
        '
        'lbRegion
        '
        resources.ApplyResources(Me.lbRegion, "lbRegion")
        Me.lbRegion.Name = "lbRegion"
        '
        'tbRegion
        '
        resources.ApplyResources(Me.tbRegion, "tbRegion")
        Me.tbRegion.Name = "tbRegion"
        '
        'lbOrt
        '
        resources.ApplyResources(Me.lbOrt, "lbOrt")
        Me.lbOrt.Name = "lbOrt"
        '
        'tbOrt
        '
        resources.ApplyResources(Me.tbOrt, "tbOrt")
        Me.tbOrt.Name = "tbOrt"
        '
        'lbPLZ
        '
        resources.ApplyResources(Me.lbPLZ, "lbPLZ")
        Me.lbPLZ.Name = "lbPLZ"
        '
        'tbPLZ
        '
        resources.ApplyResources(Me.tbPLZ, "tbPLZ")
        Me.tbPLZ.Name = "tbPLZ"
        '
        'lbStrasse
        '
        resources.ApplyResources(Me.lbStrasse, "lbStrasse")
        Me.lbStrasse.Name = "lbStrasse"
        '
        'tbStrasse
        '
        Me.tbStrasse.AcceptsReturn = True
        resources.ApplyResources(Me.tbStrasse, "tbStrasse")
        Me.tbStrasse.Name = "tbStrasse"
        '
        'bnOK
        '
        resources.ApplyResources(Me.bnOK, "bnOK")
        Me.bnOK.Name = "bnOK"
        Me.bnOK.UseVisualStyleBackColor = True
        '
        'bnCancel
        '
        Me.bnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bnCancel, "bnCancel")
        Me.bnCancel.Name = "bnCancel"
        Me.bnCancel.UseVisualStyleBackColor = True
        '
        'fmAdrEingabe
        '
        Me.AcceptButton = Me.bnOK
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bnCancel
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fmAdrEingabe"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents tbStrasse As System.Windows.Forms.TextBox
    Friend WithEvents bnCancel As System.Windows.Forms.Button
    Friend WithEvents lbStrasse As System.Windows.Forms.Label
    Friend WithEvents lbOrt As System.Windows.Forms.Label
    Friend WithEvents tbOrt As System.Windows.Forms.TextBox
    Friend WithEvents lbPLZ As System.Windows.Forms.Label
    Friend WithEvents tbPLZ As System.Windows.Forms.TextBox
    Friend WithEvents lbLand As System.Windows.Forms.Label
    Friend WithEvents tbLand As System.Windows.Forms.TextBox
    Friend WithEvents lbRegion As System.Windows.Forms.Label
    Friend WithEvents tbRegion As System.Windows.Forms.TextBox
End Class
