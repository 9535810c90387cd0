' Keeps an address-editing form's search-term box, its four phone slots and its grid filter in
' step with the record being edited. On entering the search-term box, its suggestions are rebuilt
' from the first-name, last-name and company fields. SetAdressinfo copies every phone text box
' into the shared list pArrTelefonNummern, and each slot's combo index points into both that list
' and pArrTelefonTextBoxen. Picking a phone type loads the number into the slot's text box, and
' validating the slot writes it back. Toolbar and keyboard commands build or clear the
' binding-source filter, and the add-mode flags decide which navigator items stay visible.
Option Compare Text
Partial Public Class fmAdressBearb
    Inherits System.Windows.Forms.Form

    Private Sub SuchbegriffComboBox_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SuchbegriffComboBox.Enter
        ' The current text is kept before Items.Clear so a term the user typed is not lost when
        ' the list is rebuilt.
        Dim sVarText As String = SuchbegriffComboBox.Text

        SuchbegriffComboBox.Items.Clear()

        ' Suggestions depend on which name fields are filled. For example, with first name A, last
        ' name B and company C the list gets four entries: B+sep+A, A+space+B, and two entries
        ' combining the name and C. With only C it gets the single entry C.
        If VornameTextBox.TextLength > 0 Then

            If NachnameTextBox.TextLength > 0 Then
                SuchbegriffComboBox.Items.Add(NachnameTextBox.Text & my.Resources.strNameSep & VornameTextBox.Text)                'Lastname,Firstame
                SuchbegriffComboBox.Items.Add(VornameTextBox.Text & my.Resources.strSingleSpace & NachnameTextBox.Text)   'Firstname Lastname

                If FirmaTextBox.TextLength > 0 Then
                    SuchbegriffComboBox.Items.Add(NachnameTextBox.Text & my.Resources.strNameSep & VornameTextBox.Text & my.Resources.strFuelSep & FirmaTextBox.Text & my.Resources.strOpenBrace)
                    SuchbegriffComboBox.Items.Add(FirmaTextBox.Text & my.Resources.strFuelSep & NachnameTextBox.Text & my.Resources.strNameSep & VornameTextBox.Text & my.Resources.strOpenBrace)
                End If
            Else
                SuchbegriffComboBox.Items.Add(VornameTextBox.Text)

                If FirmaTextBox.TextLength > 0 Then
                    SuchbegriffComboBox.Items.Add(VornameTextBox.Text & my.Resources.strFuelSep & FirmaTextBox.Text & my.Resources.strOpenBrace)
                    SuchbegriffComboBox.Items.Add(FirmaTextBox.Text & my.Resources.strFuelSep & VornameTextBox.Text & my.Resources.strOpenBrace)
                End If
            End If

        Else

            If NachnameTextBox.TextLength > 0 Then
                SuchbegriffComboBox.Items.Add(NachnameTextBox.Text)
                If FirmaTextBox.TextLength > 0 Then
                    SuchbegriffComboBox.Items.Add(NachnameTextBox.Text & my.Resources.strFuelSep & FirmaTextBox.Text & my.Resources.strOpenBrace)
                    SuchbegriffComboBox.Items.Add(FirmaTextBox.Text & my.Resources.strFuelSep & NachnameTextBox.Text & my.Resources.strOpenBrace)
                End If
            Else
                If FirmaTextBox.TextLength > 0 Then
                    SuchbegriffComboBox.Items.Add(FirmaTextBox.Text)
                End If
            End If

        End If

        ' The previous text is appended only if it is not empty and not already one of the
        ' generated suggestions, so it never appears twice.
        If sVarText.Length > 0 And Not SuchbegriffComboBox.Items.Contains(sVarText) Then
            SuchbegriffComboBox.Items.Add(sVarText)
        End If

        ' Every suggestion is cut to its first 50 characters; shorter entries are left as they
        ' are.
        For iCount As Short = 0 To SuchbegriffComboBox.Items.Count - 1
            If SuchbegriffComboBox.Items.Item(iCount).Length > 50 Then
                SuchbegriffComboBox.Items.Item(iCount) = SuchbegriffComboBox.Items.Item(iCount).ToString.Substring(0, 50)
            End If
        Next
    End Sub

    Private Sub SetAdressinfo()   ' DataComboBoxen füllen
        ' There is nothing to map before the list of phone text boxes exists.
        If pArrTelefonTextBoxen Is Nothing Then Exit Sub

        ' arrAllCombos holds the default phone-type indices, and arrUnsuedCombos collects the four
        ' indices the slots will show, in order.
        Dim arrAllCombos As New ArrayList
        Dim arrUnsuedCombos As New ArrayList
        Dim BUFFER As String
        Dim BUFFERINT As Int16

        ' Arrays mit den Indexen füllen:
        arrAllCombos.AddRange(New Short() {1, 6, 3, 9})     ' Hier muss der Text vom Designer übereinstimmen, Numbers -> Nummern -> Indizes

        ' The cache is rebuilt from the text boxes in their list order. Position i here must match
        ' item i of each phone combo, because sSetTelCmb and sSetTelTxt use SelectedIndex directly
        ' as this position.
        pArrTelefonNummern = New ArrayList

        For Each objTextBox As TextBox In pArrTelefonTextBoxen
            pArrTelefonNummern.Add(objTextBox.Text)
        Next
        arrUnsuedCombos.Clear()

        BUFFERINT = -1  ' für die Indizierung benötigte Hilfsvariable

        ' Filled numbers take the first slots in ascending index order. Each one is also removed
        ' from the defaults, so no index is offered twice, and the scan stops once four are found.
        For Each BUFFER In pArrTelefonNummern
            BUFFERINT += 1  ' Index für Combo-Box
            If BUFFER.Length > 0 Then
                arrUnsuedCombos.Add(BUFFERINT)
                If arrAllCombos.Contains(BUFFERINT) Then arrAllCombos.Remove(BUFFERINT)
            End If

            If arrUnsuedCombos.Count >= 4 Then Exit For
        Next

        BUFFERINT = -1

        ' Rest der Arrays füllen
        If arrAllCombos.Count > 0 And arrUnsuedCombos.Count < 4 Then
            For Each CMINT As String In arrAllCombos
                BUFFERINT += 1

                arrUnsuedCombos.Add(arrAllCombos.Item(BUFFERINT))

                If arrUnsuedCombos.Count >= 4 Then Exit For
            Next
        End If

        ' pArrTelefonNummern must already be filled here, because each assignment that changes the
        ' index raises SelectedIndexChanged, which loads the slot's text box from it.
        cbTelefon1.SelectedIndex = arrUnsuedCombos.Item(0)
        cbTelefon2.SelectedIndex = arrUnsuedCombos.Item(1)
        cbTelefon3.SelectedIndex = arrUnsuedCombos.Item(2)
        cbTelefon4.SelectedIndex = arrUnsuedCombos.Item(3)

        ' Captions are set again explicitly, because assigning an unchanged SelectedIndex raises
        ' no SelectedIndexChanged event.
        sSetTelNrCmb(bnTelefon1, cbTelefon1)
        sSetTelNrCmb(bnTelefon2, cbTelefon2)
        sSetTelNrCmb(bnTelefon3, cbTelefon3)
        sSetTelNrCmb(bnTelefon4, cbTelefon4)

    End Sub

    Private Sub sSetTelNrCmb(ByRef ctlButton As Button, ByVal ctlComboBox As ComboBox)
        ' The button caption is the combo's selected phone type followed by a space.
        ctlButton.Text = ctlComboBox.SelectedItem.ToString & " "
    End Sub

    ''' <summary>
    ''' Choosing a phone type relabels the button, loads the matching stored number into the slot
    ''' and moves focus there. The other three handlers do the same for their own slot.
    ''' </summary>
    Private Sub cbTelefon1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTelefon1.SelectedIndexChanged
        sSetTelNrCmb(bnTelefon1, cbTelefon1)
        sSetTelCmb(cbTelefon1, tbTelefon1)
        tbTelefon1.Focus()
    End Sub

    Private Sub cbTelefon2_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTelefon2.SelectedIndexChanged
        sSetTelNrCmb(bnTelefon2, cbTelefon2)
        sSetTelCmb(cbTelefon2, tbTelefon2)
        tbTelefon2.Focus()
    End Sub

    Private Sub cbTelefon3_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTelefon3.SelectedIndexChanged
        sSetTelNrCmb(bnTelefon3, cbTelefon3)
        sSetTelCmb(cbTelefon3, tbTelefon3)
        tbTelefon3.Focus()
    End Sub

    Private Sub cbTelefon4_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbTelefon4.SelectedIndexChanged
        sSetTelNrCmb(bnTelefon4, cbTelefon4)
        sSetTelCmb(cbTelefon4, tbTelefon4)
        tbTelefon4.Focus()
    End Sub

    Private Sub sSetTelCmb(ByVal CmbBox As ComboBox, ByRef TxtBox As TextBox)
        ' The text box is cleared first, so with no selection (index -1) it stays empty instead of
        ' keeping the previous type's number.
        TxtBox.Clear()

        If CmbBox.SelectedIndex >= 0 Then
            TxtBox.Text = pArrTelefonNummern.Item(CmbBox.SelectedIndex)
        End If
    End Sub

    Private Sub sSetTelTxt(ByVal CmbBox As ComboBox, ByRef TxtBox As TextBox)
        If CmbBox.SelectedIndex >= 0 Then
            ' The slot's edit is written to the text box at the combo's index and to the cache.
            ' Nothing is written when the text is unchanged.
            With CType(pArrTelefonTextBoxen.Item(CmbBox.SelectedIndex), TextBox)
                If .Text <> TxtBox.Text Then
                    .Text = TxtBox.Text
                    pArrTelefonNummern.Item(CmbBox.SelectedIndex) = TxtBox.Text
                End If
            End With
        End If
    End Sub

    Private Sub bnTelefon1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnTelefon1.Click
        tbTelefon1.Focus()
    End Sub

    Private Sub bnTelefon2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnTelefon2.Click
        tbTelefon2.Focus()
    End Sub

    Private Sub bnTelefon3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnTelefon3.Click
        tbTelefon3.Focus()
    End Sub

    Private Sub bnTelefon4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnTelefon4.Click
        tbTelefon4.Focus()
    End Sub

    ''' <summary>
    ''' Validated runs after the slot loses focus, so each edit reaches the record and the cache
    ''' before another type is picked.
    ''' </summary>
    Private Sub tbTelefon1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTelefon1.Validated
        sSetTelTxt(cbTelefon1, tbTelefon1)
    End Sub

    Private Sub tbTelefon2_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTelefon2.Validated
        sSetTelTxt(cbTelefon2, tbTelefon2)
    End Sub

    Private Sub tbTelefon3_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTelefon3.Validated
        sSetTelTxt(cbTelefon3, tbTelefon3)
    End Sub

    Private Sub tbTelefon4_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbTelefon4.Validated
        sSetTelTxt(cbTelefon4, tbTelefon4)
    End Sub

    Private Sub fmAdressBearb_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Dim KEY As Keys = e.KeyData

        Select Case KEY
            ' Ctrl+N or Ctrl+Plus adds, Ctrl+A or Ctrl+Multiply starts add mode, Ctrl+D or
            ' Ctrl+Minus deletes, and Ctrl+S saves. Adding the key values works like Or here
            ' because the modifier and key bits do not overlap.
            Case Keys.Control + Keys.N, Keys.Control + Keys.Add
                TSAddNewItem.PerformClick()
                e.Handled = True

            Case Keys.Control + Keys.A, Keys.Control + Keys.Multiply
                TSStartAddModeItem.PerformClick()
                e.Handled = True

            Case Keys.Control + Keys.D, Keys.Control + Keys.Subtract
                TSDeleteCustomItem.PerformClick()
                e.Handled = True

            Case Keys.Control + Keys.S
                TSSaveItem.PerformClick()
                e.Handled = True

            ' Enter runs the filter only when filter text exists and is not marked handled, so the
            ' key still reaches the focused control.
            Case Keys.Enter
                If TSFilterComboBox.Text.ToString.Length > 0 Then
                    TSFilterButton.PerformClick()
                End If

            ' Escape undoes the innermost state: it leaves add mode first, else discards a new
            ' record being added, else clears an active filter.
            Case Keys.Escape
                If bAddMode = True Then
                    TSStopAddModeItem.PerformClick()
                Else
                    If bAddingNew = True Then
                        TSDeleteCustomItem.PerformClick()
                        e.Handled = True
                    Else
                        If TSFilterComboBox.Text.ToString.Length > 0 Then
                            TSShowAllButton.PerformClick()
                        End If
                    End If
                End If
        End Select
    End Sub

    Private Sub TSFilterButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSFilterButton.Click
        Dim strBuilder As New System.Text.StringBuilder
        Dim filtextString As String = TSFilterComboBox.Text
        Dim i As Short

        ' Empty filter text removes the filter. Otherwise one expression is ORed over all columns
        ' of the table's schema, and Boolean columns are skipped.
        Select Case filtextString.Length
            Case Is = 0
                TbSuccAdrBindingSource.Filter = ""
            Case Else
                Dim TbSuccAdrDataTable As New adraxusrDataSet.tbSuccAdrDataTable

                i = 0
                For Each dColumn As DataColumn In TbSuccAdrDataTable.Columns
                    If dColumn.DataType.Name <> "Boolean" And dColumn.DataType.Name <> "Boolean?" Then
                        Select Case dColumn.DataType.Name
                            Case "String"
                                If i > 0 Then
                                    strBuilder.Append(" OR ")
                                End If
                                ' String columns match the text anywhere. Wildcards % and * are
                                ' stripped and single quotes doubled, so O'Neil becomes Like
                                ' '%O''Neil%'. Text of only spaces still passes the length test
                                ' and trims to '%%'.
                                strBuilder.Append(dColumn.ColumnName & " Like " & "'%" & filtextString.Trim.Replace("%", "") _
                                                    .Replace("*", "").Replace("'", "''") & "%'")
                                i += 1
                            Case "Int32"
                                ' Int32 columns are compared only when the text is numeric. For
                                ' 42, each string column gets Like '%42%' and each integer column
                                ' gets = 42.
                                If IsNumeric(filtextString) Then
                                    If i > 0 Then
                                        strBuilder.Append(" OR ")
                                    End If
                                    strBuilder.Append(dColumn.ColumnName & " = " & filtextString)
                                    i += 1
                                End If
                        End Select

                    End If
                Next

                ' An expression the binding source rejects is reported in a message box. Gray grid
                ' text marks that a filter is active.
                Try
                    TbSuccAdrBindingSource.Filter = strBuilder.ToString
                    DataGridView1.ForeColor = Color.Gray
                Catch ex As Exception
                    MsgBox("" & Err.Number & "-" & Err.Description & "", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "")
                End Try
        End Select

        ' Both branches end by refreshing control visibility and the detail fields for the new row
        ' set.
        SetControlsVisibility()
        sfillDataGridView()
    End Sub

    Private Sub TSShowAllButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSShowAllButton.Click
        TSFilterComboBox.Text = ""
        TbSuccAdrBindingSource.Filter = ""
        ' Black text marks the unfiltered list again.
        DataGridView1.ForeColor = Color.Black
        SetControlsVisibility()
        sfillDataGridView()
    End Sub

    Private Sub bnFilter2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnFilter2.Click
        TSFilterButton.PerformClick()
    End Sub

    Private Sub TSFilterComboBox_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TSFilterComboBox.Validating
        'HINZUFÜGEN DER EINGABE ZUM FILTERCOMBO, FALLS NOCH NICHT VORHANDEN 
        If TSFilterComboBox.FindStringExact(TSFilterComboBox.Text) = -1 Then
            TSFilterComboBox.Items.Add(TSFilterComboBox.Text)
        End If
    End Sub

    Private Sub bBindingNavigator()
        ' While a new record is pending, navigation, filtering, add commands and the grid are
        ' hidden or disabled, so the current row cannot change before the record is saved or
        ' discarded.
        Dim visFlag As Boolean = Not bAddingNew
        ' Auf den Visible-Status der System-Buttons zugreifen
        TSMoveFirstItem.Visible = visFlag
        TSMovePreviousItem.Visible = visFlag
        TSMoveNextItem.Visible = visFlag
        TSMoveLastItem.Visible = visFlag
        TSPositionItem.Visible = visFlag
        TSCountItem.Visible = visFlag
        TSAddNewItem.Visible = visFlag
        TSStartAddModeItem.Visible = visFlag
        ' The stop item is shown in add mode regardless of bAddingNew.
        If bAddMode = True Then
            TSStopAddModeItem.Visible = True
        Else
            TSStopAddModeItem.Visible = False
        End If
        TSFilterComboBox.Visible = visFlag
        TSFilterButton.Visible = visFlag
        TSShowAllButton.Visible = visFlag
        TSSeparator.Visible = visFlag
        TSSeparator1.Visible = visFlag
        TSSeparator2.Visible = visFlag
        TSSeparator3.Visible = visFlag
        DataGridView1.Enabled = visFlag
    End Sub

    Private Sub SetButtons()
        ' The navigator items are set before the other controls' visibility is refreshed.
        bBindingNavigator()
        SetControlsVisibility()
    End Sub

    Private Sub TSStartAddModeItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSStartAddModeItem.Click
        ' The flag is set before the add click, so the add that follows already runs in add mode.
        bAddMode = True
        TSAddNewItem.PerformClick()
    End Sub

    Private Sub TSStopAddModeItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSStopAddModeItem.Click
        ' The pending record is discarded before the flags are reset, and then the navigator is
        ' restored and focus returns to the grid.
        TSDeleteCustomItem.PerformClick()
        bAddMode = False
        bAddingNew = False
        bBindingNavigator()
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Also handles TSStartAddModeItem.Click. An active filter is cleared first, so the full list
    ''' is shown when a record is started.
    ''' </summary>
    Private Sub TSAddNewItem_Click(sender As System.Object, e As System.EventArgs) Handles TSAddNewItem.Click, TSStartAddModeItem.Click
        If TSFilterComboBox.Text.ToString.Length > 0 Then
            TSShowAllButton.PerformClick()
        End If
    End Sub

    Private Sub fmAdressBearb_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' The detail fields are filled once the form is first shown.
        sfillDataGridView()
    End Sub

    ' Detailfelder nach geänderter Zeilenmenge (Filter, Anzeigen) auf den aktuellen Eintrag setzen
    Private Sub sfillDataGridView()
        ' SetAllFields runs only when the binding source has rows; with an empty result the fields
        ' are left unchanged.
        If TbSuccAdrBindingSource.Count > 0 Then SetAllFields()
    End Sub

End Class
