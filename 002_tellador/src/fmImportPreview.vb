''' <summary>
''' Shows the import form's preview table in a grid and marks each column whose ColumnName differs
''' from its Caption as unassigned, giving it a light blue background, a bold italic monospace font
''' and the caption as its header. A label shows how many such columns there are, and is hidden when
''' there are none.
''' </summary>
Public Class fmImportPreview
    Dim CountUnassigned As Integer
    Private Sub fmImportPreview_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim UnassignedColor As Color = Color.LightBlue

        Dim fmImportFrom As fmImport = My.Forms.fmImport
        ' Reset here so that loading the form again does not add to an earlier count.
        CountUnassigned = 0
        DgPreview.DataSource = Nothing
        DgPreview.DataSource = fmImportFrom.PreviewDataTable

        'выделяем не сопоставленные столбцы
        Dim Ft As New Font(FontFamily.GenericMonospace, 8.25!, FontStyle.Bold Or FontStyle.Italic, GraphicsUnit.Point)
        For Each DC As DataColumn In fmImportFrom.PreviewDataTable.Columns
            If (DC.ColumnName <> DC.Caption) Then
                CountUnassigned += 1
                ' Grid columns are looked up by the data column's name, which relies on the grid
                ' having created its columns from the bound table.
                dgPreview.Columns(DC.ColumnName).DefaultCellStyle.BackColor = UnassignedColor
                dgPreview.Columns(DC.ColumnName).DefaultCellStyle.Font = Ft
                dgPreview.Columns(DC.ColumnName).HeaderText = DC.Caption
            End If
        Next
        fmImportFrom = Nothing

        If CountUnassigned > 0 Then
            lbUnassignedCount.BackColor = UnassignedColor
            ' The resource string receives the count as argument 0 and a line break as argument 1.
            lbUnassignedCount.Text = String.Format(My.Resources.MsgUnassignedImportFields, CountUnassigned, vbCrLf)
            lbUnassignedCount.Visible = True
        Else
            lbUnassignedCount.Text = ""
            lbUnassignedCount.Visible = False
        End If
    End Sub

    Private Sub bnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnClose.Click
        Me.Close()
    End Sub
End Class
