<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmNamEingabe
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmNamEingabe))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lbNachname = New System.Windows.Forms.Label
        Me.tbNachname = New System.Windows.Forms.TextBox
        Me.lbWeitereVornamen = New System.Windows.Forms.Label
        Me.tbWeitereVornamen = New System.Windows.Forms.TextBox
        Me.lbVorname = New System.Windows.Forms.Label
        Me.tbVorname = New System.Windows.Forms.TextBox
        Me.lbSuffix = New System.Windows.Forms.Label
        Me.cbSuffix = New System.Windows.Forms.ComboBox
        Me.lbAnrede = New System.Windows.Forms.Label
        Me.cbAnrede = New System.Windows.Forms.ComboBox
        Me.bnOK = New System.Windows.Forms.Button
        Me.bnCancel = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = Nothing
        Me.GroupBox1.AccessibleName = Nothing
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.BackgroundImage = Nothing
        Me.GroupBox1.Controls.Add(Me.lbNachname)
        Me.GroupBox1.Controls.Add(Me.tbNachname)
        Me.GroupBox1.Controls.Add(Me.lbWeitereVornamen)
        Me.GroupBox1.Controls.Add(Me.tbWeitereVornamen)
        Me.GroupBox1.Controls.Add(Me.lbVorname)
        Me.GroupBox1.Controls.Add(Me.tbVorname)
        Me.GroupBox1.Controls.Add(Me.lbSuffix)
        Me.GroupBox1.Controls.Add(Me.cbSuffix)
        Me.GroupBox1.Controls.Add(Me.lbAnrede)
        Me.GroupBox1.Controls.Add(Me.cbAnrede)
        Me.GroupBox1.Font = Nothing
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'lbNachname
        '
        Me.lbNachname.AccessibleDescription = Nothing
        Me.lbNachname.AccessibleName = Nothing
        resources.ApplyResources(Me.lbNachname, "lbNachname")
        Me.lbNachname.Font = Nothing
        Me.lbNachname.Name = "lbNachname"
        '
        'tbNachname
        '
        Me.tbNachname.AccessibleDescription = Nothing
        Me.tbNachname.AccessibleName = Nothing
        resources.ApplyResources(Me.tbNachname, "tbNachname")
        Me.tbNachname.BackgroundImage = Nothing
        Me.tbNachname.Font = Nothing
        Me.tbNachname.Name = "tbNachname"
        '
        'lbWeitereVornamen
        '
        Me.lbWeitereVornamen.AccessibleDescription = Nothing
        Me.lbWeitereVornamen.AccessibleName = Nothing
        resources.ApplyResources(Me.lbWeitereVornamen, "lbWeitereVornamen")
        Me.lbWeitereVornamen.Font = Nothing
        Me.lbWeitereVornamen.Name = "lbWeitereVornamen"
        '
        'tbWeitereVornamen
        '
        Me.tbWeitereVornamen.AccessibleDescription = Nothing
        Me.tbWeitereVornamen.AccessibleName = Nothing
        resources.ApplyResources(Me.tbWeitereVornamen, "tbWeitereVornamen")
        Me.tbWeitereVornamen.BackgroundImage = Nothing
        Me.tbWeitereVornamen.Font = Nothing
        Me.tbWeitereVornamen.Name = "tbWeitereVornamen"
        '
        'lbVorname
        '
        Me.lbVorname.AccessibleDescription = Nothing
        Me.lbVorname.AccessibleName = Nothing
        resources.ApplyResources(Me.lbVorname, "lbVorname")
        Me.lbVorname.Font = Nothing
        Me.lbVorname.Name = "lbVorname"
        '
        'tbVorname
        '
        Me.tbVorname.AccessibleDescription = Nothing
        Me.tbVorname.AccessibleName = Nothing
        resources.ApplyResources(Me.tbVorname, "tbVorname")
        Me.tbVorname.BackgroundImage = Nothing
        Me.tbVorname.Font = Nothing
        Me.tbVorname.Name = "tbVorname"
        '
        'lbSuffix
        '
        Me.lbSuffix.AccessibleDescription = Nothing
        Me.lbSuffix.AccessibleName = Nothing
        resources.ApplyResources(Me.lbSuffix, "lbSuffix")
        Me.lbSuffix.Font = Nothing
        Me.lbSuffix.Name = "lbSuffix"
        '
        'cbSuffix
        '
        Me.cbSuffix.AccessibleDescription = Nothing
        Me.cbSuffix.AccessibleName = Nothing
        resources.ApplyResources(Me.cbSuffix, "cbSuffix")
        Me.cbSuffix.BackgroundImage = Nothing
        Me.cbSuffix.Font = Nothing
        Me.cbSuffix.FormattingEnabled = True
        Me.cbSuffix.Items.AddRange(New Object() {resources.GetString("cbSuffix.Items"), resources.GetString("cbSuffix.Items1")})
        Me.cbSuffix.Name = "cbSuffix"
        '
        'lbAnrede
        '
        Me.lbAnrede.AccessibleDescription = Nothing
        Me.lbAnrede.AccessibleName = Nothing
        resources.ApplyResources(Me.lbAnrede, "lbAnrede")
        Me.lbAnrede.Font = Nothing
        Me.lbAnrede.Name = "lbAnrede"
        '
        'cbAnrede
        '
        Me.cbAnrede.AccessibleDescription = Nothing
        Me.cbAnrede.AccessibleName = Nothing
        resources.ApplyResources(Me.cbAnrede, "cbAnrede")
        Me.cbAnrede.BackgroundImage = Nothing
        Me.cbAnrede.Font = Nothing
        Me.cbAnrede.FormattingEnabled = True
        Me.cbAnrede.Items.AddRange(New Object() {resources.GetString("cbAnrede.Items"), resources.GetString("cbAnrede.Items1"), resources.GetString("cbAnrede.Items2"), resources.GetString("cbAnrede.Items3"), resources.GetString("cbAnrede.Items4"), resources.GetString("cbAnrede.Items5")})
        Me.cbAnrede.Name = "cbAnrede"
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
        'fmNamEingabe
        '
        Me.AcceptButton = Me.bnOK
        Me.AccessibleDescription = Nothing
        Me.AccessibleName = Nothing
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = Nothing
        Me.CancelButton = Me.bnCancel
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = Nothing
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fmNamEingabe"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents tbVorname As System.Windows.Forms.TextBox
    Friend WithEvents lbAnrede As System.Windows.Forms.Label
    Friend WithEvents cbAnrede As System.Windows.Forms.ComboBox
    Friend WithEvents bnCancel As System.Windows.Forms.Button
    Friend WithEvents lbVorname As System.Windows.Forms.Label
    Friend WithEvents lbNachname As System.Windows.Forms.Label
    Friend WithEvents tbNachname As System.Windows.Forms.TextBox
    Friend WithEvents lbWeitereVornamen As System.Windows.Forms.Label
    Friend WithEvents tbWeitereVornamen As System.Windows.Forms.TextBox
    Friend WithEvents lbSuffix As System.Windows.Forms.Label
    Friend WithEvents cbSuffix As System.Windows.Forms.ComboBox

End Class
