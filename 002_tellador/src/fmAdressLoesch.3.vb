' Filters the address grid from the toolbar combo box. The filter button joins one OR clause per
' column into a BindingSource filter: a LIKE test for each string column, and an equality test for
' each other non-Boolean column when the text is numeric. Empty text clears the filter. Grey grid
' text marks a filtered view and black marks the full list.
Option Compare Text

Imports tellador.AdraxResources
Imports System.Data.OleDb
Imports tellador.AdraxSubs

Partial Public Class fmAdressLoesch
    Inherits System.Windows.Forms.Form

    Private Sub ToolStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripFilterButton.Click
        Dim sb As New System.Text.StringBuilder
        Dim f As String = ToolStripFilterComboBox.Text
        Select Case f.Length
            Case 0
                TbSuccAdrBindingSource.Filter = "" 'Show all records
                Exit Sub
        End Select
        Dim Sets As New adraxusrDataSet.tbSuccAdrDataTable
        Dim count As Short = 0
        For Each datc As DataColumn In Sets.Columns
            ' Boolean columns are skipped, since neither LIKE nor a numeric comparison fits them.
            If datc.DataType.Name = "Boolean" Or datc.DataType.Name = "Boolean?" Then Continue For
            Select Case datc.DataType.Name
                Case "String"
                    If count > 0 Then
                        sb.Append(" OR ")
                    End If
                    ' Dollar and plus signs are removed and single quotes doubled, so "O'Neil"
                    ' becomes LIKE 'O''Neil'. No wildcard is added, so the whole value must match
                    ' unless the user types one.
                    sb.Append(datc.ColumnName & " LIKE '" & f.Trim.Replace("$", "").Replace("+", "").Replace("'", "''") & "'")
                    count += 1
                Case Else
                    ' Numeric columns join only for numeric text, so "12" adds a clause such as
                    ' col = 12.
                    If IsNumeric(f) Then
                        If count > 0 Then
                            sb.Append(" OR ")
                        End If
                        sb.Append(datc.ColumnName & " = " & f)
                        count += 1
                    End If
            End Select
        Next
        Try
            ' An invalid expression makes this assignment throw, and the handler shows the error
            ' number and text.
            TbSuccAdrBindingSource.Filter = sb.ToString
            DataGridView1.ForeColor = Color.Gray
        Catch filt_ex As Exception
            MsgBox("" & Err.Number & "
" & Err.Description & "", MsgBoxStyle.Exclamation, "")
        End Try

    End Sub

    Private Sub PersormClearFilter(sender As System.Object, e As System.EventArgs) Handles ToolStripShowAllButton.Click
        ToolStripFilterComboBox.Text = ""
        TbSuccAdrBindingSource.Filter = ""
        DataGridView1.ForeColor = Color.Black
    End Sub

    Private Sub CheckTextToInsert(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles ToolStripFilterComboBox.Validating
        Dim itemnr As Integer = ToolStripFilterComboBox.FindStringExact(ToolStripFilterComboBox.Text)
        ' -1 means no existing item matches exactly, so each new search text is added once.
        If itemnr = -1 Then
            ToolStripFilterComboBox.Items.Add(ToolStripFilterComboBox.Text)
        End If
    End Sub
    ''' <summary>
    ''' The second button runs the same filter logic through the main filter button's click.
    ''' </summary>
    Private Sub enterPerformClick(sender As System.Object, e As System.EventArgs) Handles bnFilter2.Click
        ToolStripFilterButton.PerformClick()
    End Sub
End Class
