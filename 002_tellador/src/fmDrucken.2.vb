' Runs when the print form loads and prepares it from the data set and the stored user settings.
' It rebuilds the register letter table, makes sure a manufacturer number is set (prompting for it
' if needed), and filters the manufacturer, print-form and register-name bindings by that number.
' Page margins, check boxes, radio buttons, list selections and the body font and colour are then
' restored from My.Settings. Any failed precondition shows a message and closes the form before
' the remaining steps run, and bFormLoad stays True for the span of the load.
Imports System.Drawing
Imports System.ComponentModel
Imports tellador.EvreDex
Imports tellador.FileService
Imports tellador.PathService
Imports System.Drawing.Printing

Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form


#Region "// MEMBER Form Load"


    Private Sub fmDrucken_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.TbHerstellerTableAdapter.Fill(Me.garriMexDataSet.tbHersteller)

        ' Counts how often the manufacturer dialog has been shown. With the setting still empty,
        ' passes one and two show the dialog, and pass three (count 3 > 2) closes the form, so the
        ' dialog appears at most twice.
        Dim byReadCount As Byte = 0

        'fill Checkbox Optionen from XML

        bFormLoad = True

        ' Exit Sub after Close keeps the rest of the load from running on a form that is closing.
        If ReCreateTbRegisterBuchstabe() = False Then

            MsgBox(EvreDex.ReadXMLStringtable.Messagetext("DruckRegisterFehler"))
            Me.Close()

            Exit Sub

        End If


        Do While My.Settings.HerstellerNr.Length = 0

            byReadCount += 1

            If byReadCount > 2 Then ' Manufacturer retry limit

                MsgBox(My.Resources.strMsgManufacturerRetry)
                Me.Close()

                Exit Sub

            End If

            My.Forms.fmHersteller.ShowDialog()

        Loop


        ' CByte requires a number from 0 to 255; any other stored text makes the conversion throw.
        nHerstellerNr = CByte(My.Settings.HerstellerNr)

        ' For number 5 this gives "HerstellerNr = 5", which is reused for all three binding
        ' sources.
        Dim strFilter As String = "HerstellerNr = " & nHerstellerNr.ToString

        Me.tbHerstellerBindingSource.Filter = strFilter

        If Me.tbHerstellerBindingSource.Count = 0 Then

            ' Clearing the stored number makes the prompt loop run again on the next load instead
            ' of reusing a number that has no row.
            My.Settings.HerstellerNr = ""
            MsgBox(My.Resources.strMsgManufacturerRetry)
            Me.Close()

            Exit Sub

        End If


        Me.viHerstellerDruckformBindingSource.Filter = strFilter
        Me.viHerstellerDruckformTableAdapter.Fill(Me.garriMexDataSet.viHerstellerDruckform)

        Me.viHerstellerRegisternameBindingSource.Filter = strFilter
        Me.viHerstellerRegisternameTableAdapter.Fill(Me.garriMexDataSet.viHerstellerRegistername)


        Call SetMaxLength(Me)

        ' Margins are in hundredths of an inch, so 28 is about 0.28 inch at top and bottom and 39
        ' about 0.39 inch at the sides.
        PrintDocument1.DefaultPageSettings.Margins.Top = 28
        PrintDocument1.DefaultPageSettings.Margins.Bottom = 28
        PrintDocument1.DefaultPageSettings.Margins.Left = 39
        PrintDocument1.DefaultPageSettings.Margins.Right = 39

        Dim strLiOrg As String = My.Settings.PrintOrgModel
        Dim strLiReg As String = My.Settings.PrintRegisterNr

        fFontBody = My.Settings.Font
        fColorBody = My.Settings.Color


        Dim strPrintAdrIdCheck As String = My.Settings.PrintAdrIdCheck
        Dim strPrintNameCheck As String = My.Settings.PrintNameCheck
        Dim strSortVorderseitenDescCheck As String = My.Settings.SortVorderseitenDescCheck
        Dim strPrintDuplexCheck As String = My.Settings.PrintDuplexCheck
        Dim strPrintFootTimeStampCheck As String = My.Settings.PrintFootTimestampCheck
        Dim strPrintFootFontCheck As String = My.Settings.PrintFootFontCheck

        ' Check states are stored as integer text, which CInt maps to 0 Unchecked, 1 Checked or 2
        ' Indeterminate; empty text falls back to Unchecked.
        If strPrintAdrIdCheck.Length > 0 Then
            'fill checkboxes Optionen from XML

            PrintAdrIdCheck.CheckState = CInt(strPrintAdrIdCheck)
        Else
            PrintAdrIdCheck.CheckState = CheckState.Unchecked
        End If

        If strPrintNameCheck.Length > 0 Then
            'fill checkboxes Optionen from XML

            PrintNameCheck.CheckState = CInt(strPrintNameCheck)
        Else
            PrintNameCheck.CheckState = CheckState.Unchecked
        End If

        ' Any value other than "0", "1" or "2" leaves the duplex radio buttons as they are.
        Select Case My.Settings.DuplexModus
            Case "0"
                rbDuplexAuto.Checked = True
            Case "1"
                rbDuplexVorderseiten.Checked = True
            Case "2"
                rbDuplexRueckseiten.Checked = True
            Case "-1"
                ' nothing to do
        End Select

        If strSortVorderseitenDescCheck.Length > 0 Then
            'fill checkboxes Optionen from XML

            SortVorderseitenDescCheck.CheckState = CInt(strSortVorderseitenDescCheck)
        Else
            SortVorderseitenDescCheck.CheckState = CheckState.Unchecked
        End If

        PrintDuplexCheck.CheckState = CheckState.Indeterminate
        If strPrintDuplexCheck.Length > 0 Then
            'fill checkboxes Optionen from XML

            PrintDuplexCheck.CheckState = CInt(strPrintDuplexCheck)
        Else
            PrintDuplexCheck.CheckState = CheckState.Unchecked
        End If

        PrintFootTimeStampCheck.CheckState = CheckState.Indeterminate
        If strPrintFootTimeStampCheck.Length > 0 Then
            'fill checkboxes Optionen from XML

            PrintFootTimeStampCheck.CheckState = CInt(strPrintFootTimeStampCheck)
        Else
            PrintFootTimeStampCheck.CheckState = CheckState.Unchecked
        End If

        ' The stored text is converted to Boolean when assigned to Checked.
        If My.Settings.PrintFootDateOnly.Length > 0 Then
            'fill rb Optionen from XML

            rbPrintFootDateonly.Checked = My.Settings.PrintFootDateOnly
        End If

        If My.Settings.PrintFootDateTime.Length > 0 Then
            'fill rb Optionen from XML

            rbPrintFootDateTime.Checked = My.Settings.PrintFootDateTime
        End If

        ' If neither footer option was restored, date only becomes the default and is written back
        ' to the settings.
        If rbPrintFootDateonly.Checked = False And rbPrintFootDateTime.Checked = False Then

            'fill rb Optionen from XML
            rbPrintFootDateonly.Checked = True
            My.Settings.PrintFootDateOnly = rbPrintFootDateonly.Checked

        End If

        If strPrintFootFontCheck.Length > 0 Then
            'fill checkboxes Optionen from XML

            PrintFootFontCheck.CheckState = CInt(strPrintFootFontCheck)
        Else
            PrintFootFontCheck.CheckState = CheckState.Unchecked
        End If

        Try

            ' Moving to -1 and then 0 reselects the first entry even if it was already selected; a
            ' stored value not found in the list leaves SelectedValue as Nothing and falls back to
            ' the first entry.
            Me.liOrganizer.SelectedIndex = -1
            Me.liOrganizer.SelectedIndex = 0
            If strLiOrg.Length > 0 Then
                Me.liOrganizer.SelectedValue = strLiOrg
                If Me.liOrganizer.SelectedValue Is Nothing Then
                    Me.liOrganizer.SelectedIndex = 0
                End If
            End If

        Catch ex As Exception

            ' An empty list makes index 0 throw, so the catch leaves the list with no selection.
            If Me.liOrganizer.Items.Count > 0 Then
                Me.liOrganizer.SelectedIndex = 0
            Else
                Me.liOrganizer.SelectedIndex = -1
            End If

        End Try

        Try

            Me.liRegisternamen.SelectedIndex = -1
            Me.liRegisternamen.SelectedIndex = 0
            If strLiReg.Length > 0 Then
                Me.liRegisternamen.SelectedValue = strLiReg
                If Me.liRegisternamen.SelectedValue Is Nothing Then
                    Me.liRegisternamen.SelectedIndex = 0
                End If
            End If

        Catch ex As Exception

            If Me.liRegisternamen.Items.Count > 0 Then
                Me.liRegisternamen.SelectedIndex = 0
            Else
                Me.liRegisternamen.SelectedIndex = -1
            End If

        End Try


        ' Whichever side has a value wins, so the settings font and the dialog font end up the
        ' same.
        If IsNothing(fFontBody) = False Then

            Me.FontDialog1.Font = fFontBody
        Else

            fFontBody = Me.FontDialog1.Font
        End If

        If Not fColorBody.IsEmpty Then

            Me.FontDialog1.Color = fColorBody
        Else

            fColorBody = Me.FontDialog1.Color
        End If

        Me.tbFont.Font = fFontBody
        Me.tbFont.ForeColor = fColorBody
        ' Shows the font name and size, for example "Arial 10", in the font preview box.
        Me.tbFont.Text = fFontBody.Name & " " & fFontBody.Size

        ' Starts with the full range selected, so the from and to tab lists stay disabled.
        Me.rbRangeFull.Checked = True
        Me.liTabFrom.Enabled = False
        Me.liTabTo.Enabled = False

        Me.lbStatus.Text = ""

        bFormLoad = False

    End Sub

#End Region 'MEMBER Frm Load


End Class
