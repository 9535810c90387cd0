' Handles the start of a print job: it checks the current selections, the printer's capabilities
' and the license state, and cancels the job with a message at the first failed check. It then
' sets up the header and footer fonts and colours, writes a 16-line placeholder file next to the
' flat file, reopens the flat file for writing, and resets the page, line, address and grouping
' counters used later in the job. Next it adjusts the page range, paper size and duplex mode on
' PrintDocument1. Finally gr() decides whether printing goes ahead; if it does, SFDict is filled
' from a settings file and FormCmd gets an open OleDb connection.
Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        Dim pInfoFileTemp As IO.FileInfo
        Dim pBg As Integer
        Dim pPapSize As Drawing.Printing.PaperSize = Nothing

        'Abbruch falls keine Selektion: (junk via Openfile)
        Dim nLbSelection As Integer = liOrganizer.SelectedIndex
        ' All checks up to the timestamp check run before any field, file or printer setting is
        ' changed, so a cancel here leaves the form's print state as it was.
        If nLbSelection < 0 Then
            MsgBox(My.Resources.strMsgSelectOrganizer)
            e.Cancel = True
            Exit Sub
        End If

        If liRegisternamen.SelectedValue Is Nothing Then
            MsgBox(My.Resources.strMsgSelectRegisterNr, 0)
            e.Cancel = True
            Exit Sub
        End If

        ' Automatic duplex is refused only for paper output on a printer that reports no duplex
        ' support; manual duplex and output that is not on paper pass this check.
        If bPrintToPaper And PrintDuplexCheck.Checked And rbDuplexAuto.Checked And Not PrintDocument1.PrinterSettings.CanDuplex Then
            MsgBox(String.Format(My.Resources.strMsgDuplexNotSupported, StringCrypt.Decode(vbFormFeed)), MsgBoxStyle.Exclamation)
            e.Cancel = True
            Exit Sub
        End If

        ' Demo licenses print to paper only after the user answers Yes; No cancels the job.
        If bPrintToPaper And LicenseInfo.eLicenseType = LicenseType.Demo Then
            Select Case MsgBox(String.Format(My.Resources.strMsgPrintDemo, StringCrypt.Decode(vbFormFeed)), MsgBoxStyle.YesNo, My.Resources.strMsgPrintDemoTitle)
                Case MsgBoxResult.No : Me.Refresh() : e.Cancel = True : Exit Sub
            End Select
        End If

        If PrintFootTimeStampCheck.Checked Then
            If Not rbPrintFootDateonly.Checked And Not rbPrintFootDateTime.Checked Then
                MsgBox(StringCrypt.Decode(""))
                e.Cancel = True
                Exit Sub
            End If
        End If

        ' On a printer without colour support the body colour becomes black, and the line below
        ' then makes the header and footer gray.
        If bPrintToPaper And Not PrintDocument1.PrinterSettings.SupportsColor Then fColorBody = Color.Black

        'Add information on fonts for header and footer
        fFontBody = New Font(fFontBody.Name, fFontBody.Size, FontStyle.Regular)
        fFontBodyFirstLine = New Font(fFontBody.Name, fFontBody.Size, FontStyle.Bold)
        ' Header and footer text is smaller than the body text: a body size of 10 gives 8, a size
        ' of 8 gives 7, and a size of 7 or less keeps the body size.
        If fFontBody.Size > 8 Then fFontHeadFoot = New Font(fFontBody.Name, fFontBody.Size - 2, FontStyle.Regular) Else If fFontBody.Size > 7 Then fFontHeadFoot = New Font(fFontBody.Name, fFontBody.Size - 1, FontStyle.Regular) Else fFontHeadFoot = New Font(fFontBody.Name, fFontBody.Size, FontStyle.Regular)
        If fColorBody = Color.Black Then fColorHeadFoot = Color.Gray Else fColorHeadFoot = fColorBody

        ' Choosing the first tab as the start and the last tab as the end is treated the same as
        ' selecting the full range.
        If liTabFrom.SelectedIndex = 0 And liTabTo.SelectedIndex = liTabTo.Items.Count - 1 Then
            rbRangeFull.Checked = True
        End If

        ' Any earlier placeholder file is deleted, and the StreamWriter is opened with append set
        ' to False, so the file always holds exactly the 16 lines written below.
        pInfoFileTemp = New IO.FileInfo(pFlatFileName.DirectoryName + StringCrypt.Decode("\daten.none"))
        If pInfoFileTemp.Exists Then pInfoFileTemp.Delete()
        Dim swTempFlatFilename As New IO.StreamWriter(pInfoFileTemp.ToString, False)

        '16 Zeilen dummy-Creation als Ersatz für die Feldbezeichnungen (ColNames)
        swTempFlatFilename.WriteLine(StringCrypt.Decode("Z") & pFlatFileName.Name.ToString & StringCrypt.Decode("\"))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.WriteLine(StringCrypt.Decode(""))
        swTempFlatFilename.Close() : swTempFlatFilename = Nothing
        ' The flat file itself is truncated and stays open in swFlatFile after this method ends,
        ' using the system default encoding.
        swFlatFile = New IO.StreamWriter(pFlatFileName.ToString, False, System.Text.Encoding.Default)

        ' Duplex printing starts page numbering at 2 and single-sided printing starts at 1.
        If PrintDuplexCheck.Checked Then
            bDuplex = True
            SeitenNr = 2
        Else
            bDuplex = False
            SeitenNr = 1
        End If
        If PrintFootTimeStampCheck.Checked Or PrintFootFontCheck.Checked Then
            bFooting = True
        Else
            bFooting = False
        End If

        ' With both footer items enabled, the timestamp gets position -1 and the font gets
        ' position 1; a single item gets position 0.
        If bFooting Then
            cntFootItems = 0
            If PrintFootTimeStampCheck.Checked Then cntFootItems += 1
            If PrintFootFontCheck.Checked Then cntFootItems += 1
            If PrintFootTimeStampCheck.Checked Then
                If cntFootItems = 1 Then intHorPosTimeStamp = 0 Else intHorPosTimeStamp = -1 'forward formatting
            End If
            If PrintFootFontCheck.Checked Then
                If cntFootItems = 1 Then intHorPosFont = 0 Else intHorPosFont = 1 'forward formatting
            End If

        End If

        'subSeiten: 0=Kopf 1=Körper 2=Fuss
        nAbstandKopf = 5
        nAbstandFuss = 5
        ZeilFaktorAbstandFuss = 1

        SubSeitenNr = 0
        SubSeite = 0
        FormSeite = 0

        ZeilenNr = 0
        LetztSeitenNr = 0
        bPrePrintDone = False
        ProgressBar1.Value = 0
        ProgressBar1.Minimum = 0
        If bPrintToPaper Then ProgressBar1.Visible = True Else ProgressBar1.Visible = False

        ' For duplex, the range is widened to whole sheets: the start moves down to an odd page
        ' and the end moves up to an even page. For example, 2–5 becomes 1–6, and 3–3 becomes 3–4.
        If bDuplex And PrintDocument1.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.SomePages Then
            If PrintDocument1.PrinterSettings.FromPage > 0 AndAlso (PrintDocument1.PrinterSettings.FromPage Mod 2) = 0 Then PrintDocument1.PrinterSettings.FromPage -= 1
            If PrintDocument1.PrinterSettings.FromPage > 0 AndAlso PrintDocument1.PrinterSettings.ToPage = PrintDocument1.PrinterSettings.FromPage Then PrintDocument1.PrinterSettings.ToPage = PrintDocument1.PrinterSettings.FromPage + 1
            If PrintDocument1.PrinterSettings.ToPage > 0 AndAlso (PrintDocument1.PrinterSettings.ToPage Mod 2) <> 0 Then PrintDocument1.PrinterSettings.ToPage += 1
        End If

        ' This test uses the adjusted start page, so a duplex request starting at page 2 counts as
        ' already reached, because its start is now page 1.
        If PrintDocument1.PrinterSettings.PrintRange = Drawing.Printing.PrintRange.SomePages AndAlso PrintDocument1.PrinterSettings.FromPage > 1 Then
            bPrintFromPageReached = False
        Else
            bPrintFromPageReached = True
        End If

        bPrintToPageCompleted = False

        AdressCount = 0
        PrintLineCount = 0

        pAusgabeList.Clear()
        Gruppe = StringCrypt.Decode("")
        letztAdrId = 0
        LetztSuchbegriff = StringCrypt.Decode("")
        SFSeparator = StringCrypt.Decode(vbBack)

        'Papier-Kind vorerst A4
        For pBg = 0 To PrintDocument1.PrinterSettings.PaperSizes.Count - 1
            Select Case PrintDocument1.PrinterSettings.PaperSizes.Item(pBg).Kind
                Case Drawing.Printing.PaperKind.A4 : pPapSize = PrintDocument1.PrinterSettings.PaperSizes.Item(pBg) : Exit For
            End Select
        Next pBg

        If IsNothing(pPapSize) Then
            ' If the printer lists no A4 paper, a custom size of 827 × 1169 hundredths of an inch
            ' (A4 dimensions) is used instead.
            pPapSize = New Drawing.Printing.PaperSize(StringCrypt.Decode("Cĵ"), 827, 1169)
        End If
        PrintDocument1.DefaultPageSettings.PaperSize = pPapSize
        PrintDocument1.DefaultPageSettings.Landscape = bQuerFlag

        ' Automatic duplex flips portrait pages on the long edge (Vertical) and landscape pages on
        ' the short edge (Horizontal). Any other paper print is forced to Simplex, and printer
        ' settings are left alone when the output is not on paper.
        If bPrintToPaper Then
            If PrintDuplexCheck.Checked And rbDuplexAuto.Checked Then  'Duplex Auto
                If Not PrintDocument1.DefaultPageSettings.Landscape Then
                    If PrintDocument1.PrinterSettings.Duplex <> Drawing.Printing.Duplex.Vertical Then
                        PrintDocument1.PrinterSettings.Duplex = Drawing.Printing.Duplex.Vertical
                    End If
                Else
                    If PrintDocument1.PrinterSettings.Duplex <> Drawing.Printing.Duplex.Horizontal Then
                        PrintDocument1.PrinterSettings.Duplex = Drawing.Printing.Duplex.Horizontal
                    End If
                End If
            Else
                PrintDocument1.PrinterSettings.Duplex = Drawing.Printing.Duplex.Simplex
            End If
        End If


        ' When gr() returns False, hd is called with the same sender and arguments before the job
        ' is cancelled.
        If Not gr() Then
            'Mono ruft EndPrint nach einem Abbruch in BeginPrint nicht auf: dessen Aufraeumen (Druckdatei, Verbindungen, Fortschritt) hier
            hd(sender, e)
            MsgBox(My.Resources.strMsgNoMatchingRecords)
            e.Cancel = True
            Exit Sub
        End If

        ' Only the first line of this file is read. It is split on the first character of
        ' SFSeparator, and each token is stored with its zero-based position, so the third token
        ' maps to 2.
        sr = New IO.StreamReader(My.Settings.adraxUsrDBDir & StringCrypt.Decode("\Schriftformen"), True)
        Dim strTemp As String = sr.ReadLine()
        Dim strFS As String() = strTemp.Split(CType(SFSeparator, Char))
        SFDict.Clear()
        Dim i As Short
        For i = 0 To strFS.Length - 1
            SFDict.Add(strFS(i), i)
        Next i

        ' The connection is opened last, so none of the cancel paths above leaves a connection
        ' opened by this method.
        FormCmd.Connection = New System.Data.OleDb.OleDbConnection(My.Settings.garriMexConnectionString)
        FormCmd.Connection.Open()
    End Sub

End Class
