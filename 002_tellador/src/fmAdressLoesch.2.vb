' Shows the tbSuccAdr rows in a grid and lets the user delete and save them. Load fills the
' dataset, and deletions only remove rows from the binding source until the save button sends them
' through the table adapter. On closing, any pending change prompts Yes/No/Cancel, and Yes runs
' the save click and reads the bUpdateOK flag it sets. Key presses are routed to the same toolbar
' buttons through PerformClick.
Partial Public Class fmAdressLoesch
    Inherits System.Windows.Forms.Form

    Private Sub TbSuccAdrBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbSuccAdrBindingNavigatorSaveItem.Click

        ' Reset first, so a save that throws leaves the flag False for the closing handler.
        Me.bUpdateOK = False
        Try
            Me.Validate()
            Me.TbSuccAdrBindingSource.EndEdit()
            Me.TbSuccAdrTableAdapter.Update(Me.AdraxusrDataSet.tbSuccAdr)
            ' Clearing row states after Update makes GetChanges return Nothing, so closing no
            ' longer prompts.
            Me.AdraxusrDataSet.AcceptChanges()
            Me.bUpdateOK = True
        Catch ex As Exception
            MsgBox("" & Err.Number & Chr(12) & Err.Description)
        End Try

    End Sub

    Private Sub fmAdressLoesch_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim resp As Integer
        ' Ends an edit in progress so that it counts among the changes checked below.
        Me.TbSuccAdrBindingSource.EndEdit()
        Dim datTableTelReq As System.Data.DataTable = _
          AdraxusrDataSet.tbSuccAdr.GetChanges()
        If (Not datTableTelReq Is Nothing) Then
            resp = MsgBox(m.strSaveDataQ, MsgBoxStyle.Question + MsgBoxStyle.YesNoCancel, m.strSaveData)

            If (resp = MsgBoxResult.Yes) Then

                ' Closing stays cancelled unless the save sets bUpdateOK, so a failed save keeps
                ' the form open.
                e.Cancel = True
                Me.TbSuccAdrBindingNavigatorSaveItem.PerformClick()
                If (Me.bUpdateOK) Then
                    e.Cancel = False
                End If
            ElseIf (resp = MsgBoxResult.Cancel) Then
                e.Cancel = True
                Exit Sub
            Else
                ' "No" lets the form close and discards the changes.
                Exit Sub
            End If
        End If
    End Sub

    Private Sub fmAdressLoesch_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbSuccAdrTableAdapter.Fill(Me.AdraxusrDataSet.tbSuccAdr)

    End Sub

    Private Sub BindingNavigatorDeleteCustomItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorDeleteCustomItem.Click

        Dim Row As System.Windows.Forms.DataGridViewRow
        Dim DlgRes As MsgBoxResult
        ' Acts only on whole selected rows; with none selected, nothing happens.
        If (Not DataGridView1.SelectedRows.Count <= 0) Then
            DlgRes = MsgBox(String.Format(m.strConfirmDeleteMultiQuest, vbCr & vbLf), MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo, String.Format(m.strConfirmDelete))
            If (DlgRes = MsgBoxResult.Yes) Then
                For Each Row In Me.DataGridView1.SelectedRows
                    ' Removed rows stay pending deletions until the save button sends them to the
                    ' database.
                    Me.TbSuccAdrBindingSource.Remove(Row.DataBoundItem)
                Next
            End If
        End If
    End Sub

    Private Sub fmAdressLoesch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            Case Keys.Control Or Keys.D
                Me.BindingNavigatorDeleteCustomItem.PerformClick()
                e.Handled = True

            Case Keys.Enter
                ' Enter applies the filter and Escape shows all rows, each only when the filter
                ' box has text.
                If (ToolStripFilterComboBox.Text.ToString().Length > 0) Then
                    Me.ToolStripFilterButton.PerformClick()
                End If

            Case Keys.Escape
                If (Me.ToolStripFilterComboBox.Text.ToString().Length > 0) Then
                    Me.ToolStripShowAllButton.PerformClick()
                End If
        End Select
    End Sub

End Class
