' Reads delimited address records one line at a time from the shared reader sr, turns each record
' into a list of output lines, and hands that list to the page-output helpers while updating the
' progress bar. PrintNextLabel runs once per PrintPageEventArgs and keeps reading until the reader
' is exhausted, the page-range flags stop it at a group change, or AusgabeStrings reports
' completion. Form-level state carries data between calls: the current split record, the
' field-name-to-column map SFDict, the output list, the record counter, the last address id and
' search term, and the current group. OpenFlatFile runs PrintNextLabel as a layout pass and then
' reports whether swFlatFile holds any bytes. Errors go to a message box rather than being
' rethrown.
Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

#Region "Drucken"

    ''' <summary>
    ''' Builds the output lines for one record per loop pass and returns inside the loop when
    ''' printing should stop; every exit, including the fall-through after a caught exception,
    ''' yields False, so callers have to read the outcome from other state.
    ''' </summary>
    Private Function PrintNextLabel(ByVal pEA As System.Drawing.Printing.PrintPageEventArgs) As Boolean

        ' i holds a step code that is set before each field is read, so the error dialog shows
        ' which field failed. It starts at 0, so a failure while reading the first record's id or
        ' name reports 0.
        Dim i As Short     'Zählvariable Aufrufe Textausgabefunktion
        Dim bFinished As Boolean = False   'True = Druck abgeschlossen
        Dim g As System.Drawing.Graphics
        Dim ic As Boolean = False   'Zählvariable für Abbruch bei Fehler
        Dim FullName As String

        ' The page's Graphics is captured once and passed to Drucken and AusgabeStrings for every
        ' record read during this page.
        g = pEA.Graphics


        Try
            ' A record read on an earlier page event is not reread, because sr is shared and only
            ' moves forward.
            While (sr.EndOfStream = False)

                ' The list is reused, so it must be emptied first; otherwise the previous record's
                ' lines would be output again.
                pAusgabeList.Clear()
                ' SFDict maps each field name to a column index in this split line. A line with
                ' too few columns or a missing key throws, and the general handler below catches
                ' it.
                SFZeile = sr.ReadLine.Split(SFSeparator)
                AdressCount += 1
                ' If AdressCount exceeds the bar's Maximum, setting Value raises
                ' ArgumentOutOfRangeException. That is why the general handler also reports
                ' Minimum, Maximum and Value.
                ProgressBar1.Value = AdressCount
                ' CLng throws on a non-numeric id. In that case letztAdrId and LetztSuchbegriff
                ' still hold the previous record's values, while AdressCount already counts the
                ' failing line.
                letztAdrId = CLng(SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_AdressId))) 'Immer die aktuell bearbeitete Adress-ID merken
                LetztSuchbegriff = SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_Name1)) ''Immer den aktuellen Suchbegriff merken, falls eine Fehlerausgabe nötig wird
                ' Steps 1 and 2 cover the name lines. The later codes are not in sequence and only
                ' need to stay unique so that each one points to a single field.
                i = 1 'Für Fehlerausgabe
                ' The first list entry always exists, either as Name1 alone or as Name1 followed
                ' by the address id in parentheses. Example: Name1 "Muster" and id 42 give "Muster
                ' (42)".
                If PrintAdrIdCheck.Checked = True Then
                    'Ausgabe AdressID für Update Mobile Enumeration an der ersten Stelle
                    pAusgabeList.Add(SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_Name1)) & " (" & SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_AdressId)) & ")")
                Else
                    'Ausgabe Name1 (auch als Dummy)
                    pAusgabeList.Add(SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_Name1)))
                End If


                If PrintNameCheck.Checked = True Then
                    'Ausgabe Name(n)
                    i = 2 'Für Fehlerausgabe
                    ' The label and the name parts are joined by Chr(247), and the name parts are
                    ' separated by "!". Example: Anrede "Herr", empty Titel, Vorname "Max",
                    ' Nachname "Muster" and empty Name2 give the label, then Chr(247), then
                    ' "Herr!!Max!Muster!".
                    FullName = DruckTexte.lbName & Chr(247) _
                        & SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_Anrede)) & "!" _
                        & SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_Titel)) & "!" _
                        & SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_Vorname)) & "!" _
                        & SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_Nachname)) & "!" _
                        & SFZeile(SFDict.Item(fmDruckenConst.DatenfeldNamen.pf_Name2))

                    ' Any character whose code equals the Keys.BrowserStop enum value becomes the
                    ' "!" separator as well.
                    FullName = FullName.Replace(Chr(Keys.BrowserStop), "!")

                    ' Trim removes only spaces, so trailing "!" separators left by empty fields
                    ' stay in place.
                    FullName = FullName.Trim(CChar(" "))
                    ' The 90-character limit counts the label and separators too, so truncation
                    ' can cut through a name part.
                    If FullName.Length > 90 Then
                        FullName = FullName.Substring(0, 90)
                    End If
                    pAusgabeList.Add(FullName)
                End If


                ' From here on, AddLine receives either a caption followed by Chr(247) or an empty
                ' caption, plus the raw field value. The calls run in this fixed order.
                i = 32
                AddLine(DruckTexte.lbFirma & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Firma))) 'Firma
                i = 33
                AddLine(DruckTexte.lbAbteilung & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Abteilung))) 'Abtelilung
                i = 31
                AddLine(DruckTexte.lbPosition & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Position))) 'Position
                i = 80
                AddLine(DruckTexte.lbVorgesetzter & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Vorgesetzter))) 'Vorgesetzter

                i = 34
                ' The business street, number and address supplement are passed as three separate
                ' unlabeled calls.
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseStrasse))) 'Geschäftadressse-Strasse
                i = 35
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseNr))) 'Geschäftadressse-Hausnummer
                i = 351
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadressseZusatz))) 'Geschäftadressse-Adresszusatz
                i = 37
                ' The postcode and city are combined into one value with "!" between them, even
                ' when one of the two is empty.
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseStrassePLZ)) & "!" & SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseOrt))) 'Geschäftadressse-PLZ Ort
                i = 38
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseRegion))) 'Geschäftadressse-Bundesland

                i = 87
                AddLine(DruckTexte.lbPostfachPLZGeschaeft & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PostfachPLZGeschaeft))) 'Postfach-Geschäft
                i = 88
                AddLine(DruckTexte.lbPostfachGeschaeft & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PostfachGeschaeft))) 'Postfach-Geschäft

                i = 41
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PrivatadresseStrasse))) 'Privatadressse-Strasse
                i = 42
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PrivatadresseNr))) 'Privatadressse-Hausnummer
                i = 421
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PrivatadresszusatzZusatz))) 'Privatadressse-Adresszusatz
                i = 44
                ' The private-address line combines the region field with the city field, not with
                ' a postcode.
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PrivatadresszusatzRegion)) & "!" & SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PrivatadresszusatzOrt))) 'Privatadressse-Bundesland Ort
                i = 45
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PrivatadresszusatzLand))) 'Privatadressse-Land

                i = 89
                AddLine(DruckTexte.lbPostfachPLZPrivat & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PostfachPLZPrivat))) 'Postfach-Privat
                i = 91
                AddLine(DruckTexte.lbPostfachPrivat & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_PostfachPrivat))) 'Postfach-Privat

                ' The four business country fields come after the private block and the private PO
                ' box lines, not right after the business address.
                i = 461
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseLand1))) 'Geschäftadressse-Land1
                i = 4611
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseLand2))) 'Geschäftsadressse-Land2
                i = 4612
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseLand3))) 'Geschäftadressse-Land3
                i = 463
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseLand4))) 'Geschäftadressse-Land4
                i = 464
                ' The additional postcode and city are combined with "!", like the address lines
                ' above.
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_WeiterePLZ)) & "!" & SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_WeitererOrt))) 'Geschäftsadressse-DINBrief
                i = 465
                AddLine("", SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_GeschaeftsadresseZusatzVoll))) 'Geschäftsadressse-Adresszusatzvoll

                i = 51
                AddLine(DruckTexte.lbTelefonGeschaeft & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNr))) 'Telefon-Geschäft
                i = 52
                AddLine(DruckTexte.lbTelefonGeschaeft2 & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNr2))) 'Telefon-Geschäft2
                i = 53
                AddLine(DruckTexte.lbTelefonAssistent & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNrAssistent))) 'Telefon-Assisstent
                i = 54
                AddLine(DruckTexte.lbTelefonZentraleGeschaeft & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNrZentraleGeschaeft))) 'Telefon-Zentrale
                i = 61
                AddLine(DruckTexte.lbTelefonPrivat & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNrPrivat))) 'Telefon-Privat
                i = 62
                AddLine(DruckTexte.lbTelefonPrivat2 & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNrPrivat2))) 'Telefon-Privat2
                i = 63
                AddLine(DruckTexte.lbMobiltelefon & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNrMobil))) 'Telefon-Mobil
                i = 64
                AddLine(DruckTexte.lbMobiltelefon2 & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNrMobil2))) 'Telefon-Mobil2
                i = 65
                AddLine(DruckTexte.lbAutotelefon & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNrCar))) 'Telefon-Car
                i = 66
                AddLine(DruckTexte.lbPager & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Pager))) 'Pager
                i = 67
                AddLine(DruckTexte.lbWeiteresTelefon & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefonNrWeitere))) 'Telefon-Weitere

                i = 68
                AddLine(DruckTexte.lbFaxGeschaeft & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_FaxGeschaeft))) 'Telefax-Geschäft
                i = 69
                AddLine(DruckTexte.lbFaxPrivat & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_FaxPrivat))) 'Telefax-Privat
                i = 691
                AddLine(DruckTexte.lbWeiteresFax & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_TelefaxOther))) 'Telefax-Andere

                i = 95
                AddLine(DruckTexte.lbHauptTelefon & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_HauptTelefon))) 'Haupttelefon
                i = 96
                AddLine(DruckTexte.lbISDN & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_MobileDefault))) 'ISDN

                i = 71
                AddLine(DruckTexte.lbEmailAdresse & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_EmailAdresse))) 'Email-Adresse
                i = 72
                AddLine(DruckTexte.lbEmail2Adresse & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_EmailAdresse2))) 'Email2-Adresse
                i = 73
                AddLine(DruckTexte.lbEmail3Adresse & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_EmailAdresse3))) 'Email3-Adresse

                i = 74
                AddLine(DruckTexte.lbWebseite & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_WebSeite))) 'Webseite

                i = 75
                AddLine(DruckTexte.lbBenutzer1 & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Benutzer1))) 'Benutzer1
                i = 76
                AddLine(DruckTexte.lbBenutzer2 & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Benutzer2))) 'Benutzer2
                i = 77
                AddLine(DruckTexte.lbBenutzer3 & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Benutzer3))) 'Benutzer3
                i = 78
                AddLine(DruckTexte.lbBenutzer4 & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Benutzer4))) 'Benutzer4

                i = 97
                AddLine(DruckTexte.lbPartner & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Partner))) 'Partner
                i = 86
                AddLine(DruckTexte.lbKinder & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Kinder))) 'Kinder
                i = 79
                AddLine(DruckTexte.lbHobby & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Hobby))) 'Hobby
                i = 81
                AddLine(DruckTexte.lbBeruf & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Beruf))) 'Beruf
                i = 82
                AddLine(DruckTexte.lbInitialen & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Initialen))) 'Initialen
                i = 83
                AddLine(DruckTexte.lbGeburtstag & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Geburtstag))) 'Geburtstag
                i = 84
                AddLine(DruckTexte.lbGeschlecht & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Geschlecht))) 'Geschlecht
                i = 85
                AddLine(DruckTexte.lbJahrestag & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Jahrestag))) 'Jahrestag

                i = 92
                AddLine(DruckTexte.lbPrioritaet & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Prioritaet))) 'Priorität
                i = 93
                AddLine(DruckTexte.lbSprache & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Sprache))) 'Sprache
                i = 94
                AddLine(DruckTexte.lbVertraulichkeit & Chr(247), SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Vertraulichkeit))) 'Vertraulichkeit

                ' A change in the record's group field compared with the form's Gruppe triggers
                ' Drucken before this record's lines are passed on.
                If SFZeile(SFDict(fmDruckenConst.DatenfeldNamen.pf_Gruppe)) <> Gruppe Then
                    If Drucken(g) = False Then 'Fussdaten
                        ' When Drucken returns False and both page-range flags are set, the method
                        ' stops. The record already read from sr is then not passed to
                        ' AusgabeStrings.
                        If bPrintFromPageReached And bPrintToPageCompleted Then
                            ' Abbruch, wenn Ende erreicht
                            Return False
                        End If
                        ' Otherwise Drucken runs a second time, and its result is ignored.
                        Drucken(g) 'Fussdaten
                    End If
                End If

                'Index neu setzen
                AusgabeStrings(ic, bFinished, g)

                ' AusgabeStrings sets bFinished through its argument; True ends this page event.
                If bFinished = True Then
                    Return False
                End If


            End While

        Catch exp As System.Drawing.Printing.InvalidPrinterException ' Fehler bei Drucken
            ' Printer errors show the error number, description, record count, last address id,
            ' search term and step code, separated by Chr(12). The method then falls through and
            ' returns False.
            MsgBox(Err.Number & Chr(12) & Err.Description & Chr(12) & AdressCount & Chr(12) & letztAdrId & Chr(12) & LetztSuchbegriff & Chr(12) & CInt(i))
        Catch ex As Exception ' Fehler bei Drucken
            ' Any other exception adds the progress bar's bounds and value to the same message
            ' fields.
            MsgBox(Err.Number & Chr(12) & Err.Description & Chr(12) & AdressCount & Chr(12) & letztAdrId & Chr(12) & LetztSuchbegriff & Chr(12) & CInt(i) & Chr(12) & ProgressBar1.Minimum.ToString & Chr(12) & ProgressBar1.Maximum.ToString & Chr(12) & ProgressBar1.Value.ToString)
        End Try


    End Function

    'Layout-Durchlauf: alle Druckzeilen in die Flat-Datei schreiben; True, wenn Zeilen geschrieben wurden
    Private Function OpenFlatFile(ByVal pEA As System.Drawing.Printing.PrintPageEventArgs) As Boolean
        ' The Boolean from PrintNextLabel is ignored; only the file length afterwards decides the
        ' result.
        PrintNextLabel(pEA)
        ' Flushing pushes buffered writer text into the base stream, so the length check below
        ' includes it.
        swFlatFile.Flush()
        ' Length counts every byte in the stream, including bytes written before this call, so
        ' True does not prove that this pass itself wrote anything.
        Return swFlatFile.BaseStream.Length > 0
    End Function

#End Region

End Class
