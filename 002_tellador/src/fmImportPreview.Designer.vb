<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fmImportPreview
    Inherits System.Windows.Forms.Form

    'Форма переопределяет dispose для очистки списка компонентов.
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

    'Является обязательной для конструктора форм Windows Forms
    Private components As System.ComponentModel.IContainer

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    'Для ее изменения используйте конструктор форм Windows Form.  
    'Не изменяйте ее в редакторе исходного кода.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fmImportPreview))
        Me.dgPreview = New System.Windows.Forms.DataGridView
        Me.bnClose = New System.Windows.Forms.Button
        Me.lbUnassignedCount = New System.Windows.Forms.Label
        CType(Me.dgPreview, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgPreview
        '
        Me.dgPreview.AllowUserToAddRows = False
        Me.dgPreview.AllowUserToDeleteRows = False
        Me.dgPreview.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.dgPreview.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        resources.ApplyResources(Me.dgPreview, "dgPreview")
        Me.dgPreview.GridColor = System.Drawing.SystemColors.ControlText
        Me.dgPreview.MultiSelect = False
        Me.dgPreview.Name = "dgPreview"
        Me.dgPreview.ReadOnly = True
        Me.dgPreview.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.dgPreview.TabStop = False
        '
        'bnClose
        '
        Me.bnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        resources.ApplyResources(Me.bnClose, "bnClose")
        Me.bnClose.Name = "bnClose"
        Me.bnClose.UseVisualStyleBackColor = True
        '
        'lbUnassignedCount
        '
        resources.ApplyResources(Me.lbUnassignedCount, "lbUnassignedCount")
        Me.lbUnassignedCount.Name = "lbUnassignedCount"
        '
        'fmImportPreview
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.bnClose
        Me.Controls.Add(Me.lbUnassignedCount)
        Me.Controls.Add(Me.bnClose)
        Me.Controls.Add(Me.dgPreview)
        Me.Name = "fmImportPreview"
        CType(Me.dgPreview, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents dgPreview As System.Windows.Forms.DataGridView
    Friend WithEvents bnClose As System.Windows.Forms.Button
    Friend WithEvents lbUnassignedCount As System.Windows.Forms.Label
End Class
