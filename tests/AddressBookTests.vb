' Drives the address book form through its default instance against a temporary database seeded
' with three addresses, covering browsing, adding, deleting, filtering, saving and the name,
' address and phone dialogs. Seed writes the rows through the table adapter, and Book recreates
' the form so each test sees freshly loaded data. Tests act through toolbar clicks, key-ups fed by
' reflection and focus changes, and call Application.DoEvents so bound controls catch up before
' asserting. Dialogs raised by an action are answered by TestUtil.AnswerDialogs, whose returned
' texts are asserted, and Done closes the form answering No to any prompt.
Imports tellador
Imports R = a.b.c.Resources

' Adressbuch fmAdressBearb (Standardinstanz wie im Programm), auf Adressen in einer Temp-Datenbank
Public Class AddressBookTests

    ' Suchbegriff, Vorname, Nachname, PLZ geschaeftlich, Telefon privat
    Private Shared ReadOnly Rows()() As String = {New String() {"Muster, Hans", "Hans", "Muster", "12345", ""},
        New String() {"O'Brien, Pat", "Pat", "O'Brien", "", "030 999"}, New String() {"Zeta AG", "", "", "", ""}}

    ''' <summary>
    ''' Points the data at a fresh temporary location, then adds one row per entry of Rows with
    ''' Privat set to False and writes them all with a single adapter Update; the tests rely on
    ''' exactly these three rows. It is Friend so that BulkDeleteTests can seed the same data.
    ''' </summary>
    Friend Shared Function Seed() As adraxusrDataSet.tbSuccAdrDataTable
        TestUtil.UseTempData()
        Dim t As New adraxusrDataSet.tbSuccAdrDataTable
        For Each x In Rows
            Dim r = t.NewtbSuccAdrRow
            r.Suchbegriff = x(0) : r.Vorname = x(1) : r.Nachname = x(2) : r.PLZGeschaeft = x(3) : r.TelefonPrivat = x(4) : r.Privat = False
            t.AddtbSuccAdrRow(r)
        Next
        Call New adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter().Update(t)
        Return t
    End Function

    Private Shared Function Book() As fmAdressBearb
        Seed()
        ' Setting a default form instance to Nothing disposes the existing one, so reading the
        ' property on the next line creates a new form that loads the just-seeded rows.
        Global.tellador.My.MyProject.Forms.fmAdressBearb = Nothing
        Dim f = Global.tellador.My.MyProject.Forms.fmAdressBearb
        ' Show alone does not let Load and data binding finish; DoEvents processes the pending
        ' messages first.
        f.Show() : Application.DoEvents()
        Return f
    End Function

    Private Shared Sub Done(f As Form)
        ' Closing can prompt about pending changes; answering No lets the form close without
        ' writing them.
        TestUtil.AnswerDialogs(DialogResult.No, Sub() f.Close())
    End Sub

    Private Shared Function DbCount() As Integer
        Return New adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter().GetData().Count
    End Function

    Private Shared Sub Key(f As Form, k As Keys)
        ' OnKeyUp is protected, so it is invoked by reflection to hand a key straight to the form
        ' without needing keyboard focus.
        f.GetType.GetMethod("OnKeyUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
    End Sub

    <Fact>
    Public Sub OpenShowsAllAddressesSortedWithTheirDetails()
        Dim f = Book()
        ' Sorted by search term the order is "Muster, Hans", "O'Brien, Pat", "Zeta AG", so the
        ' first of the three rows is current after opening.
        Assert.Equal(3, f.DataGridView1.Rows.Count)
        Assert.Equal("Muster, Hans", f.SuchbegriffComboBox.Text)
        Assert.Contains("Muster", f.tbName.Text)
        Assert.Contains("12345", f.tbAdr.Text)
        Assert.Equal(50, f.VornameTextBox.MaxLength)
        Done(f)
    End Sub

    <Fact>
    Public Sub BrowsingRefreshesNameAddressAndPhoneSlots()
        Dim f = Book()
        ' The second row has only a private phone number, so slot 1 picks that kind and slot 2
        ' falls back to the default kind.
        f.TSMoveNextItem.PerformClick() : Application.DoEvents()
        Assert.Equal("O'Brien, Pat", f.SuchbegriffComboBox.Text)
        Assert.Contains("Pat", f.tbName.Text)
        Assert.Equal(6, f.cbTelefon1.SelectedIndex)   ' erste Art mit Nummer: Privat
        Assert.Equal("030 999", f.tbTelefon1.Text)
        Assert.Equal(1, f.cbTelefon2.SelectedIndex)   ' dann die Vorgaben
        Assert.StartsWith(R.tPrivat, f.bnTelefon1.Text)
        Done(f)
    End Sub

    <Fact>
    Public Sub AddClearsFilterAddsARowAndEscCancelsIt()
        Dim f = Book()
        ' A filter is set first so the test can check that adding clears it: three seeded rows
        ' plus the new one give 4.
        f.TSFilterComboBox.Text = "Zeta" : f.TSFilterButton.PerformClick()
        f.TSAddNewItem.PerformClick() : Application.DoEvents()
        Assert.Equal("", f.TbSuccAdrBindingSource.Filter)
        Assert.Equal(4, f.TbSuccAdrBindingSource.Count)
        Assert.False(f.TSMoveNextItem.Visible)
        Assert.Equal("", f.SuchbegriffComboBox.Text)   ' der neue Eintrag ist der aktuelle
        ' Escape on the unsaved new row asks for confirmation; the message is the resource text
        ' with a form feed as its placeholder, and Yes removes the row and brings navigation back.
        Dim texts = TestUtil.AnswerDialogs(DialogResult.Yes, Sub() Key(f, Keys.Escape))
        Assert.Equal({String.Format(R.strConfirmCancelAddQuest, vbFormFeed)}, texts)
        Assert.Equal(3, f.TbSuccAdrBindingSource.Count)
        Assert.True(f.TSMoveNextItem.Visible)
        Done(f)
    End Sub

    <Fact>
    Public Sub SerialAddModeStartsAndStops()
        Dim f = Book()
        ' Ctrl+A starts serial adding, which adds a row at once (3 to 4); stopping with Yes drops
        ' that pending row again.
        Key(f, Keys.Control Or Keys.A) : Application.DoEvents()
        Assert.True(f.TSStopAddModeItem.Visible)
        Assert.Equal(4, f.TbSuccAdrBindingSource.Count)
        TestUtil.AnswerDialogs(DialogResult.Yes, Sub() f.TSStopAddModeItem.PerformClick())
        Assert.False(f.TSStopAddModeItem.Visible)
        Assert.True(f.TSAddNewItem.Visible)
        Assert.Equal(3, f.TbSuccAdrBindingSource.Count)
        Done(f)
    End Sub

    <Fact>
    Public Sub SavingAnEditStopsAtTheHiddenColumnName()
        Dim f = Book()
        ' Moving focus on to another box makes the edited first name reach the bound row before
        ' the save is triggered.
        f.VornameTextBox.Focus() : f.VornameTextBox.Text = "Johann" : f.NachnameTextBox.Focus() : Application.DoEvents()
        Dim texts = TestUtil.AnswerDialogs(DialogResult.OK, Sub() Key(f, Keys.Control Or Keys.S))
        Assert.Contains("tbSuccAdr", Assert.Single(texts))   ' die Spalte mit dem verdeckten Namen fehlt: nichts wird gespeichert
        ' Reads back through a new adapter, so the check is on the database and not on the form's
        ' data set.
        Assert.Equal("Hans", New adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter().GetData().Select("Suchbegriff = 'Muster, Hans'")(0)("Vorname"))
        Done(f)
    End Sub

    <Fact>
    Public Sub EmptySearchTermIsRefused()
        Dim f = Book()
        ' Another tab is selected first so the test can see that a refused save switches back to
        ' the general tab.
        f.TabControl1.SelectedTab = f.TabPageMisc
        f.SuchbegriffComboBox.Text = ""
        Dim texts = TestUtil.AnswerDialogs(DialogResult.OK, Sub() f.TSSaveItem.PerformClick())
        Assert.Equal({R.SuchbegriffMuss}, texts)
        Assert.Same(f.TabPageGeneral, f.TabControl1.SelectedTab)
        Done(f)
    End Sub

    <Fact>
    Public Sub DeleteAsksAndIsWrittenOnSave()
        Dim f = Book()
        ' Ctrl+D deletes the current row after a Yes; the binding source drops it at once (3 to
        ' 2), and the following save must write it without showing any dialog.
        Dim texts = TestUtil.AnswerDialogs(DialogResult.Yes, Sub() Key(f, Keys.Control Or Keys.D))
        Assert.Equal({String.Format(R.strConfirmDeleteQuest, vbFormFeed)}, texts)
        Assert.Equal(2, f.TbSuccAdrBindingSource.Count)
        Assert.Empty(TestUtil.AnswerDialogs(DialogResult.OK, Sub() f.TSSaveItem.PerformClick()))
        Assert.Equal(2, DbCount())
        Done(f)
    End Sub

    <Fact>
    Public Sub OpenBrowseAndCloseAsksNothing()
        Dim f = Book()
        f.TSMoveNextItem.PerformClick() : f.TSMoveLastItem.PerformClick() : Application.DoEvents()
        ' Done is not used here: any prompt on closing would appear as a returned text, and the
        ' assertion requires none.
        Assert.Empty(TestUtil.AnswerDialogs(DialogResult.Cancel, Sub() f.Close()))
    End Sub

    <Fact>
    Public Sub DeleteAfterVisitingFieldsIsSavedAndCloseAsksNothing()
        Dim f = Book()
        ' Entering and leaving fields and moving to another row without editing must not count as
        ' changes, so after deleting and saving, closing asks nothing.
        f.VornameTextBox.Focus() : f.NachnameTextBox.Focus() : Application.DoEvents()
        f.TSMoveNextItem.PerformClick() : f.DataGridView1.Focus() : Application.DoEvents()
        TestUtil.AnswerDialogs(DialogResult.Yes, Sub() Key(f, Keys.Control Or Keys.D))
        Assert.Empty(TestUtil.AnswerDialogs(DialogResult.OK, Sub() f.TSSaveItem.PerformClick()))
        Assert.Equal(2, DbCount())
        Assert.Empty(TestUtil.AnswerDialogs(DialogResult.Cancel, Sub() f.Close()))
    End Sub

    <Fact>
    Public Sub FilterByTextNumberQuoteAndShowAll()
        Dim f = Book()
        ' Lower-case text must match "Muster", digits must match the postal code, and the single
        ' quote must not break the filter expression; each leaves one row and greys the grid.
        For Each t In {"muster", "12345", "O'Brien"}
            f.TSFilterComboBox.Text = t
            Assert.Empty(TestUtil.AnswerDialogs(DialogResult.OK, Sub() f.TSFilterButton.PerformClick()))
            Assert.Equal(1, f.TbSuccAdrBindingSource.Count)
            Assert.Equal(Drawing.Color.Gray, f.DataGridView1.ForeColor)
        Next
        Key(f, Keys.Escape)
        Assert.Equal(3, f.TbSuccAdrBindingSource.Count)
        Assert.Equal(Drawing.Color.Black, f.DataGridView1.ForeColor)
        Done(f)
    End Sub

    <Fact>
    Public Sub SearchTermProposals()
        Dim f = Book()
        f.FirmaTextBox.Text = "ACME"
        ' The Enter handler builds the proposals from first name, last name and company; it is
        ' invoked by reflection because only it fills the list. With Hans, Muster and a company
        ' the four proposals come in the asserted order.
        f.GetType.GetMethod("SuchbegriffComboBox_Enter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {f.SuchbegriffComboBox, EventArgs.Empty})
        Assert.Equal({"Muster, Hans", "Hans Muster", "Muster, Hans (ACME)", "ACME (Muster, Hans)"}, f.SuchbegriffComboBox.Items.Cast(Of String))
        Done(f)
    End Sub

    <Fact>
    Public Sub NameDialogWritesBackAndRecomposesTheName()
        Dim f = Book()
        ' WithDialog takes a handler run on the dialog once it is shown, and the action that opens
        ' it, here a double-click on the name box sent through the protected OnDoubleClick.
        WithDialog(Of fmNamEingabe)(Sub(d)
                                        Assert.Equal("Hans", d.tbVorname.Text)
                                        d.tbVorname.Text = "Erika" : d.tbNachname.Text = "Musterfrau" : d.bnOK.PerformClick()
                                    End Sub,
                                    Sub() f.tbName.GetType.GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.tbName, {EventArgs.Empty}))
        Assert.Equal("Musterfrau", f.NachnameTextBox.Text)
        Assert.Contains("Erika", f.tbName.Text)
        Done(f)
    End Sub

    <Fact>
    Public Sub AddressDialogWritesTheChosenType()
        Dim f = Book()
        ' Index 1 selects the private address, which the dialog must show as its title; the two
        ' street lines go into the two street fields and are joined by a space in the summary.
        f.cbAdr.SelectedIndex = 1
        WithDialog(Of fmAdrEingabe)(Sub(d)
                                        Assert.Equal(R.AdrPrivat, d.Text)
                                        d.tbStrasse.Text = "Weg 1" & vbCrLf & "Hinterhaus" : d.tbOrt.Text = "Bonn" : d.bnOK.PerformClick()
                                    End Sub, Sub() f.bnAdr.PerformClick())
        Assert.Equal("Weg 1", f.StrassePrivatTextBox.Text)
        Assert.Equal("Hinterhaus", f.StrassePrivat2TextBox.Text)
        Assert.Contains("Weg 1 Hinterhaus", f.tbAdr.Text)
        Assert.Contains("Bonn", f.tbAdr.Text)
        Done(f)
    End Sub

    <Fact>
    Public Sub PhoneSlotShowsAndWritesTheChosenKind()
        Dim f = Book()
        f.cbTelefon2.SelectedIndex = 9   ' Mobil
        Assert.StartsWith(R.tMobil, f.bnTelefon2.Text)
        ' Leaving slot 2 for slot 3 writes the typed number into the column of the kind selected
        ' for slot 2.
        f.tbTelefon2.Focus() : f.tbTelefon2.Text = "0170 1" : f.tbTelefon3.Focus() : Application.DoEvents()
        Assert.Equal("0170 1", f.MobiltelefonTextBox.Text)
        Done(f)
    End Sub

End Class
