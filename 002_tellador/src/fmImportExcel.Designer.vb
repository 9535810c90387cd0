<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmImportExcel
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmImportExcel))
        Me.lbCbExcelSheet = New System.Windows.Forms.Label
        Me.lbLbImportFile = New System.Windows.Forms.Label
        Me.lbImportFile = New System.Windows.Forms.Label
        Me.bnOK = New System.Windows.Forms.Button
        Me.CheckBoxHeader = New System.Windows.Forms.CheckBox
        Me.bnPreview = New System.Windows.Forms.Button
        Me.liSheetNames = New System.Windows.Forms.ListBox
        Me.bnCancel = New System.Windows.Forms.Button
        Me.dgPreview = New System.Windows.Forms.DataGridView
        CType(Me.dgPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbCbExcelSheet
        '
        resources.ApplyResources(Me.lbCbExcelSheet, "lbCbExcelSheet")
        Me.lbCbExcelSheet.Name = "lbCbExcelSheet"
        '
        'lbLbImportFile
        '
        resources.ApplyResources(Me.lbLbImportFile, "lbLbImportFile")
        Me.lbLbImportFile.Name = "lbLbImportFile"
        '
        'lbImportFile
        '
        Me.lbImportFile.BackColor = System.Drawing.SystemColors.Window
        Me.lbImportFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        resources.ApplyResources(Me.lbImportFile, "lbImportFile")
        Me.lbImportFile.Name = "lbImportFile"
        '
        'bnOK
        '
        resources.ApplyResources(Me.bnOK, "bnOK")
        Me.bnOK.Name = "bnOK"
        Me.bnOK.UseVisualStyleBackColor = True
        '
        'CheckBoxHeader
        '
        resources.ApplyResources(Me.CheckBoxHeader, "CheckBoxHeader")
        Me.CheckBoxHeader.Name = "CheckBoxHeader"
        Me.CheckBoxHeader.UseVisualStyleBackColor = True
        '
        'bnPreview
        '
        resources.ApplyResources(Me.bnPreview, "bnPreview")
        Me.bnPreview.Name = "bnPreview"
        Me.bnPreview.UseVisualStyleBackColor = True
        '
        'liSheetNames
        '
        resources.ApplyResources(Me.liSheetNames, "liSheetNames")
        Me.liSheetNames.FormattingEnabled = True
        Me.liSheetNames.Name = "liSheetNames"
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
        'fmImportExcel
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.dgPreview)
        Me.Controls.Add(Me.liSheetNames)
        Me.Controls.Add(Me.bnPreview)
        Me.Controls.Add(Me.CheckBoxHeader)
        Me.Controls.Add(Me.bnCancel)
        Me.Controls.Add(Me.bnOK)
        Me.Controls.Add(Me.lbImportFile)
        Me.Controls.Add(Me.lbLbImportFile)
        Me.Controls.Add(Me.lbCbExcelSheet)
        Me.Name = "fmImportExcel"
        CType(Me.dgPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lbCbExcelSheet As System.Windows.Forms.Label
    Friend WithEvents lbLbImportFile As System.Windows.Forms.Label
    Friend WithEvents lbImportFile As System.Windows.Forms.Label
    Friend WithEvents bnOK As System.Windows.Forms.Button
    Friend WithEvents CheckBoxHeader As System.Windows.Forms.CheckBox
    Friend WithEvents bnPreview As System.Windows.Forms.Button
    Friend WithEvents liSheetNames As System.Windows.Forms.ListBox
    Friend WithEvents bnCancel As System.Windows.Forms.Button
    Friend WithEvents dgPreview As System.Windows.Forms.DataGridView
End Class
