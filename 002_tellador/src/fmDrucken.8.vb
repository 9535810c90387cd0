' Drives printing for the form. Menu handlers open the print, preview and page-setup dialogs and
' start PrintDocument1, and the EndPrint handler releases the reader, writer, connections and
' temporary print.mdb file used during a print run. fcAddPrintLine appends one tab-separated
' record per print item to swFlatFile and returns False when writing fails. Option checkboxes
' store their state in My.Settings unless bFormLoad is set, so loading the form does not overwrite
' saved choices. suFillTabList fills the tab lists liTabFrom and liTabTo, and their change
' handlers keep them in order and switch between full and partial range.
Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

    'Closing and Clearing
    Private Sub hd(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.EndPrint
        ' erStep holds the number of the last step reached, so the error message shows which
        ' release failed. Each step checks before releasing and sets the writer and connections to
        ' Nothing, so a later EndPrint skips what is already released.
        Dim erStep As Int16
        'check all variables you opened for double open
        'check all variable you have created for right closing
        Try
            'Last line
            If Not (sr Is Nothing) Then
                erStep = 10001
                sr.Close()
            End If
            If System.IO.File.Exists(My.Settings.adraxUsrDBDir & "print.mdb") Then
                erStep = 10002
                System.IO.File.Delete(My.Settings.adraxUsrDBDir & "print.mdb")
            End If
            If Not (tbWritePrintCmd.Connection Is Nothing) Then
                erStep = 10003
                tbWritePrintCmd.Connection.Close()
                erStep = 10004
                tbWritePrintCmd.Connection = Nothing
            End If
            If Not (swFlatFile Is Nothing) Then
                erStep = 10005
                swFlatFile.Close()
                erStep = 10006
                swFlatFile = Nothing
            End If
            If Not (tbPrintCmd.Connection Is Nothing) Then
                erStep = 10007
                tbPrintCmd.Connection.Close()
                erStep = 10008
                tbPrintCmd.Connection = Nothing
            End If
            If Not (FormCmd.Connection Is Nothing) Then
                erStep = 10009
                FormCmd.Connection.Close()
                erStep = 10010
                FormCmd.Connection = Nothing
            End If
            ' The one-second pause keeps the finished progress bar on screen before hiding it, and
            ' it blocks the UI thread meanwhile.
            If Me.ProgressBar1.Visible Then
                System.Threading.Thread.Sleep(1000)
                Me.ProgressBar1.Visible = False
            End If
        Catch erNull As System.NullReferenceException
            Beep()
            MsgBox(vbCrLf & Err.Number & vbCrLf & erStep & vbCrLf & Err.Description)
        Catch erData As System.Data.DataException
            Beep()
            MsgBox(vbCrLf & Err.Number & vbCrLf & erStep & vbCrLf & Err.Description)
        Catch erSqlData As System.Data.OleDb.OleDbException
            Beep()
            MsgBox(vbCrLf & erSqlData.ErrorCode & vbCrLf & Err.Number & vbLf & Err.Description)
        Catch erSys As System.SystemException
            Beep()
            MsgBox(vbCrLf & Err.Number & vbCrLf & erStep & vbCrLf & Err.Description)
        Catch ex As Exception
            Beep()
            MsgBox(vbCrLf & Err.Number & vbCrLf & erStep & vbCrLf & Err.Description)
        End Try
    End Sub

    Private Sub he(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.Click
        With PrintPreviewDialog1
            .ShowIcon = True
            .Document = PrintDocument1
            .SetBounds(20, 20, 880, 600)
            .SetDesktopLocation(20, 20)
            .PrintPreviewControl.Zoom = 1
            ' The flag stays False for a print started from the preview's OK button, since only hh
            ' sets it True.
            bPrintToPaper = False
            'Monos Vorschau kann ein in BeginPrint abgebrochenes Dokument nicht zeigen: erst probeweise rendern, ohne Seite keine Vorschau
            Dim pProbe As New Printing.PreviewPrintController
            PrintDocument1.PrintController = pProbe
            ' The probe runs the full BeginPrint, PrintPage and EndPrint cycle, so a preview that
            ' is then shown renders the document twice.
            PrintDocument1.Print()
            If pProbe.GetPreviewPageInfo.Length = 0 Then Exit Sub
            ' Removing before adding keeps exactly one VorschauDrucken handler per toolbar, even
            ' though he runs on every click of the menu item. RemoveHandler for a handler that is
            ' not attached does nothing.
            For Each tb As ToolBar In .Controls.OfType(Of ToolBar)()
                RemoveHandler tb.ButtonClick, AddressOf VorschauDrucken
                AddHandler tb.ButtonClick, AddressOf VorschauDrucken
            Next
            Select Case .ShowDialog
                Case Windows.Forms.DialogResult.OK
                    ' On OK the document is printed again with StandardPrintController in place of
                    ' the probe controller, so the output goes to the printer rather than to
                    ' preview pages.
                    Me.PrintDocument1.PrintController = New Printing.StandardPrintController
                    PrintDocument1.Print()
                    Exit Select
            End Select
        End With
    End Sub

    'Monos Vorschau (ToolBar statt ToolStrip) druckt mit ihrem Drucken-Knopf (Tag 0) nicht selbst: er schliesst sie mit OK, he druckt dann
    Private Sub VorschauDrucken(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
        ' Setting DialogResult on the modal preview closes it and makes ShowDialog in he return
        ' OK. Other buttons and non-integer tags are ignored.
        If TypeOf e.Button.Tag Is Integer AndAlso CInt(e.Button.Tag) = 0 Then PrintPreviewDialog1.DialogResult = DialogResult.OK
    End Sub

    Private Sub hf(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageSetupToolStripMenuItem.Click
        Dim info As System.Globalization.RegionInfo
        With PageSetupDialog1
            info = System.Globalization.RegionInfo.CurrentRegion
            ' In metric regions the margins are multiplied by 2.54 while the dialog is open and
            ' divided again afterwards. Margins hold whole numbers, so each step rounds: a top
            ' margin of 33 becomes 84 (from 83.82) and comes back as 33 (from 33.07).
            If info.IsMetric Then
                With Me.PrintDocument1.DefaultPageSettings.Margins
                    .Top *= 2.54
                    .Bottom *= 2.54
                    .Left *= 2.54
                    .Right *= 2.54
                End With
            End If
            'Setzen Settings von mir an den PageSetupDialog übergeben
            .Document = PrintDocument1
            Select Case .ShowDialog
                Case Windows.Forms.DialogResult.OK
                    ' On OK the dialog's settings replace the document's, and the division below
                    ' then applies to those new margins. On cancel it only undoes the earlier
                    ' multiplication.
                    .Document.DefaultPageSettings = .PageSettings
                    .Document.PrinterSettings = .PrinterSettings
                    Exit Select  ' Print Dialog Document for Setup 
            End Select
            If info.IsMetric Then
                With PrintDocument1.DefaultPageSettings.Margins
                    .Top /= 2.54
                    .Bottom /= 2.54
                    .Left /= 2.54
                    .Right /= 2.54
                End With
            End If
        End With
    End Sub

    Private Sub hg(ByVal sender As Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub hh(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.Click, bnPrint.Click
        Dim CopyCount As Integer
        Dim MyPrntDlg As PrintDialog
        MyPrntDlg = PrintDialog1
        'Disable "Current page" radio button from printing (before "Some pages": under Mono it switches the same button)
        MyPrntDlg.AllowCurrentPage = False
        'Enable "Some pages" radio button
        MyPrntDlg.AllowSomePages = True
        'Disable "Selection" radio button from printing
        MyPrntDlg.AllowSelection = False
        'Display network, copy and print to file buttons on printer dialog
        MyPrntDlg.AllowPrintToFile = True
        'Set All pages radio button
        MyPrntDlg.PrinterSettings.PrintRange = Printing.PrintRange.AllPages
        'Set Copies to 1
        MyPrntDlg.PrinterSettings.Copies = 1
        'Assign the PrintDocument reference to use
        MyPrntDlg.Document = PrintDocument1
        ' Marks this run as paper output; he sets the flag False for previews.
        bPrintToPaper = True
        Select Case MyPrntDlg.ShowDialog
            Case Windows.Forms.DialogResult.OK
                'Number of copies chosen in the dialog box
                CopyCount = MyPrntDlg.PrinterSettings.Copies
                MyPrntDlg.PrinterSettings.Copies = CopyCount
                ' The controller is set explicitly because a cancelled or empty preview leaves its
                ' probe controller assigned to PrintDocument1. StandardPrintController also prints
                ' without the status window of the default controller.
                PrintDocument1.PrintController = New Printing.StandardPrintController
                PrintDocument1.Print()
                Exit Select
        End Select
    End Sub

    Private Sub hi(ByVal sender As Object, ByVal e As System.EventArgs) Handles liOrganizer.SelectedIndexChanged
        Dim tbCommand As New OleDb.OleDbCommand
        Dim sglFontSize As Single
        ' Returns when no item is selected, for example while the list is still empty.
        If IsNothing(liOrganizer.SelectedValue) = True Then
            Exit Sub
        End If
        Try
            tbCommand.Connection = New OleDb.OleDbConnection(My.Settings.garriMexConnectionString)
            tbCommand.Connection.Open()
            tbCommand.CommandText = "SELECT DefaultFontSize AS Schriftgrad, QuerFlag AS Querformat FROM tbDruckForm WHERE FormNr = ?"
            tbCommand.Parameters.AddWithValue("FormNr", liOrganizer.SelectedValue)
            Dim dr As OleDb.OleDbDataReader = tbCommand.ExecuteReader(CommandBehavior.CloseConnection)
            ' If several rows match FormNr, the last one wins. If none match, bQuerFlag keeps its
            ' previous value.
            While dr.Read()
                sglFontSize = CSng(dr("Schriftgrad"))
                bQuerFlag = CBool(dr("Querformat"))
            End While
            tbCommand.Connection.Close()
            tbCommand.Connection = Nothing
            ' The choice is saved only when the user changes it, not while bFormLoad marks the
            ' form as loading.
            If bFormLoad = False Then
                My.Settings.PrintOrgModel = liOrganizer.SelectedValue.ToString
            End If
        Catch ex As Exception
            ' Errors go to the status label rather than a message box, so a failed lookup does not
            ' interrupt the user.
            Beep()
            lbStatus.Text = Err.Number & vbCrLf & Err.Description
        End Try

    End Sub

    Private Sub hj(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintAdrIdCheck.CheckedChanged
        ' CheckState is stored, so the indeterminate state survives as well as checked and
        ' unchecked. hk and hn follow the same pattern.
        If bFormLoad = False Then
            My.Settings.PrintAdrIdCheck = PrintAdrIdCheck.CheckState
        End If
    End Sub

    Private Sub hk(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintNameCheck.CheckedChanged
        If bFormLoad = False Then
            My.Settings.PrintNameCheck = PrintNameCheck.CheckState
        End If
    End Sub

    Private Sub hl(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintDuplexCheck.CheckedChanged
        If bFormLoad = False Then
            My.Settings.PrintDuplexCheck = PrintDuplexCheck.CheckState
        End If
        ' When no duplex mode is chosen, Auto is checked, so enabling the options never leaves all
        ' three empty.
        If Not (rbDuplexAuto.Checked) And Not (rbDuplexVorderseiten.Checked) And Not (rbDuplexRueckseiten.Checked) Then
            rbDuplexAuto.Checked = True
        End If
        rbDuplexAuto.Enabled = PrintDuplexCheck.Checked
        rbDuplexVorderseiten.Enabled = PrintDuplexCheck.Checked
        rbDuplexRueckseiten.Enabled = PrintDuplexCheck.Checked
        ' The sort option is disabled whenever duplex is off, and enabled only when duplex is on
        ' with front pages selected. With duplex on and another mode, its Enabled state is left as
        ' it was.
        Select Case PrintDuplexCheck.Checked
            Case False
                SortVorderseitenDescCheck.Enabled = False
            Case True
                Select Case rbDuplexVorderseiten.Checked
                    Case True
                        SortVorderseitenDescCheck.Enabled = True
                        Exit Select
                End Select
                Exit Select
        End Select
    End Sub

    Private Sub hm(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintFootTimeStampCheck.CheckedChanged
        rbPrintFootDateonly.Enabled = PrintFootTimeStampCheck.Checked
        rbPrintFootDateTime.Enabled = PrintFootTimeStampCheck.Checked
        If bFormLoad = False Then
            My.Settings.PrintFootTimestampCheck = PrintFootTimeStampCheck.CheckState
        End If
        ' The same default rule applies here: date only is checked when neither footer format is.
        ' This runs even when the timestamp option is being turned off.
        If Not (rbPrintFootDateonly.Checked) And Not (rbPrintFootDateTime.Checked) Then
            rbPrintFootDateonly.Checked = True
        End If
    End Sub

    Private Sub hn(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintFootFontCheck.CheckedChanged
        If bFormLoad = False Then
            My.Settings.PrintFootFontCheck = PrintFootFontCheck.CheckState
        End If
    End Sub

    Private Sub ho(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        Select Case e.KeyData
            Case Keys.Control Or Keys.D2
            Case Keys.Control Or Keys.NumPad2
        End Select
    End Sub

    ''' <summary>
    ''' Appends one print item to swFlatFile as a line of eleven tab-separated fields in parameter
    ''' order. It returns True on success, or shows a message and returns False when writing fails,
    ''' for example when swFlatFile is Nothing. The ByRef parameters are only read.
    ''' </summary>
    Public Function fcAddPrintLine(ByRef iSerNum As Integer, ByRef iLine As Byte, ByRef iZeile As Integer, ByRef iSpalte As Integer, ByRef sglXWidth As Single, ByRef sglYWidth As Single, Optional ByRef PrintFName As String = "Arial", Optional ByRef PrintFSize As Single = 8, Optional ByRef PrintFCol As Long = -16777216, Optional ByRef PrintFStyle As Byte = 0, Optional ByRef PrintString As String = "") As Boolean
        Dim SerNum As Integer
        Dim erStep As Int16
        Dim boAddLineOK As Boolean
        boAddLineOK = False

        ' In duplex mode the serial number is shifted by the current form page. For example,
        ' iSerNum 5 with FormSeite 2 gives 5 - 1 + 2 = 6, and with FormSeite 1 it stays 5.
        If bDuplex = True Then
            SerNum = iSerNum - 1 + FormSeite
        Else
            SerNum = iSerNum
        End If
        Try
            erStep = 12001
            ' Numbers are converted with the current culture, so under German settings a font size
            ' of 8.5 is written as 8,5, and the file must be parsed with the same culture. A tab
            ' inside PrintString would add an extra field.
            swFlatFile.WriteLine(SerNum.ToString & vbTab & iLine.ToString & vbTab & iZeile.ToString & vbTab & iSpalte.ToString & vbTab & sglXWidth.ToString & vbTab & sglYWidth.ToString & vbTab & PrintFName & vbTab & PrintFSize.ToString & vbTab & PrintFCol.ToString & vbTab & PrintFStyle.ToString & vbTab & PrintString)
            boAddLineOK = True
        Catch SqlErrors As OleDb.OleDbException
            MsgBox("Fehler beim Schreiben der Druckzeile: " & Err.Number & vbCrLf & Err.Description & vbCrLf & erStep & vbCrLf & SerNum & vbCrLf & iLine & vbCrLf & iZeile & vbCrLf & iSpalte & vbCrLf & PrintString)
            boAddLineOK = False
        Catch ex As Exception
            MsgBox("Fehler beim Schreiben der Druckzeile: " & Err.Number & vbCrLf & erStep & vbCrLf & Err.Description)
            boAddLineOK = False
        End Try
        Return (boAddLineOK)
    End Function

    ''' <summary>
    ''' Loads the letters of the register selected in liRegisternamen into both tab lists in sorted
    ''' order. It then selects the first entry in liTabFrom and the last in liTabTo, giving the full
    ''' range. Setting these indexes raises the hp and hq handlers.
    ''' </summary>
    Public Sub suFillTabList()
        Dim TbCommand As New OleDb.OleDbCommand
        Dim sqlCmdString As String
        Dim TabReader As OleDb.OleDbDataReader

        Try
            TbCommand.Connection = New OleDb.OleDbConnection(My.Settings.garriMexConnectionString)
            TbCommand.Connection.Open()
            sqlCmdString = "SELECT RegisterBuchstabe AS Ltd FROM tbRegisterBuchstabe WHERE RegisterNr = ? ORDER BY RegisterBuchstabe"
            TbCommand.CommandText = sqlCmdString
            TbCommand.Parameters.AddWithValue("RegisterNr", liRegisternamen.SelectedValue)
            TabReader = TbCommand.ExecuteReader()
            liTabFrom.Items.Clear()
            liTabTo.Items.Clear()
            While TabReader.Read()
                liTabFrom.Items.Add(TabReader("Ltd"))
                liTabTo.Items.Add(TabReader("Ltd"))
            End While
            If liTabFrom.Items.Count > 0 Then
                liTabFrom.SelectedIndex = 0
            Else
                ' With no entries, both lists end with no selection, because the index set below
                ' is also 0 - 1 = -1.
                liTabFrom.SelectedIndex = -1
            End If
            liTabTo.SelectedIndex = liTabTo.Items.Count - 1
            'Fill the list with Datareader
        Catch SqlError As Exception

        Finally
            TbCommand.Connection.Close()
            TbCommand.Connection = Nothing
        End Try
    End Sub '  suFillTabList

    Private Sub hp(ByVal sender As Object, ByVal e As System.EventArgs) Handles liTabFrom.SelectedIndexChanged
        ' Keeps From from being after To by moving To up to From. Any From other than the first
        ' entry switches to a partial range.
        If liTabFrom.SelectedIndex > liTabTo.SelectedIndex Then
            Me.liTabTo.SelectedIndex = Me.liTabFrom.SelectedIndex
        End If
        If Me.liTabFrom.SelectedIndex <> 0 Then
            Me.rbRangeSelect.Checked = True
        End If
    End Sub

    Private Sub hq(ByVal sender As Object, ByVal e As System.EventArgs) Handles liTabTo.SelectedIndexChanged
        ' Mirrors hp: moving To below From pulls From down, and any To other than the last entry
        ' selects a partial range.
        If liTabTo.SelectedIndex < liTabFrom.SelectedIndex Then
            Me.liTabFrom.SelectedIndex = Me.liTabTo.SelectedIndex
        End If
        If Me.liTabTo.SelectedIndex <> liTabTo.Items.Count - 1 Then
            Me.rbRangeSelect.Checked = True
        End If
    End Sub

    Private Sub hr(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRangeFull.CheckedChanged
        ' Reacts only when full range becomes checked, resetting both lists to first and last, the
        ' same selection suFillTabList makes. Unchecking changes nothing.
        If Me.rbRangeFull.Checked Then
            If Me.liTabFrom.Items.Count > 0 Then
                Me.liTabFrom.SelectedIndex = 0
            Else
                Me.liTabFrom.SelectedIndex = -1
            End If
            Me.liTabTo.SelectedIndex = liTabTo.Items.Count - 1
        End If

    End Sub

End Class
