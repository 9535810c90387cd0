' Exercises the bulk-delete form through its default instance on the three addresses from
' AddressBookTests.Seed. Open recreates the form so it loads the current rows, and Delete selects
' the first and third grid rows, clicks the custom delete button and returns the dialog texts.
' Tests cover confirmed and declined deletion, saving, a deletion made elsewhere that makes saving
' on close fail, and filtering.
Imports tellador
Imports R = a.b.c.Resources

' Sammelloeschen fmAdressLoesch (Standardinstanz wie im Programm)
Public Class BulkDeleteTests

    Private Shared Function Open() As fmAdressLoesch
        ' Setting the default instance to Nothing disposes the previous form, so the next read
        ' creates one loaded from the database as it is now.
        Global.tellador.My.MyProject.Forms.fmAdressLoesch = Nothing
        Dim f = Global.tellador.My.MyProject.Forms.fmAdressLoesch
        f.Show() : Application.DoEvents()
        Return f
    End Function

    Private Shared Function Delete(f As fmAdressLoesch, answer As DialogResult) As List(Of String)
        ' Clearing first makes sure exactly rows 0 and 2 are selected, whatever the grid selected
        ' on load.
        f.DataGridView1.ClearSelection()
        f.DataGridView1.Rows(0).Selected = True : f.DataGridView1.Rows(2).Selected = True
        Return TestUtil.AnswerDialogs(answer, Sub() f.BindingNavigatorDeleteCustomItem.PerformClick())
    End Function

    <Fact>
    Public Sub SelectedRowsAreDeletedAndSaved()
        AddressBookTests.Seed()
        Dim f = Open()
        ' One confirmation for the whole selection, formatted with a line break as its
        ' placeholder.
        Assert.Equal({String.Format(R.strConfirmDeleteMultiQuest, vbCrLf)}, Delete(f, DialogResult.Yes))
        f.TbSuccAdrBindingNavigatorSaveItem.PerformClick()
        ' the last address is deleted elsewhere meanwhile: its deletion here fails to save on closing, so the form stays open
        Dim ta As New adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter(), t = ta.GetData()
        ' After two of three rows were deleted and saved, one row is left; deleting it through a
        ' separate adapter makes the form's copy of that row stale.
        t(0).Delete() : ta.Update(t)
        f.DataGridView1.Rows(0).Selected = True
        TestUtil.AnswerDialogs(DialogResult.Yes, Sub() f.BindingNavigatorDeleteCustomItem.PerformClick())
        ' Answering Yes on closing tries to save the stale deletion; two dialogs appear and the
        ' form stays open.
        Assert.Equal(2, TestUtil.AnswerDialogs(DialogResult.Yes, Sub() f.Close()).Count)
        Assert.True(f.Visible)
        ' Answering No discards the pending deletion; reopening then shows no rows because the
        ' remaining one was removed by the adapter.
        TestUtil.AnswerDialogs(DialogResult.No, Sub() f.Close())
        f = Open()
        Assert.Equal(0, f.DataGridView1.Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub DeclinedConfirmationKeepsTheRows()
        AddressBookTests.Seed()
        Dim f = Open()
        Delete(f, DialogResult.No)
        Assert.Equal(3, f.DataGridView1.Rows.Count)
        ' GetChanges returns Nothing when the table holds no added, changed or deleted rows, so a
        ' declined confirmation leaves no trace.
        Assert.Null(f.AdraxusrDataSet.tbSuccAdr.GetChanges())
        f.Close()
    End Sub

    <Fact>
    Public Sub FilterByTextNumberQuoteAndShowAll()
        AddressBookTests.Seed()
        Dim f = Open()
        ' A company name, a postal code and a name with a single quote each narrow the list to one
        ' row without any message.
        For Each t In {"Zeta AG", "12345", "O'Brien"}
            f.ToolStripFilterComboBox.Text = t
            Assert.Empty(TestUtil.AnswerDialogs(DialogResult.OK, Sub() f.ToolStripFilterButton.PerformClick()))
            Assert.Equal(1, f.TbSuccAdrBindingSource.Count)
        Next
        f.ToolStripShowAllButton.PerformClick()
        Assert.Equal("", f.ToolStripFilterComboBox.Text)
        Assert.Equal(3, f.TbSuccAdrBindingSource.Count)
        f.Close()
    End Sub

End Class
