' Lays out a multi-page printout from form layouts read through an OLE DB command, uses the
' Graphics object only to measure text, and records each text line with its position, font, colour
' and page numbers through fcAddPrintLine. Drucken advances the page counters, loads the margins
' of the current layout, computes the lower text boundary and writes the header and optional
' footer. AusgabeStrings feeds the entries of pAusgabeList through Ausgabelines, which wraps each
' entry with DruckeZeilenUmbruch and DruckeText and calls Drucken whenever YPos nears that
' boundary. Form-level fields such as YPos, XPos, SeitenUntergrenze, iLastAusItem and
' iLastAusTeilItem carry the position across these calls, so an entry cut by a page break resumes
' where it stopped.
Imports System.Data.OleDb
Imports System.Drawing
Imports System.Drawing.Printing
Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

#Region "Drucken"
    'Subroutine läuft die Datenbank durch und druckt sie aus
    Private Function Drucken(ByVal g As System.Drawing.Graphics) As Boolean
        ' bAgain ends the loop only after a page whose header group is settled; the no-layout path
        ' restarts the loop through Continue While without setting it.
        Dim bAgain As Boolean = False
        Dim bContinue As Boolean
        Dim sNextG As String
        Dim sSQL As String
        Dim iSSeite As Int16
        Dim footsize As Double
        Dim footpos As Double
        Try
            While Not bAgain
                ' In duplex mode FormSeite alternates on one SubSeite: from SubSeite 1, FormSeite
                ' 0 the next call keeps SubSeite 1 with FormSeite 1, and the call after that moves
                ' to SubSeite 2, FormSeite 0.
                If bDuplex Then
                    If FormSeite = 1 Or SubSeite = 0 Then
                        SubSeite += 1
                        FormSeite = CByte(0)
                    Else
                        FormSeite = CByte(1)
                    End If
                Else
                    SubSeite += 1
                    FormSeite = CByte(0)
                End If
                ' ZeilenNr restarts on every page; DruckeText counts up from here for each
                ' recorded line.
                ZeilenNr = 0
                ' OLE DB binds "?" placeholders by position, so the AddWithValue calls below must
                ' stay in the order FormNr, FormSubNr, FormSeite.
                sSQL = "SELECT * FROM viDruckForm WHERE FormNr = ? AND FormSubNr = ? AND FormSeite = ?"
                FormCmd.CommandText = sSQL
                FormCmd.Parameters.Clear()
                FormCmd.Parameters.AddWithValue("FormNr", liOrganizer.SelectedValue)
                FormCmd.Parameters.AddWithValue("FormSubNr", SubSeite)
                FormCmd.Parameters.AddWithValue("FormSeite", FormSeite)
                ' FormDr is shared with DefSeitenRand, which reads the current row, so the reader
                ' stays open until after that call.
                FormDr = FormCmd.ExecuteReader
                ' The result of Read is not used; HasRows below decides whether a layout row
                ' exists.
                Call FormDr.Read()
                ' Past the last requested page Drucken returns False, which AusgabeStrings turns
                ' into blnWeiter = True so output stops.
                If PrintDocument1.PrinterSettings.PrintRange = PrintRange.SomePages Then
                    If SeitenNr > PrintDocument1.PrinterSettings.ToPage Then
                        bPrintToPageCompleted = True
                        FormDr.Close()
                        Drucken = False
                        Exit Function
                    End If
                End If
                ' Once SeitenNr reaches FromPage the flag stays set and DruckeText starts
                ' recording lines; earlier pages are still laid out, so page breaks fall in the
                ' same places.
                If Not bPrintFromPageReached And PrintDocument1.PrinterSettings.PrintRange = PrintRange.SomePages And SeitenNr >= PrintDocument1.PrinterSettings.FromPage Then
                    bPrintFromPageReached = True
                End If
                ' No layout row for this SubSeite and side means the form's layouts are used up,
                ' so the sheet count advances and the layouts start again at SubSeite 1.
                If Not (FormDr.HasRows) Then
                    If PrintDocument1.PrinterSettings.PrintRange = PrintRange.SomePages Then
                        If SeitenNr >= PrintDocument1.PrinterSettings.ToPage Then
                            bPrintToPageCompleted = True
                            FormDr.Close()
                            Drucken = False
                            Exit Function
                        End If
                    End If
                    ' Without this exit the reset below would query SubSeite 1, side 0 again and
                    ' the loop would never end.
                    If SubSeite = 1 And FormSeite = 0 Then 'Formular ohne erste Seitenlage: nichts zu drucken
                        FormDr.Close()
                        Drucken = False
                        Exit Function
                    End If
                    If bDuplex Then
                        ' A duplex sheet counts as two page numbers, front and back.
                        SeitenNr += 2
                    Else
                        SeitenNr += 1
                    End If
                    ' Zero here makes the increment at the top of the loop select SubSeite 1, side
                    ' 0.
                    SubSeite = CShort(0)
                    FormSeite = CByte(0)
                    FormDr.Close()
                    Continue While
                End If
                DefSeitenRand()
                FormDr.Close()
                ' In landscape the vertical extent is taken from Right and the horizontal one from
                ' Bottom, so the two axes are swapped against the portrait branch.
                If Not PrintDocument1.DefaultPageSettings.Landscape Then
                    If bFooting Then
                        ' The body height is rounded to whole lines: with Bottom 1100, RandUnten
                        ' 50, RandOben 30 and ZeilenHoeheBody 20, footsize is 1020, iSSeite 51,
                        ' footpos 1050, and the body stops ZeilFaktorAbstandFuss lines above
                        ' footpos, where DruckeText later puts the footer.
                        footsize = PrintBereich.Bottom - RandUnten - RandOben
                        iSSeite = CShort(footsize / ZeilenHoeheBody)
                        footpos = ZeilenHoeheBody * iSSeite + RandOben
                        SeitenUntergrenze = footpos - ZeilFaktorAbstandFuss * ZeilenHoeheBody
                    Else
                        SeitenUntergrenze = PrintBereich.Bottom - RandUnten
                    End If
                    SeiteRechterRandPos = PrintBereich.Right - RandRechts
                Else
                    If bFooting Then
                        footsize = PrintBereich.Right - RandUnten - RandOben
                        iSSeite = CShort(footsize / ZeilenHoeheBody)
                        footpos = ZeilenHoeheBody * iSSeite + RandOben
                        SeitenUntergrenze = footpos - ZeilFaktorAbstandFuss * ZeilenHoeheBody
                    Else
                        SeitenUntergrenze = PrintBereich.Right - RandUnten
                    End If
                    SeiteRechterRandPos = PrintBereich.Bottom - RandRechts
                End If
                ' Every page starts at the top-left margin corner.
                YPos = CSng(RandOben)
                XPos = CSng(RandLinks)
                ' SubSeitenNr is the number shown in the page label and counts every laid-out
                ' page, independent of SeitenNr.
                SubSeitenNr += 1
                ' On a back side whose row belongs to a new group, the header keeps the previous
                ' group and bAgain stays False, so after this page the loop lays out another one
                ' and the new group begins on a front side.
                If bDuplex And FormSeite = 1 And (SFZeile(SFDict(tx.F_Group)) <> Gruppe) And Gruppe.Length > 0 Then
                    sNextG = Gruppe
                Else
                    sNextG = SFZeile(SFDict(tx.F_Group))
                    bAgain = True
                End If
                YPos = CSng(RandOben)
                ' The back side mirrors the header: page label on the right and group on the left,
                ' while front and simplex pages have the group on the right and the label on the
                ' left.
                If bDuplex And FormSeite = 1 Then
                    AusgabeText = My.Resources.strPage & "!" & CStr(SubSeitenNr)
                    If liTabFrom.SelectedIndex > 0 Then
                        AusgabeText = ")" & AusgabeText & "("
                    End If
                    ' The first header part passes blnHohe False, so YPos does not advance and
                    ' both parts share one line; the second call passes True and moves down.
                    bContinue = Me.DruckeText(True, g, AusgabeText, fFontHeadFoot, fColorHeadFoot, False, Ausrichtung.Right, DruckZone.Body)
                Else
                    AusgabeText = sNextG
                    bContinue = Me.DruckeText(True, g, AusgabeText, fFontHeadFoot, fColorHeadFoot, False, Ausrichtung.Right, DruckZone.Body)
                End If
                If bDuplex And FormSeite = 1 Then
                    AusgabeText = sNextG
                    bContinue = Me.DruckeText(True, g, AusgabeText, fFontHeadFoot, fColorHeadFoot, True, Ausrichtung.Left, DruckZone.Body)
                Else
                    AusgabeText = My.Resources.strPage & "!" & CStr(SubSeitenNr)
                    If liTabFrom.SelectedIndex > 0 Then
                        AusgabeText = ")" & AusgabeText & "("
                    End If
                    bContinue = Me.DruckeText(True, g, AusgabeText, fFontHeadFoot, fColorHeadFoot, True, Ausrichtung.Left, DruckZone.Body)
                End If
                ' nAbstandKopf adds the gap between header and body.
                YPos += nAbstandKopf
                ' Footer texts use DruckZone.Footing with blnHohe False, so DruckeText writes them
                ' on the footer line and leaves YPos where the body continues.
                If bFooting Then
                    If PrintFootTimeStampCheck.Checked Then
                        If rbPrintFootDateonly.Checked Then
                            bContinue = Me.DruckeText(True, g, Now.ToShortDateString, fFontHeadFoot, fColorHeadFoot, False, intHorPosTimeStamp, DruckZone.Footing)
                        ElseIf rbPrintFootDateTime.Checked Then
                            bContinue = Me.DruckeText(True, g, Now.ToShortDateString & "!" & Now.ToShortTimeString, fFontHeadFoot, fColorHeadFoot, False, intHorPosTimeStamp, DruckZone.Footing)
                        End If
                    End If
                    If PrintFootFontCheck.Checked Then   'Schriftart und -größe am Fuss
                        bContinue = Me.DruckeText(True, g, tbFont.Text, fFontHeadFoot, fColorHeadFoot, False, intHorPosFont, DruckZone.Footing)
                    End If
                End If
                ' The group is remembered for the comparison on the next page.
                Gruppe = SFZeile(SFDict(tx.F_Group))
            End While
            ' True tells AusgabeStrings that a fresh page is ready for body lines.
            Drucken = True
        Catch ex As System.Data.DataException
            Beep()
            MsgBox("Fehler beim Seitenwechsel: " & Err.Number & Chr(12) & Err.Description)
        Catch exOleDb As System.Data.OleDb.OleDbException
            Beep()
            MsgBox("Datenbankfehler beim Seitenwechsel: " & exOleDb.ErrorCode & "#įȡ" & Err.Number & Chr(12) & Err.Description)
        Catch exp As System.SystemException
            Beep()
            MsgBox("Fehler beim Seitenwechsel: " & Err.Number & Chr(12) & Err.Description)
        End Try
    End Function

    'Druckbarer Bereich; Mono liefert PrintableArea leer, dann gilt das ganze Blatt
    Private ReadOnly Property PrintBereich As RectangleF
        Get
            With PrintDocument1.DefaultPageSettings
                ' PaperSize and PrintableArea are both in hundredths of an inch, so the fallback
                ' rectangle has the same unit.
                If .PrintableArea.IsEmpty Then Return New RectangleF(0, 0, .PaperSize.Width, .PaperSize.Height)
                Return .PrintableArea
            End With
        End Get
    End Property

    ''' <summary>
    ''' Reads the margins of the current FormDr row, so it must run before FormDr is closed;
    ''' dividing by 0.254 turns millimetres into hundredths of an inch, e.g. F_Top 10 gives 39.37,
    ''' and with HardMarginY 15 RandOben becomes 24.37.
    ''' </summary>
    Private Sub DefSeitenRand()
        RandOben = CDbl(FormDr(tx.F_Top) / 0.254)
        ' Only top and left are reduced by the printer's hard margin and clamped at 0; bottom and
        ' right stay unchanged.
        If RandOben > PrintDocument1.DefaultPageSettings.HardMarginY Then
            RandOben -= PrintDocument1.DefaultPageSettings.HardMarginY
        Else
            RandOben = 0
        End If
        RandUnten = CDbl(FormDr(tx.F_Bottom) / 0.254)
        RandLinks = CDbl(FormDr(tx.F_Left) / 0.254)
        If RandLinks > PrintDocument1.DefaultPageSettings.HardMarginX Then
            RandLinks -= PrintDocument1.DefaultPageSettings.HardMarginX
        Else
            RandLinks = 0
        End If
        RandRechts = CDbl(FormDr(tx.F_Right) / 0.254)
    End Sub
#End Region

#Region "Strings AusgabeZeile"

    ''' <summary>
    ''' Repeats Ausgabelines until it reports all entries done, or until Drucken returns False, in
    ''' which case blnWeiter becomes True so the caller stops; nextpage and newpage keep the resume
    ''' state between passes.
    ''' </summary>
    Private Sub AusgabeStrings(ByRef blnAgain As Boolean, ByRef blnWeiter As Boolean, ByVal g As System.Drawing.Graphics)
        Dim nextpage As Boolean = False
        Dim newpage As Boolean = False
        blnWeiter = False
        If Not IsNothing(pAusgabeList) Then
            If pAusgabeList.Count > 0 Then
                Do
                    ' A new page starts once fewer than six body lines remain: with
                    ' SeitenUntergrenze 1000 and ZeilenHoeheBody 20 that is any YPos above 880.
                    If YPos > SeitenUntergrenze - 6 * ZeilenHoeheBody Then
                        If Not Drucken(g) Then
                            blnWeiter = True
                            Exit Sub
                        End If
                    End If
                    If Ausgabelines(True, g, nextpage, newpage) Then
                        Exit Sub
                    End If
                Loop
            End If
        Else
            ' With no list at all blnWeiter stays False.
            Exit Sub
        End If
    End Sub 'AusgabeStrings

    ''' <summary>
    ''' Returns True when all entries are laid out and False when the page filled. After a page
    ''' break nextpage is True: with newpage also True the cut entry iLastAusItem is resumed,
    ''' otherwise output goes on with the following entry.
    ''' </summary>
    Private Function Ausgabelines(ByVal blnprint As Boolean, ByVal g As System.Drawing.Graphics, ByRef nextpage As Boolean, ByRef newpage As Boolean) As Boolean
        Dim StitemCount As Integer
        Dim Nextitem As Int32
        If nextpage Then
            If newpage Then
                Nextitem = iLastAusItem
            Else
                Nextitem = iLastAusItem + 1
            End If
        Else
            Nextitem = 0
        End If
        Dim custext As String
        Dim firstlineok As Boolean = False
        Dim secondlineok As Boolean = False
        Dim blnZeile As Boolean
        ' A continued block first repeats the first entry, cut to 15 characters and marked as
        ' continued, in the first-line font.
        If Nextitem > 0 Then
            custext = pAusgabeList.Item(0)
            If custext.Length > 15 Then
                custext = custext.Substring(0, 15) & "$ĭȬ̯"
            End If
            custext = String.Concat(custext, """ĩ", My.Resources.strContinued, "(")
            ' The heading gets its own flags so its result cannot overwrite nextpage and newpage,
            ' which the loop below still needs.
            Me.DruckeZeilenUmbruch(blnprint, g, custext, fFontBodyFirstLine, fColorBody, firstlineok, secondlineok, StitemCount)
        End If
        For StitemCount = Nextitem To pAusgabeList.Count - 1
            custext = pAusgabeList.Item(StitemCount)
            If StitemCount > 0 Then
                ' newpage enters as halfExit, so only the first resumed entry starts after
                ' iLastAusTeilItem; DruckeZeilenUmbruch clears it, and later entries start at
                ' their first character.
                Me.DruckeZeilenUmbruch(blnprint, g, custext, fFontBody, fColorBody, nextpage, newpage, StitemCount)
            Else
                Me.DruckeZeilenUmbruch(blnprint, g, custext, fFontBodyFirstLine, fColorBody, nextpage, newpage, StitemCount)
            End If
            ' nextpage set by DruckeZeilenUmbruch means the page is full while text remains, so
            ' the index is kept for the next pass.
            If nextpage Then
                iLastAusItem = StitemCount
                Return False
            End If
        Next
        ' A final "!" line is recorded with height advance, separating this block from the output
        ' that follows.
        custext = "!"
        blnZeile = Me.DruckeText(blnprint, g, custext, fFontBody, fColorBody, True, Ausrichtung.Left, DruckZone.Body)
        Return True
    End Function

    ''' <summary>
    ''' Prints custext in one piece if it fits between XPos and the right margin, else builds lines
    ''' character by character. It returns False with QuarterExit True when the page filled and text
    ''' remains; halfExit True then means the entry was cut and resumes after iLastAusTeilItem.
    ''' </summary>
    Private Function DruckeZeilenUmbruch(ByVal blnPrint As Boolean,
                                      ByVal g As System.Drawing.Graphics,
                                      ByRef custext As String,
                                      ByRef tschrift As Font,
                                      ByRef fColor As System.Drawing.Color,
                                      ByRef QuarterExit As Boolean,
                                      ByRef halfExit As Boolean,
                                      ByVal StitemCount As Integer) As Boolean
        Dim nextpage As Boolean
        Dim retext As String = ""
        Dim ExtTextBreite As Double = SeiteRechterRandPos - XPos
        Dim Zwangstrennung As Int32 = -1
        Dim ExtTextTeilWidth As Double
        Dim TextStart As Int32
        Dim TextItem As Int32
        Dim Retextchar As String
        nextpage = False
        If halfExit Then
            TextStart = iLastAusTeilItem + 1
        Else
            TextStart = 0
        End If
        ' Both flags are cleared after halfExit was read, so only a page-full case below sets them
        ' again.
        QuarterExit = False
        halfExit = False
        ExtTextTeilWidth = g.MeasureString(custext, tschrift).Width
        If ExtTextTeilWidth <= ExtTextBreite Then
            retext = custext
            nextpage = Me.DruckeText(blnPrint, g, retext, tschrift, fColor, True, Ausrichtung.Left, DruckZone.Body)
            ' On the last entry no flag is set and True is returned, so the list ends normally
            ' even on a full page.
            If Not nextpage And StitemCount < pAusgabeList.Count - 1 Then
                QuarterExit = True
                halfExit = False
                Return False
            End If
            Return True
        End If
        'Zeilumbruch
        retext = ""
        Zwangstrennung = -1
        For TextItem = TextStart To custext.Length - 1
            If TextItem > custext.Length - 1 Then Exit For
            Retextchar = custext.Substring(TextItem, 1)
            retext &= Retextchar
            If Retextchar = "!" Then Zwangstrennung = retext.Length - 1
            ExtTextTeilWidth = g.MeasureString(retext, tschrift).Width

            ' The 0.5 tolerance breaks the line just before the measured width reaches the
            ' available width.
            If ExtTextTeilWidth >= ExtTextBreite - 0.5 Then   'neue Zeile
                If Zwangstrennung > 1 And Zwangstrennung < retext.Length - 1 Then
                    ' Breaking at a "!" steps TextItem back onto it, so the "!" is dropped and the
                    ' characters after it are read again: with retext "ab!cdef", Zwangstrennung 2
                    ' and TextItem 10, TextItem becomes 6, "ab" is printed and reading resumes at
                    ' 7.
                    TextItem = TextItem - (retext.Length - Zwangstrennung - 1)
                    retext = retext.Substring(0, Zwangstrennung)
                    nextpage = Me.DruckeText(blnPrint, g, retext, tschrift, fColor, True, Ausrichtung.Left, DruckZone.Body)
                    retext = ""
                    If Not nextpage And TextItem < custext.Length - 1 Then
                        iLastAusTeilItem = TextItem
                        QuarterExit = True
                        halfExit = True
                        Return False
                    End If
                Else
                    nextpage = Me.DruckeText(blnPrint, g, retext, tschrift, fColor, True, Ausrichtung.Left, DruckZone.Body)
                    retext = ""
                    If Not nextpage And TextItem < custext.Length - 1 Then
                        iLastAusTeilItem = TextItem
                        QuarterExit = True
                        halfExit = True
                        Return False
                    End If
                End If
            ElseIf TextItem = custext.Length - 1 Then   'einzeilig, Ende nach neuer Zeile, unten
                ' The last piece of an entry is printed; a full page here with more entries left
                ' ends the entry itself, so halfExit stays False and the next entry starts fresh.
                nextpage = Me.DruckeText(blnPrint, g, retext, tschrift, fColor, True, Ausrichtung.Left, DruckZone.Body)
                retext = ""
                If Not nextpage And StitemCount < pAusgabeList.Count - 1 Then
                    QuarterExit = True
                    halfExit = False
                    Return False
                End If
            End If
        Next
        Return True
    End Function 'DruckeZeilenUmbruch

    Private Function DruckeText(ByVal blnPrint As Boolean,
                                      ByVal g As System.Drawing.Graphics,
                                      ByRef custext As String,
                                      ByRef tschrift As Font,
                                      ByRef fColor As System.Drawing.Color,
                                      Optional ByVal blnHohe As Boolean = True,
                                      Optional ByVal intHorPos As Ausrichtung = Ausrichtung.Left,
                                      Optional ByVal Bereich As DruckZone = DruckZone.Body) As Boolean
        'was drucken
        'print: true/false
        'custext der Text
        'g: grafikobjekt
        'tschrift FrontName /IisBold / size
        Dim sXrelativ As Single
        Dim sYrelativ As Single
        Dim nexpage As Boolean
        Dim TextHohe As Double
        Dim fColorARGB As Long
        Try
            fColorARGB = fColor.ToArgb
            TextHohe = g.MeasureString(custext, tschrift).Height
            ' Center and Right move XPos only for this line and restore it after recording; with
            ' RandLinks 40, right edge 800 and text width 100, centering gives XPos 370.
            Select Case intHorPos
                Case Ausrichtung.None
                Case Ausrichtung.Left
                Case Ausrichtung.Center
                    sXrelativ = XPos
                    XPos = CSng(((SeiteRechterRandPos + RandLinks) * 0.5) - (g.MeasureString(custext, tschrift).Width * 0.5))
                Case Ausrichtung.Right
                    sXrelativ = XPos
                    XPos = CSng(SeiteRechterRandPos - g.MeasureString(custext, tschrift).Width)
            End Select
            If Bereich = DruckZone.Footing Then
                sYrelativ = YPos
                ' The footer line equals footpos computed in Drucken.
                YPos = CSng(SeitenUntergrenze + ZeilFaktorAbstandFuss * ZeilenHoeheBody)
            End If
            ' With blnPrint False nothing is recorded and YPos does not advance, so the call only
            ' measures.
            If bPrintFromPageReached And blnPrint Then
                'Nummerieren der geschriebenen Zeile weiterzählen
                ZeilenNr += 1
                nexpage = Me.fcAddPrintLine(SeitenNr, SubSeite,
                    ZeilenNr, SubSeitenNr, XPos, YPos, tschrift.Name, tschrift.Size, fColorARGB, tschrift.Style, custext)
                If Not nexpage Then
                    MsgBox("Die Druckzeile konnte nicht geschrieben werden.")
                    DruckeText = False : Exit Function
                End If
            End If
            Select Case intHorPos
                Case Ausrichtung.None
                Case Ausrichtung.Left
                Case Ausrichtung.Center
                    XPos = sXrelativ
                Case Ausrichtung.Right
                    XPos = sXrelativ
            End Select
            If Bereich = DruckZone.Footing Then
                YPos = sYrelativ
            End If
            If blnPrint And blnHohe Then YPos = CSng(YPos + TextHohe)
            ' False is the page-full signal read by DruckeZeilenUmbruch and Ausgabelines; it is
            ' also returned when recording the line failed.
            If YPos >= SeitenUntergrenze Then
                DruckeText = False : Exit Function
            Else
                DruckeText = True
            End If
        Catch ex As Exception
            MsgBox("Fehler beim Drucken einer Zeile: " & Err.Number & "!" & Err.Description)
            DruckeText = False
        End Try
    End Function 'DruckeText

    ''' <summary>
    ''' Appends the prefix plus the item as a new entry unless the item is empty or exactly "!".
    ''' </summary>
    Private Function AddLine(ByVal custext As String, ByVal custextitem As String) As Boolean
        Dim dLength As Int32 = custextitem.Length
        If dLength > 0 Then
            Select Case custextitem
                Case Is = "!"
                Case Else
                    pAusgabeList.Add(custext & custextitem)    'als neue Zeile hinzufügen
            End Select
        End If
    End Function

#End Region

End Class
