' Maps the columns of an import source onto target address fields and previews the result. The
' user drags items between lvImport and lvZuord, and each mapping is kept in ZuDic. ZuDic is keyed
' by the source column text and holds the target column's DataPropertyName. CacheZuordAdd keeps
' this mapping one-to-one and keeps the lvZuord rows in step with it. The preview path runs
' ImportTableFull, then TransData, which renames the mapped columns of a copy of InDT to the
' grid's header text and shows fmImportPreview. FillFld turns one source cell into delimited text
' for a target column, based on that column's data type.
Partial Public Class fmImport
    Inherits Form

    Enum ImportQuelle
        Undefined = -1
        Outlook = 1
        Textfile = 3
        Excelfile = 4
    End Enum

#Region "Sub"

    ''' <summary>
    ''' Reads the source value from rd by sName and picks a format from the DataType of dt's column
    ''' sFld. Any exception, such as a missing column, is shown in a message box, and the function
    ''' then returns the value assigned on its first line.
    ''' </summary>
    Private Function FillFld(ByVal rd As DataRow, ByVal sName As String, ByVal sFld As String, ByVal dt As DataTable) As String
        FillFld = ""
        Try
            Select Case dt.Columns.Item(sFld).DataType.Name
                Case "String"
                    Dim s As String = rd.Item(sName).ToString
                    ' The output is wrapped in "&" below, so any "&" inside the value is stripped
                    ' to keep that delimiter unambiguous.
                    Dim s1 As String = s.Replace("&", "").Replace("#", "")

                    ' For certain target fields, values that match fixed patterns are blanked
                    ' before being written.
                    Select Case sFld
                        Case "BundeslandID", ""
                            If (s1.Replace("/", "").Replace(".", "").Contains("4ĳȲ̱")) Then
                                s1 = ""
                            End If
                        Case "LandID", ""
                            If s1.ToLower = "" Then
                                s1 = ""
                            End If
                        Case "UnternehmenID"
                            If s1.ToLower.Contains("") Or s1.ToLower.Contains("") Or s1.ToLower.Contains("") Or s1 = "mĭɠ" Or s1 = "" Then
                                s1 = ""
                            End If

                    End Select

                    ' The value is cut with fctLeft to the target column's MaxLength and then
                    ' enclosed in "&" on both sides.
                    FillFld = "&" & fctLeft(s1, dt.Columns.Item(sFld).MaxLength) & "&"
                Case "Boolean"
                    ' The lowercased source text is compared against a fixed list of tokens. Any
                    ' other text, including empty text, gives "False".
                    Select Case rd.Item(sName).ToString.ToLower
                        Case "pűɷͤ", "fūɯ", "mů", "/İ", "zŧɲ", "lŷɨ", "hŠ"
                            FillFld = "Pűɷͤ"
                        Case Else
                            FillFld = "False"
                    End Select
                Case "@Ţɶͤ"
                    MsgBox("" & dt.Columns.Item(sFld).DataType.Name)

                ' Data types with no branch of their own only produce a message, and the function
                ' keeps its initial return value.
                Case Else
                    MsgBox("" & dt.Columns.Item(sFld).DataType.Name)

            End Select
        Catch ex As Exception
            MsgBox("" & Err.Number & vbTab & Err.Description)
        End Try
    End Function

    ''' <summary>
    ''' Accepts every drop effect as soon as a drag enters lvZuord; the real filtering happens in
    ''' ZuordDragDrop.
    ''' </summary>
    Private Sub Drag(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvZuord.DragEnter
        e.Effect = DragDropEffects.All
    End Sub

    Private Sub ZuordDragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvZuord.DragDrop
        Dim lv As ListView = CType(sender, ListView)

        ' The drop coordinates arrive in screen space, so they are converted to lvZuord's client
        ' space before GetItemAt.
        Dim X As Integer = lv.PointToClient(New Point(e.X, e.Y)).X
        Dim Y As Integer = lv.PointToClient(New Point(e.X, e.Y)).Y

        If e.Data.GetDataPresent(GetType(ListViewItem)) Then
            Dim sItem As ListViewItem = CType(e.Data.GetData(GetType(ListViewItem)), ListViewItem)
            Dim tItem As ListViewItem = CType(sender, ListView).GetItemAt(X, Y)

            ' Only drops that come from a different ListView, compared by Name, create a mapping.
            ' Dropping onto empty space or within lvZuord itself does nothing.
            If tItem IsNot Nothing AndAlso sItem.ListView.Name <> tItem.ListView.Name Then
                If lv.Items(tItem.Index).SubItems.Count = 1 Then
                    lv.Items(tItem.Index).SubItems.Add(sItem.SubItems(0))
                Else
                    ' A row holds at most one assigned source in subitem 1, so an existing
                    ' assignment is replaced rather than added to.
                    lv.Items(tItem.Index).SubItems.RemoveAt(1)
                    lv.Items(tItem.Index).SubItems.Add(sItem.SubItems(0))
                End If
                CacheZuordAdd(lv.Items(tItem.Index).SubItems(1).Text, lv.Items(tItem.Index).SubItems(0).Text, tItem.Index, True)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Starts a drag only with the left button. It checks the first selected item, not e.Item, and
    ''' allows a move only when that item's last-column subitem has text. The code assumes at least
    ''' one item is selected.
    ''' </summary>
    Private Sub ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lvZuord.ItemDrag, lvImport.ItemDrag
        Dim lv As ListView = CType(sender, ListView)
        Dim selind As Integer = lv.SelectedIndices.Item(0)
        Dim maxcol As Int16 = lv.Columns.Count - 1
        Select Case e.Button
            Case MouseButtons.Left
                If lv.Items(selind).SubItems.Count > maxcol AndAlso lv.Items(selind).SubItems(maxcol).Text.Length > 0 Then
                    DoDragDrop(e.Item, DragDropEffects.All)
                Else
                    DoDragDrop(e.Item, DragDropEffects.None)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' lvImport accepts only items that carry a non-empty subitem 1, which is the shape of an
    ''' assigned lvZuord row.
    ''' </summary>
    Private Sub Drag1(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvImport.DragEnter
        Dim Item As ListViewItem = CType(e.Data.GetData(GetType(ListViewItem)), ListViewItem)
        If Item IsNot Nothing AndAlso Item.SubItems.Count > 1 AndAlso Item.SubItems(1).Text.Length > 0 Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Dragging an assigned row back onto lvImport unmaps it. The entry is removed from ZuDic with
    ''' addzuordtolist False, and the row's subitem 1 is cleared.
    ''' </summary>
    Private Sub ImportDragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvImport.DragDrop
        Dim selind As Integer = lvZuord.SelectedIndices.Item(0)
        Dim sItem As ListViewItem = CType(e.Data.GetData(GetType(ListViewItem)), ListViewItem)

        If sItem.SubItems.Count = 2 And selind > -1 Then
            CacheZuordAdd(sItem.SubItems(1).Text, sItem.SubItems(0).Text, selind, False)
            lvZuord.Items(selind).SubItems.RemoveAt(1)
        End If

    End Sub

    ''' <summary>
    ''' Keeps ZuDic one-to-one before optionally adding sWert → field. For example, with
    ''' {"Name"→"fldA"}, dropping "Name" onto the row for fldB removes "Name", clears the other row
    ''' still showing it, and then adds "Name"→"fldB".
    ''' </summary>
    Private Sub CacheZuordAdd(ByVal sWert As String, ByVal sFeld As String, ByVal LvIndex As Integer, ByVal addzuordtolist As Boolean)
        Try
            If ZuDic.ContainsKey(sWert) Then
                ZuDic.Remove(sWert)
                For z As Int32 = 0 To lvZuord.Items.Count - 1
                    If z <> LvIndex Then
                        If lvZuord.Items(z).SubItems.Count > 1 Then
                            If lvZuord.Items(z).SubItems(1).Text.ToString = sWert Then
                                lvZuord.Items(z).SubItems.RemoveAt(1)
                                ' Only the first matching row other than LvIndex is cleared,
                                ' because the row just assigned must keep its value.
                                Exit For
                            End If
                        End If
                    End If
                Next
            End If
            If ZuDic.ContainsValue(fctFieldFromHeader(dgvTbSuccAdr, sFeld)) Then
                For Each item As String In ZuDic.Keys
                    If ZuDic(item) = fctFieldFromHeader(dgvTbSuccAdr, sFeld) Then
                        ZuDic.Remove(item)
                        ' Removing an entry while enumerating Keys would invalidate the
                        ' enumerator, so the loop stops right after the removal.
                        Exit For
                    End If
                Next
            End If
            If addzuordtolist Then
                ZuDic.Add(sWert, fctFieldFromHeader(dgvTbSuccAdr, sFeld))
            End If
        Catch ex As Exception
            MsgBox("" & Err.Number & vbTab & Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' Maps a column's DataPropertyName to its HeaderText. fctFieldFromHeader below does the
    ''' reverse lookup.
    ''' </summary>
    Private Function FieldFromHeader(ByRef dgv As DataGridView, ByVal sName As String) As String
        FieldFromHeader = ""
        Try
            For Each dc As DataGridViewColumn In dgv.Columns
                If dc.DataPropertyName = sName Then
                    FieldFromHeader = dc.HeaderText
                    Exit Function
                End If
            Next
        Catch ex As Exception
            MsgBox("" & Err.Number & vbTab & Err.Description)
        End Try
    End Function

    Private Function fctFieldFromHeader(ByRef dgv As DataGridView, ByVal sName As String) As String
        fctFieldFromHeader = ""
        For Each dc As DataGridViewColumn In dgv.Columns
            If dc.HeaderText = sName Then
                fctFieldFromHeader = dc.DataPropertyName
                Exit Function
            End If
        Next
    End Function

    Private Sub SaveAdress(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ImportData(False)
    End Sub

    Private Sub TestAdress(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ImportData(True)
    End Sub

    Private Sub ImportData(ByVal bTestOnly As Boolean)
        ' Test mode opens the preview, and any other mode starts the real import.
        If bTestOnly Then goAction(Me, EventArgs.Empty) Else StartImport(Me, EventArgs.Empty)
    End Sub

    Private Sub CancelForm(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Close()
    End Sub

    Private Sub goAction(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnPreview.Click
        If ImportTableFull() Then
            TransData()
        End If
    End Sub

    Private Function TransData() As Boolean
        Dim bSpeichernEnde As Boolean
        Dim i As Integer = 0
        TransData = False
        ' OFGCreateImportData sets bSpeichernEnde through ByRef. That flag decides whether
        ' DeleteSuchbegriffZufAndColumn runs afterwards.
        If OFGCreateImportData(bSpeichernEnde) Then
            lCountIn = 0
            lCountOut = 0
            Try
                previewDataTable.Clear()
                ' The preview works on a copy, so the column renames below leave InDT unchanged.
                previewDataTable = InDT.Copy

                Dim sFeld As String
                For Each sFeld In ZuDic.Keys
                Next

                Dim Col As DataColumn
                For Each Col In previewDataTable.Columns
                    i += 1
                    If ZuDic.ContainsKey(Col.ColumnName) Then
                        ' ZuDic holds DataPropertyNames, so each mapped column is renamed to the
                        ' matching header text. Unmapped columns keep their names and only get a
                        ' marked caption.
                        Col.ColumnName = FieldFromHeader(dgvTbSuccAdr, ZuDic(Col.ColumnName))
                    Else
                        Col.Caption = "=Ś" & Col.ColumnName & "\"
                    End If
                Next
                ' The dialog is modal, so cleanup runs only after the preview is closed.
                fmImportPreview.ShowDialog()

                If bSpeichernEnde Then
                    Me.DeleteSuchbegriffZufAndColumn(bSpeichernEnde)
                End If

                TransData = True
            Catch ex As Exception
                MsgBox(String.Format(My.Resources.StrMsgImportException, Err.Number, vbTab, lCountIn, vbTab, vbTab) & "" & Err.Description, MsgBoxStyle.OkOnly, "")
                ' The same cleanup runs on failure, so the flag is honoured on both paths.
                ' TransData returns True only when no exception occurred.
                If bSpeichernEnde Then
                    Me.DeleteSuchbegriffZufAndColumn(bSpeichernEnde)
                End If
            End Try
        End If
    End Function

    ''' <summary>
    ''' Switching the source option clears the path, both list views and the rows of InDT, so no
    ''' stale mappings survive.
    ''' </summary>
    Private Sub ClearImportSetting(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbOutlook.CheckedChanged
        txImportPath.Text = ""
        ClearAllListViews()
        InDT.Clear()
    End Sub

    Private Sub ClearAllListViews()
        lvImport.Items.Clear()
        ResetZuord(False)
    End Sub

#End Region

End Class
