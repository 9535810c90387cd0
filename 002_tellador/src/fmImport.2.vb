' Sets up the import form and its two lists, lvZuord for mappings and lvImport for imported data.
' On load, lvZuord gets one entry per column of a new tbSuccAdr table that has a header in
' dgvTbSuccAdr, and the import state is reset. Opening a source clears the path, lvImport, ZuDic
' and InDT, then ka reads Outlook or a file depending on rbOutlook.
Partial Public Class fmImport
    Inherits System.Windows.Forms.Form

    Private Sub fmImport_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As adraxusrDataSet.tbSuccAdrDataTable
        Dim col As DataColumn
        SetMaxLength(Me)
        lvZuord.Items.Clear()
        dt = New adraxusrDataSet.tbSuccAdrDataTable
        For Each col In dt.Columns
            ' Auto-increment columns and columns for which FieldFromHeader returns an empty string
            ' get no entry in lvZuord.
            If Not col.AutoIncrement And FieldFromHeader(dgvTbSuccAdr, col.ColumnName).Length > 0 Then
                lvZuord.Items.Add(Me.FieldFromHeader(dgvTbSuccAdr, col.ColumnName))
            End If
        Next
        txImportPath.Clear()
        ResetImport()
    End Sub

    Private Sub fmImport_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
    End Sub

    Private Sub ResetImport()
        lvImport.Items.Clear()
        ' ZuDic is cleared along with lvImport so that no mapping from an earlier source stays
        ' behind.
        ZuDic.Clear()
    End Sub

    Private Sub SelectImportFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnOpen.Click
        txImportPath.Text = nu("")
        ResetImport()
        ' InDT is emptied before ka reads the new source, so rows from a previous import are not
        ' mixed in.
        InDT.Clear()
        ka(sender, e)
    End Sub

    ' Opens the chosen kind of source: an Outlook contacts folder or a file
    Private Sub ka(ByVal sender As Object, ByVal e As System.EventArgs)
        If rbOutlook.Checked Then BTOutlook_Click() Else BTImportPath_Click(sender, e)
    End Sub

    ' Standard mapping again (bnStandardZuordnung) or all mappings cleared (bnZuordLoesch)
    Private Sub bnZuord_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnStandardZuordnung.Click, bnZuordLoesch.Click
        ' True is passed only when the sender is bnStandardZuordnung, so a click on bnZuordLoesch
        ' passes False.
        ResetZuord(sender Is bnStandardZuordnung)
    End Sub
End Class
