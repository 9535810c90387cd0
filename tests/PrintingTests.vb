' Six sample addresses are written to a fresh temp database, the print form is driven over them,
' and the pages are rendered into memory with a PreviewPrintController instead of going to paper.
' The checks read the page count, the lines the program writes to druck.txt, and in one test the
' pixels of the first page. Fenster seeds the data and opens the form, then Rendern prints
' directly or Drucken goes through the button and the print dialog, and Zeilen reads the log.
' Zeilen uses the folder the last Fenster call created, so it must follow a render.
Imports System.Drawing.Printing
Imports tellador

' Drucken (fmDrucken) auf Adressen in einer Temp-Datenbank; Seiten mit dem PreviewPrintController gerendert.
' Braucht einen CUPS-Drucker (Mono rendert auch die Vorschau nur mit einem installierten Drucker).
Public Class PrintingTests

    ''' <summary>
    ''' Five distinct initials among six names give five register pages, because Albers and Arndt
    ''' share A.
    ''' </summary>
    Private Shared ReadOnly Namen() As String = {"Albers", "Arndt", "Becker", "Müller", "Özdemir", "Zander"}
    ''' <summary>
    ''' Set by each Fenster call and read by Zeilen; it is the folder where druck.txt lands.
    ''' </summary>
    Private strDir As String

    Private Function Fenster() As fmDrucken
        ' Each call gets a new folder and database, so rows and logs from an earlier call in the
        ' same test do not carry over.
        strDir = TestUtil.UseTempData()
        Dim t As New adraxusrDataSet.tbSuccAdrDataTable
        For Each s In Namen
            Dim r = t.NewtbSuccAdrRow
            r.Suchbegriff = s : r.Nachname = s : r.Firma = s & " GmbH" : r.TelefonGeschaeft = "0123"
            t.AddtbSuccAdrRow(r)
        Next
        ' Without Update the rows stay in memory only and the form would find an empty table.
        Call New adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter().Update(t)
        With Global.tellador.My.MySettings.Default
            ' Set before the form is created, so it starts with the check options cleared, duplex
            ' mode -1 and manufacturer 1, whatever an earlier test left behind.
            .HerstellerNr = "1" : .PrintDuplexCheck = "" : .PrintFootTimestampCheck = "" : .PrintFootFontCheck = "" : .DuplexModus = "-1"
        End With
        Dim f As New fmDrucken
        f.Show() : Application.DoEvents()
        Return f
    End Function

    ' Rendert alle Seiten; liefert die Seitenbilder
    Private Function Rendern(f As fmDrucken) As PreviewPageInfo()
        Dim c As New PreviewPrintController
        f.PrintDocument1.PrintController = c
        ' Any message box during printing lands in the returned list and fails Assert.Empty, so a
        ' render counts as clean only if no dialog opens.
        Assert.Empty(TestUtil.AnswerDialogs(DialogResult.OK, Sub() f.PrintDocument1.Print()))
        f.Close()
        ' One PreviewPageInfo per printed page, so Length is the page count.
        Return c.GetPreviewPageInfo()
    End Function

    ' Drucken-Knopf: in Monos Druckdialog, wenn von gegeben, "Seiten" von bis gewaehlt (nur wenn waehlbar), die Kopien, dann OK;
    ' weitere Meldungen mit OK beantwortet. Liefert deren Texte
    Private Function Drucken(f As fmDrucken, Optional von As String = Nothing, Optional bis As String = Nothing, Optional kopien As Integer = 1) As List(Of String)
        ' Filled inside the print-button action, which AnswerDialogs runs while WithDialog's timer
        ' waits for the modal print dialog.
        Dim texte As List(Of String) = Nothing
        TestUtil.WithDialog(Of Form)(Sub(d)
                                         ' Single throws unless exactly one GroupBox holds radio
                                         ' buttons, which ties this step to the dialog's layout.
                                         Dim bereich = d.Controls.OfType(Of GroupBox).Single(Function(g) g.Controls.OfType(Of RadioButton).Any)
                                         Dim seiten = bereich.Controls.OfType(Of RadioButton)()(1) ' Alle, Seiten, Auswahl
                                         ' Without von, or with the pages option disabled, the
                                         ' dialog keeps its all-pages setting.
                                         If von IsNot Nothing AndAlso seiten.Enabled Then
                                             seiten.PerformClick()
                                             bereich.Controls.OfType(Of TextBox)()(0).Text = von
                                             bereich.Controls.OfType(Of TextBox)()(1).Text = bis
                                         End If
                                         ' Looks for the copies box only one level below the
                                         ' dialog's own controls, and Single demands exactly one
                                         ' there.
                                         d.Controls.Cast(Of Control).SelectMany(Function(c) c.Controls.OfType(Of NumericUpDown)).Single.Value = kopien
                                         d.AcceptButton.PerformClick()
                                     End Sub, Sub() texte = TestUtil.AnswerDialogs(DialogResult.OK, Sub() f.bnPrint.PerformClick()))
        Return texte
    End Function

    ' Die geschriebenen Druckzeilen: SeitenNr, XPos, Text
    Private Function Zeilen() As List(Of String())
        ' Each line is split on tabs and only fields 0, 4 and 10 are kept, so a line with fewer
        ' than eleven fields would throw.
        Return IO.File.ReadAllLines(IO.Path.Combine(strDir, "druck.txt")).Select(Function(l) l.Split(ControlChars.Tab)).
            Select(Function(w) New String() {w(0), w(4), w(10)}).ToList
    End Function

    <Fact>
    Public Sub EineSeiteJeRegisterMitAdressblock()
        Dim f = Fenster()
        f.PrintNameCheck.Checked = True
        ' The counted initials are already listed beside this assertion.
        Assert.Equal(5, Rendern(f).Length) ' A, B, M, O (Ö), Z
        Dim z = Zeilen()
        Assert.Equal({"1", "2", "3", "4", "5"}, z.Select(Function(w) w(0)).Distinct)
        ' Müller goes to M on page 3 and Özdemir is filed under the heading O on page 4.
        Assert.Contains(z, Function(w) w(0) = "4" AndAlso w(2) = "O")
        ' With PrintNameCheck on, page 1 carries the company label, then the character Chr(247),
        ' then the company value.
        Assert.Contains(z, Function(w) w(0) = "1" AndAlso w(2) = a.b.c.Resources.lbFirma & Chr(247) & "Arndt GmbH")
        Assert.Contains(z, Function(w) w(0) = "3" AndAlso w(2).StartsWith(a.b.c.Resources.lbName) AndAlso w(2).Contains("Müller"))
        ' ein Formular ohne Seitenlagen: der Druck endet (ohne Meldung)
        Dim cn = CType(Activator.CreateInstance(GetType(fmDrucken).Assembly.GetType("System.Data.OleDb.OleDbConnection"), Global.tellador.My.MySettings.Default.garriMexConnectionString), Data.Common.DbConnection)
        cn.Open()
        ' Both commands take the same positional parameter, 2: one inserts print form 2 and the
        ' other links it to manufacturer 1, the number Fenster set.
        For Each befehl In {"INSERT INTO tbDruckForm VALUES (?, 'Leer', 0, '-', 8)", "INSERT INTO tbHerstellerDruckform VALUES (1, ?)"}
            Dim c = cn.CreateCommand, p = c.CreateParameter
            c.CommandText = befehl : p.Value = 2 : c.Parameters.Add(p) : c.ExecuteNonQuery()
        Next
        cn.Close()
        ' A new form is created after the inserts so that its list can offer form 2.
        f = New fmDrucken
        f.Show() : Application.DoEvents()
        f.liOrganizer.SelectedValue = 2S
        ' The result is not checked; Rendern's assertion that no dialog opened is the test.
        Rendern(f)
    End Sub

    <Fact>
    Public Sub BereichNurRegisterBbisM()
        Dim f = Fenster()
        ' Choosing both ends switches the form to range mode by itself, as the next line asserts.
        f.liTabFrom.SelectedItem = "B" : f.liTabTo.SelectedItem = "M"
        Assert.True(f.rbRangeSelect.Checked)
        ' From B to M only Becker's page and Müller's page remain, so 2 pages.
        Assert.Equal(2, Rendern(f).Length)
        Dim texte = Zeilen().Select(Function(w) w(2)).ToList
        Assert.Contains("Becker", texte) : Assert.Contains("Müller", texte) : Assert.DoesNotContain("Albers", texte)
    End Sub

    <Fact>
    Public Sub DruckenNachAbgelehntemBereich()
        Dim f = Fenster()
        ' Each step takes focus and pumps messages first, so the handlers that react to focus run
        ' as they would with the mouse.
        f.rbRangeSelect.Focus() : f.rbRangeSelect.PerformClick() : Application.DoEvents()  ' wie mit der Maus: Bereich, von C, bis D
        f.liTabFrom.Focus() : Application.DoEvents() : f.liTabFrom.SelectedItem = "C"
        f.liTabTo.Focus() : Application.DoEvents() : f.liTabTo.SelectedItem = "D"
        ' No name starts with C or D, so the print is refused with this message.
        Assert.Contains(a.b.c.Resources.strMsgNoMatchingRecords, Drucken(f))
        f.rbRangeFull.Checked = True
        ' After the refused range a full print must go through and log all five pages.
        Assert.DoesNotContain(a.b.c.Resources.strMsgNoMatchingRecords, Drucken(f))
        Assert.Equal({"1", "2", "3", "4", "5"}, Zeilen().Select(Function(w) w(0)).Distinct)
        f.Close()
    End Sub

    <Fact>
    Public Sub SeitenZweiBisDreiAusDemDruckdialog()
        Dim f = Fenster()
        ' Pages 2 to 3 in two copies; the copy count must reach PrinterSettings.
        Drucken(f, "2", "3", 2)
        Assert.Equal(2S, f.PrintDocument1.PrinterSettings.Copies)
        Dim z = Zeilen()
        Assert.Equal({"2", "3"}, z.Select(Function(w) w(0)).Distinct)
        ' Each name appears once in the log even with two copies: Becker on page 2, Müller on page
        ' 3.
        Assert.Equal({"Becker", "Müller"}, z.Select(Function(w) w(2)).Where(Function(t) Namen.Contains(t)))
        f.Close()
    End Sub

    <Theory>
    <InlineData(1, 5, 1)>
    <InlineData(2, 4, 0)>
    Public Sub DuplexNurVorderOderRueckseiten(modus As Integer, seiten As Integer, rest As Integer)
        Dim f = Fenster()
        f.PrintDuplexCheck.Checked = True
        If modus = 1 Then f.rbDuplexVorderseiten.Checked = True Else f.rbDuplexRueckseiten.Checked = True
        ' Checking a duplex button stores its mode in the settings right away.
        Assert.Equal(CStr(modus), Global.tellador.My.MySettings.Default.DuplexModus)
        Assert.Equal(seiten, Rendern(f).Length)
        ' Mode 1 renders 5 pages whose logged numbers are all odd; mode 2 renders 4 whose numbers
        ' are all even.
        Assert.Equal(seiten, Zeilen().Select(Function(w) CInt(w(0))).Distinct.Count(Function(n) n Mod 2 = rest))
    End Sub

    <Fact>
    Public Sub FusszeileMitteOderLinksUndRechts()
        Dim f = Fenster()
        f.PrintFootTimeStampCheck.Checked = True
        Rendern(f)
        Dim datum = Zeilen().First(Function(w) w(2) = Now.ToShortDateString)
        ' The date alone is expected between x 300 and 500.
        Assert.InRange(CSng(datum(1)), 300.0F, 500.0F) ' allein: Mitte
        f = Fenster()
        f.PrintFootTimeStampCheck.Checked = True : f.PrintFootFontCheck.Checked = True : f.rbPrintFootDateTime.Checked = True
        Rendern(f)
        Dim z = Zeilen()
        datum = z.First(Function(w) w(2).StartsWith(Now.ToShortDateString & "!"))
        Dim schrift = z.First(Function(w) w(2) = f.tbFont.Text)
        ' With font and date and time both shown, the date line moves left of 200 and the font
        ' name right of 500.
        Assert.True(CSng(datum(1)) < 200 AndAlso CSng(schrift(1)) > 500) ' links und rechts
    End Sub

    <Fact>
    Public Sub DemoStempelOhneLizenz()
        ' The test expects that no license is present.
        Assert.Equal(LicenseType.Demo, License.eLicenseType)
        Dim bmp As New System.Drawing.Bitmap(Rendern(Fenster())(0).Image)
        ' Oberkante des Stempelrahmens (20 % in den Satzspiegel hinein): eine durchgehende dunkle Linie
        Dim linie = Enumerable.Range(255, 20).Any(Function(y) Enumerable.Range(250, 350).All(Function(x) bmp.GetPixel(x, y).GetBrightness < 0.5))
        Assert.True(linie)
    End Sub

    <Fact>
    Public Sub HerstellerWahlWirdGespeichert()
        TestUtil.UseTempData()
        Global.tellador.My.MySettings.Default.HerstellerNr = ""
        Dim h As New fmHersteller
        h.Show() : Application.DoEvents()
        Assert.Equal("Standard", h.liHersteller.GetItemText(h.liHersteller.Items(0)))
        ' Setting -1 first forces a change event even if index 0 was already selected, and that
        ' event writes "1" into the settings.
        h.liHersteller.SelectedIndex = -1 : h.liHersteller.SelectedIndex = 0
        Assert.Equal("1", Global.tellador.My.MySettings.Default.HerstellerNr)
        h.bnClose.PerformClick()
        ' Abbrechen stellt die vorige Wahl wieder her
        Global.tellador.My.MySettings.Default.HerstellerNr = ""
        h = New fmHersteller
        h.Show() : Application.DoEvents()
        h.liHersteller.SelectedIndex = -1 : h.liHersteller.SelectedIndex = 0
        h.bnCancel.PerformClick()
        ' Cancel puts back the value held when the form opened, here the empty string.
        Assert.Equal("", Global.tellador.My.MySettings.Default.HerstellerNr)
    End Sub

End Class
