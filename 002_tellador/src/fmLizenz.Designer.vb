<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmLizenz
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmLizenz))
        Me.lbEmail = New System.Windows.Forms.Label
        Me.tbUsrDat = New System.Windows.Forms.TextBox
        Me.lbLicenseKey = New System.Windows.Forms.Label
        Me.tbUsrLic = New System.Windows.Forms.TextBox
        Me.lbStatus = New System.Windows.Forms.Label
        Me.bnRegister = New System.Windows.Forms.Button
        Me.bnCancel = New System.Windows.Forms.Button
        Me.lbIntro = New System.Windows.Forms.Label
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.lbFrageLizenz1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lbEmail
        '
        resources.ApplyResources(Me.lbEmail, "lbEmail")
        Me.lbEmail.Name = "lbEmail"
        '
        'tbUsrDat
        '
        resources.ApplyResources(Me.tbUsrDat, "tbUsrDat")
        Me.tbUsrDat.Name = "tbUsrDat"
        '
        'lbLicenseKey
        '
        resources.ApplyResources(Me.lbLicenseKey, "lbLicenseKey")
        Me.lbLicenseKey.Name = "lbLicenseKey"
        '
        'tbUsrLic
        '
        resources.ApplyResources(Me.tbUsrLic, "tbUsrLic")
        Me.tbUsrLic.Name = "tbUsrLic"
        '
        'lbStatus
        '
        resources.ApplyResources(Me.lbStatus, "lbStatus")
        Me.lbStatus.Name = "lbStatus"
        '
        'bnRegister
        '
        resources.ApplyResources(Me.bnRegister, "bnRegister")
        Me.bnRegister.Name = "bnRegister"
        Me.bnRegister.UseVisualStyleBackColor = True
        '
        'bnCancel
        '
        Me.bnCancel.CausesValidation = False
        Me.bnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bnCancel, "bnCancel")
        Me.bnCancel.Name = "bnCancel"
        Me.bnCancel.UseVisualStyleBackColor = True
        '
        'lbIntro
        '
        resources.ApplyResources(Me.lbIntro, "lbIntro")
        Me.lbIntro.Name = "lbIntro"
        '
        'LinkLabel1
        '
        resources.ApplyResources(Me.LinkLabel1, "LinkLabel1")
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'lbFrageLizenz1
        '
        resources.ApplyResources(Me.lbFrageLizenz1, "lbFrageLizenz1")
        Me.lbFrageLizenz1.Name = "lbFrageLizenz1"
        '
        'fmLizenz
        '
        Me.AcceptButton = Me.bnRegister
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bnCancel
        Me.Controls.Add(Me.lbFrageLizenz1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lbIntro)
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnRegister)
        Me.Controls.Add(Me.lbStatus)
        Me.Controls.Add(Me.tbUsrLic)
        Me.Controls.Add(Me.lbLicenseKey)
        Me.Controls.Add(Me.tbUsrDat)
        Me.Controls.Add(Me.lbEmail)
        Me.Name = "fmLizenz"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbEmail As System.Windows.Forms.Label
    Friend WithEvents tbUsrDat As System.Windows.Forms.TextBox
    Friend WithEvents lbLicenseKey As System.Windows.Forms.Label
    Friend WithEvents tbUsrLic As System.Windows.Forms.TextBox
    Friend WithEvents lbStatus As System.Windows.Forms.Label
    Friend WithEvents bnRegister As System.Windows.Forms.Button
    Friend WithEvents bnCancel As System.Windows.Forms.Button
    Friend WithEvents lbIntro As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbFrageLizenz1 As System.Windows.Forms.Label
End Class
