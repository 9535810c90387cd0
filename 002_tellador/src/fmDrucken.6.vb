' Prints pages from a flat text file of positioned text items, reading it back through the Jet OLE
' DB text driver. The PrintPage handler sets up the reader once per run, guarded by bPrePrintDone,
' then draws rows until the form number changes. That change ends the page and leaves the current
' row for the next call. On each finished page it can add a demo box through TextZeichnen,
' depending on the license type, and a margin frame with printer details through HardMargins. The
' reader, the last page number and the line count are fields, so state carries from one PrintPage
' call to the next.
Option Explicit On
Imports System.IO
Imports System.Text
Imports System.Drawing.Printing

Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

    'variables used

    'variables to get the recordsets for the Print Params

    'Print Variables

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim n, c As Integer 'Hilfsvariablen für die Positionierung und Auswahl des Textes
        Dim b As Single
        Dim Schritt As Short
        Dim FontStyle As FontStyle

        ' On paper, a row at X = 100 lands 72 points (one inch) from the origin, the same place as
        ' in the preview.
        Dim g As Graphics = e.Graphics
        'Mono zeichnet Text auf dem Drucker in Punkt statt in 1/100 Zoll: dort alles in Punkt (1/100 Zoll = 0,72 Punkt)
        If Not PrintDocument1.PrintController.IsPreview Then g.PageUnit = GraphicsUnit.Point : g.ScaleTransform(0.72F, 0.72F)

        ' This setup runs only while bPrePrintDone is False; later page calls continue on the
        ' already open tbPrintDr.
        If Not bPrePrintDone Then
            'Zeilen Höhe der "Body" Schrift berechnen
            ZeilenHoeheBody = g.MeasureString(txtPAGE, fFontBody).Height

            'Flat File prüfen
            If (Not OpenFlatFile(e)) Then
                ' Returns without setting HasMorePages, so the job ends after this page.
                Exit Sub
            End If

            ' Schritt records the last step reached so the error box shows where setup failed.
            Try
                Schritt = 8003
                ' The flat-file writer is closed and released before the text driver opens the
                ' same file for reading.
                swFlatFile.Close()
                Schritt = 8004
                swFlatFile = Nothing
                Schritt = 8005
                ' The file's directory is the data source and the file name serves as the table in
                ' the query below.
                tbPrintCmd.Connection = New OleDb.OleDbConnection(txtMICROSOFT_JET_OLEDB_4_0_DATA_SOURCE & pFlatFileName.DirectoryName & txtMICROSOFT_JET_OLEDB_4_0_EXTENDED_PROPERTIES_TEXT)
                Schritt = 8006
                Dim PrintCommand As String = "select * from [" & pFlatFileName.Name & "]" & txtDOT

                tbPrintCmd.Connection.Open()
                Schritt = 8007
                ' Auto duplex and simplex both use txtSortSeiten; front-sides mode sorts ascending
                ' or descending by the checkbox; any other duplex choice uses txtRueckseiten.
                If PrintDuplexCheck.Checked Then
                    If rbDuplexAuto.Checked Then
                        tbPrintCmd.CommandText = PrintCommand & txtSortSeiten
                    ElseIf rbDuplexVorderseiten.Checked Then
                        tbPrintCmd.CommandText = PrintCommand
                        If SortVorderseitenDescCheck.Checked Then
                            tbPrintCmd.CommandText &= txtSortVorderseitenDesc
                        Else
                            tbPrintCmd.CommandText &= txtSortVorderseiten
                        End If
                    Else
                        tbPrintCmd.CommandText = PrintCommand & txtRueckseiten
                    End If
                Else
                    tbPrintCmd.CommandText = PrintCommand & txtSortSeiten
                End If

                Schritt = 8008
                tbPrintDr = tbPrintCmd.ExecuteReader
            Catch oleex As OleDb.OleDbException

                MsgBox("Fehler tbPrintCmd_ab_Connect-ExecuteReader" & CStr(Err.Number) & vbFormFeed & Err.Description & vbLf & oleex.ErrorCode & vbLf & CStr(Schritt) & vbLf & "Guid: " & oleex.Errors.ToString, MsgBoxStyle.OkOnly)
                ' Cancelling stops the whole print job, not just this page.
                e.Cancel = True
                Exit Sub

            Catch excFlatFile As Exception

                MsgBox("Fehler tbPrintCmd_ab_Connect_ExecuteReader" & CStr(Err.Number) & vbLf & CStr(Schritt) & vbFormFeed & Err.Description, MsgBoxStyle.OkOnly)
                e.Cancel = True
                Exit Sub

            End Try

            bPrePrintDone = True
        End If

        Try
            'eigentliche Ausgabe
            While True
                ' At the start of a follow-up page the reader still stands on the row that ended
                ' the previous page; its form number is adopted without reading, and that row is
                ' drawn first.
                If PrintLineCount > 0 AndAlso tbPrintDr.Item(fnFormularNr) <> LetztSeitenNr Then
                    LetztSeitenNr = CInt(tbPrintDr.Item(fnFormularNr))
                ElseIf tbPrintDr.Read Then
                    PrintLineCount += 1

                    ' A changed form number after a real page has begun means this row belongs to
                    ' the next sheet.
                    If LetztSeitenNr > 0 And tbPrintDr.Item(fnFormularNr) <> LetztSeitenNr Then
                        e.HasMorePages = True

                        Select Case License.eLicenseType
                            Case LicenseType.Galvenor_ProDemo
                                TextZeichnen(g)
                        End Select

                        If pHardMarginTest = True Then
                            HardMargins(g)
                        End If

                        ' The row just read stays current and is drawn by the next PrintPage call.
                        Exit While
                    End If
                Else

                    'letzte Seite
                    Select Case License.eLicenseType
                        Case LicenseType.Galvenor_ProDemo
                            TextZeichnen(g)
                    End Select

                    If pHardMarginTest = True Then
                        HardMargins(g)
                    End If

                    ' The reader is exhausted, so this is the final page of the job.
                    e.HasMorePages = False

                    Exit Sub
                End If

                ' n, b and c are kept only so the error messages can show the last row's values.
                n = CInt(tbPrintDr.Item(fnPosX))
                b = CSng(tbPrintDr.Item(fnPosY))
                c = CInt(tbPrintDr.Item(fnVons))
                Dim Color As Color
                Color = Color.FromArgb(CInt(tbPrintDr.Item(fnColor)))

                Dim Brush As New SolidBrush(Color)
                ' The stored integer is taken as FontStyle flags, so combined styles such as bold
                ' plus italic survive.
                FontStyle = CInt(tbPrintDr.Item(fnFontStyle))

                'Print the text (each text param)
                g.DrawString(tbPrintDr.Item(fnText).ToString, New Font(tbPrintDr.Item(fnFontName).ToString, CSng(tbPrintDr.Item(fnFontSize)), FontStyle), Brush, tbPrintDr.Item(fnPosX), tbPrintDr.Item(fnPosY))

            End While

        Catch oleex As Drawing.Printing.InvalidPrinterException

            ' Each handler cancels the job and reports the line count and last row values to
            ' locate the failing record.
            MsgBox("Fehler in PrintPage" & CStr(Err.Number) & vbFormFeed & Err.Description & vbLf & CStr(PrintLineCount) & vbLf & CStr(n) & vbLf & CStr(b) & vbLf & CStr(c), MsgBoxStyle.OkOnly)
            e.Cancel = True
        Catch oleex As OleDb.OleDbException

            MsgBox("Fehler in PrintPage oleex" & CStr(Err.Number) & vbFormFeed & Err.Description & vbLf & oleex.ErrorCode & vbLf & oleex.Errors.ToString & vbLf & CStr(PrintLineCount) & vbLf & CStr(n) & vbLf & CStr(b) & vbLf & CStr(c), MsgBoxStyle.OkOnly)
            e.Cancel = True

        Catch NoNullExc As NoNullAllowedException

            MsgBox("Fehler in PrintPage NoNull" & CStr(Err.Number) & vbFormFeed & Err.Description & vbLf & CStr(PrintLineCount) & vbLf & CStr(n) & vbLf & CStr(b) & vbLf & CStr(c), MsgBoxStyle.OkOnly)
            e.Cancel = True

        Catch ex As Exception

            MsgBox("Fehler in PrintPage" & CStr(Err.Number) & vbFormFeed & Err.Description & vbLf & CStr(PrintLineCount) & vbLf & CStr(n) & vbLf & CStr(b) & vbLf & CStr(c), MsgBoxStyle.OkOnly)
            e.Cancel = True

        End Try
    End Sub

    Private Function TextZeichnen(ByVal g As Graphics) As Boolean

        Dim BodyFont As Font
        Dim n, nn, nnn, nnnn As Integer
        Dim r As Rectangle
        Dim DuplexPageSeite As Byte
        Dim strCommandText As String = ""

        ' With duplex on, even form numbers select side 1 and odd ones side 0; for example, page 4
        ' gives 1 and page 5 gives 0.
        If Not bDuplex Then
            DuplexPageSeite = 0
        Else
            If LetztSeitenNr Mod 2 = 0 Then
                DuplexPageSeite = 1
            Else
                DuplexPageSeite = 0
            End If
        End If

        ' The side digit becomes part of the queried name, so each side can have its own layout
        ' rows.
        strCommandText = txtSELECT & liOrganizer.SelectedValue & txtT & DuplexPageSeite & txtDOT

        Try
            FormCmd.CommandText = strCommandText


            ' Closing a previous reader may fail, for example when none was opened yet, so errors
            ' are ignored.
            Try
                FormDr.Close()
            Catch ex As Exception
            End Try
            FormDr = FormCmd.ExecuteReader()

            While FormDr.Read
                DefSeitenRand()

                'Seitenunter/rechtsrand einstellen
                If Not PrintDocument1.DefaultPageSettings.Landscape Then
                    ' In landscape the printable area's width and height swap roles for the bottom
                    ' and right limits.
                    SeitenUntergrenze = PrintBereich.Bottom - RandUnten
                    SeiteRechterRandPos = PrintBereich.Right - RandRechts
                Else
                    SeitenUntergrenze = PrintBereich.Right - RandUnten
                    SeiteRechterRandPos = PrintBereich.Bottom - RandRechts
                End If

                'Rechteck zeichnen
                n = CInt(0.55 * (SeiteRechterRandPos - RandLinks))
                nn = CInt(0.4 * (SeitenUntergrenze - RandOben))
                nnn = CInt(RandLinks + 0.2 * (SeiteRechterRandPos - RandLinks))
                nnnn = CInt(RandOben + 0.2 * (SeitenUntergrenze - RandOben))
                ' The box is 55% of the usable width by 40% of the height, set 20% in from the
                ' left and top margins. For example, RandLinks 50 and a right edge of 800 give a
                ' width of CInt(412.5) = 412 and a left edge of 200.
                r = New Rectangle(nnn, nnnn, n, nn)
                g.FillRectangle(Brushes.White, r)
                g.DrawRectangle(Pens.Black, r)

                'Kopier text zeichnen
                BodyFont = New Font(txtARIAL, 12, FontStyle.Regular)
                AusgabeText = "DEMO"
                Dim Textdiminsions As SizeF
                Textdiminsions = g.MeasureString(AusgabeText, BodyFont)
                ' The text is centered horizontally by subtracting half its measured width from
                ' the box's midpoint.
                XPos = CSng(nnn + 0.5 * n - 0.5 * Textdiminsions.Width)
                YPos = CSng(nnnn + 0.35 * nn)
                g.DrawString(AusgabeText, BodyFont, Brushes.Black, XPos, YPos)
                ' The second line sits one and a half text heights below the first.
                YPos = CSng(YPos + 1.5 * Textdiminsions.Height)
                AusgabeText = TelladorModelleText.txtTestPage
                Textdiminsions = g.MeasureString(AusgabeText, BodyFont)
                XPos = CSng(nnn + 0.5 * n - 0.5 * Textdiminsions.Width)
                g.DrawString(AusgabeText, BodyFont, Brushes.Black, XPos, YPos)
            End While

        Catch ex As Exception
        Finally
            ' The reader is closed even after an error, because the next page call reuses FormCmd
            ' and FormDr.
            Try
                FormDr.Close()
            Catch ex As Exception
            End Try
        End Try
    End Function

    ''' <summary>
    ''' Draws a light gray frame around the printable area and, at its top, a small gray line of
    ''' layout and printer details for checking margins.
    ''' </summary>
    Private Function HardMargins(ByVal g As Graphics) As Boolean
        Dim HorizontalWidth As Single
        Dim VerticalWidth As Single
        Dim sb As StringBuilder
        HorizontalWidth = PrintBereich.Width
        VerticalWidth = PrintBereich.Height

        sb = New StringBuilder
        Try
            ' The frame is drawn from the graphics origin, with width and height swapped in
            ' landscape to match the rotated page.
            If Not PrintDocument1.DefaultPageSettings.Landscape Then
                g.DrawRectangle(Pens.LightGray, 0, 0, HorizontalWidth, VerticalWidth)
            Else
                g.DrawRectangle(Pens.LightGray, 0, 0, VerticalWidth, HorizontalWidth)
            End If
            'Header Geometry for Hard Margin print
            'X Wert, Y Wert, Organizer
            sb.Append(cBrkt + PrintDocument1.DefaultPageSettings.HardMarginX.ToString)
            ' Each item is preceded by cBrkt, with cKommaM placed between the X and Y hard
            ' margins.
            sb.Append(cKommaM)
            sb.Append(cBrkt + PrintDocument1.DefaultPageSettings.HardMarginY.ToString)
            sb.Append(cBrkt + liOrganizer.Text)
            sb.Append(cBrkt + fmInfo.txBuild.Text)
            sb.Append(cBrkt + tbFont.Text)
            sb.Append(cBrkt + PrintDocument1.PrinterSettings.Duplex.ToString)
            sb.Append(cBrkt + PrintDocument1.PrinterSettings.PrinterName)
            ' The text is drawn 13 units below the top so it stays inside the frame's upper edge;
            ' any drawing error is silently ignored.
            g.DrawString(sb.ToString, New Font(txtARIAL, 8), Brushes.DarkGray, 0, 13)
        Catch excLineMargin As Exception
        End Try
    End Function
End Class
