<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmImportText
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmImportText))
        Me.lbImportFile = New System.Windows.Forms.Label
        Me.lbLbImportFile = New System.Windows.Forms.Label
        Me.bnOK = New System.Windows.Forms.Button
        Me.liFormat = New System.Windows.Forms.ListBox
        Me.liCharSet = New System.Windows.Forms.ListBox
        Me.lbLiFormat = New System.Windows.Forms.Label
        Me.lbLiCharSet = New System.Windows.Forms.Label
        Me.cbDelimiter = New System.Windows.Forms.ComboBox
        Me.CheckBoxHeader = New System.Windows.Forms.CheckBox
        Me.txPreview = New System.Windows.Forms.TextBox
        Me.bnRefreshPreview = New System.Windows.Forms.Button
        Me.bnCancel = New System.Windows.Forms.Button
        Me.dgPreview = New System.Windows.Forms.DataGridView
        Me.lbDelimiter = New System.Windows.Forms.TextBox
        Me.lbGridPreview = New System.Windows.Forms.Label
        Me.lbRawView = New System.Windows.Forms.Label
        CType(Me.dgPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbImportFile
        '
        Me.lbImportFile.BackColor = System.Drawing.SystemColors.Window
        Me.lbImportFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbImportFile, "lbImportFile")
        Me.lbImportFile.Name = "lbImportFile"
        '
        'lbLbImportFile
        '
        resources.ApplyResources(Me.lbLbImportFile, "lbLbImportFile")
        Me.lbLbImportFile.Name = "lbLbImportFile"
        '
        'bnOK
        '
        resources.ApplyResources(Me.bnOK, "bnOK")
        Me.bnOK.Name = "bnOK"
        Me.bnOK.UseVisualStyleBackColor = True
        '
        'liFormat
        '
        resources.ApplyResources(Me.liFormat, "liFormat")
        Me.liFormat.FormattingEnabled = True
        Me.liFormat.Items.AddRange(New Object() {resources.GetString("liFormat.Items"), resources.GetString("liFormat.Items1")})
        Me.liFormat.Name = "liFormat"
        '
        'liCharSet
        '
        resources.ApplyResources(Me.liCharSet, "liCharSet")
        Me.liCharSet.FormattingEnabled = True
        Me.liCharSet.Items.AddRange(New Object() {resources.GetString("liCharSet.Items"), resources.GetString("liCharSet.Items1")})
        Me.liCharSet.Name = "liCharSet"
        '
        'lbLiFormat
        '
        resources.ApplyResources(Me.lbLiFormat, "lbLiFormat")
        Me.lbLiFormat.Name = "lbLiFormat"
        '
        'lbLiCharSet
        '
        resources.ApplyResources(Me.lbLiCharSet, "lbLiCharSet")
        Me.lbLiCharSet.Name = "lbLiCharSet"
        '
        'cbDelimiter
        '
        resources.ApplyResources(Me.cbDelimiter, "cbDelimiter")
        Me.cbDelimiter.FormattingEnabled = True
        Me.cbDelimiter.Items.AddRange(New Object() {resources.GetString("cbDelimiter.Items"), resources.GetString("cbDelimiter.Items1"), resources.GetString("cbDelimiter.Items2")})
        Me.cbDelimiter.Name = "cbDelimiter"
        '
        'CheckBoxHeader
        '
        resources.ApplyResources(Me.CheckBoxHeader, "CheckBoxHeader")
        Me.CheckBoxHeader.Name = "CheckBoxHeader"
        Me.CheckBoxHeader.UseVisualStyleBackColor = True
        '
        'txPreview
        '
        Me.txPreview.BackColor = System.Drawing.SystemColors.Window
        resources.ApplyResources(Me.txPreview, "txPreview")
        Me.txPreview.Name = "txPreview"
        Me.txPreview.ReadOnly = True
        Me.txPreview.TabStop = False
        '
        'bnRefreshPreview
        '
        resources.ApplyResources(Me.bnRefreshPreview, "bnRefreshPreview")
        Me.bnRefreshPreview.Name = "bnRefreshPreview"
        Me.bnRefreshPreview.UseVisualStyleBackColor = True
        '
        'bnCancel
        '
        Me.bnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bnCancel, "bnCancel")
        Me.bnCancel.Name = "bnCancel"
        Me.bnCancel.UseVisualStyleBackColor = True
        '
        'dgPreview
        '
        Me.dgPreview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.dgPreview, "dgPreview")
        Me.dgPreview.Name = "dgPreview"
        Me.dgPreview.ReadOnly = True
        '
        'lbDelimiter
        '
        Me.lbDelimiter.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.lbDelimiter, "lbDelimiter")
        Me.lbDelimiter.Name = "lbDelimiter"
        Me.lbDelimiter.ReadOnly = True
        '
        'lbGridPreview
        '
        resources.ApplyResources(Me.lbGridPreview, "lbGridPreview")
        Me.lbGridPreview.Name = "lbGridPreview"
        '
        'lbRawView
        '
        resources.ApplyResources(Me.lbRawView, "lbRawView")
        Me.lbRawView.Name = "lbRawView"
        '
        'fmImportText
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lbRawView)
        Me.Controls.Add(Me.lbGridPreview)
        Me.Controls.Add(Me.lbDelimiter)
        Me.Controls.Add(Me.dgPreview)
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnRefreshPreview)
        Me.Controls.Add(Me.txPreview)
        Me.Controls.Add(Me.CheckBoxHeader)
        Me.Controls.Add(Me.cbDelimiter)
        Me.Controls.Add(Me.lbLiCharSet)
        Me.Controls.Add(Me.lbLiFormat)
        Me.Controls.Add(Me.liCharSet)
        Me.Controls.Add(Me.liFormat)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.lbImportFile)
        Me.Controls.Add(Me.lbLbImportFile)
        Me.Name = "fmImportText"
        CType(Me.dgPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbImportFile As System.Windows.Forms.Label
    Friend WithEvents lbLbImportFile As System.Windows.Forms.Label
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents liFormat As System.Windows.Forms.ListBox
    Friend WithEvents liCharSet As System.Windows.Forms.ListBox
    Friend WithEvents lbLiFormat As System.Windows.Forms.Label
    Friend WithEvents lbLiCharSet As System.Windows.Forms.Label
    Friend WithEvents cbDelimiter As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxHeader As System.Windows.Forms.CheckBox
    Friend WithEvents txPreview As System.Windows.Forms.TextBox
    Friend WithEvents bnRefreshPreview As System.Windows.Forms.Button
    Friend WithEvents bnCancel As System.Windows.Forms.Button
    Friend WithEvents dgPreview As System.Windows.Forms.DataGridView
    Friend WithEvents lbDelimiter As System.Windows.Forms.TextBox
    Friend WithEvents lbGridPreview As System.Windows.Forms.Label
    Friend WithEvents lbRawView As System.Windows.Forms.Label
End Class
