' Handlers for the print-options form. They keep the form's fields for duplex mode, body font and
' colour in step with the controls, and most of them write the choice to My.Settings. While
' bFormLoad is set, controls can change without their values being written to the settings.
' Choosing a register or entering the range group refills the tab lists through suFillTabList.
' Hovering over a control shows a help text in lbStatus, and one shared MouseLeave handler clears
' it.
Imports EvreDex.DatenbankActions
Imports System.Windows.Forms.VisualStyles
Imports System.Windows.Forms.Layout
Imports IO = System.IO
Imports System
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Windows.Forms
Imports System.ComponentModel
Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

#Region "Felder"

#End Region


#Region "Eventhandler"

    Private Sub liRegisternamen_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles liRegisternamen.SelectedIndexChanged
        If Not bFormLoad Then
            ' The setting is stored before the Nothing check below, so it is written even when
            ' nothing is selected. Only the refill of the tab lists is skipped.
            My.Settings.PrintRegisterNr = liRegisternamen.SelectedValue
        End If
        If liRegisternamen.SelectedValue Is Nothing Then Exit Sub
        suFillTabList()
    End Sub

    'Mono meldet Enter bei jedem Fokuswechsel innerhalb der Gruppe (Leave nur beim Verlassen): nur beim Betreten neu fuellen
    Private bRangeEntered As Boolean

    Private Sub GroupBoxRange_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxRange.Enter
        ' Stops the refill on each focus change inside the group. The flag is cleared only by
        ' Leave, so the lists are refilled once each time the group is entered.
        If bRangeEntered Then Exit Sub
        bRangeEntered = True
        suFillTabList()
    End Sub

    Private Sub GroupBoxRange_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GroupBoxRange.Leave
        bRangeEntered = False
    End Sub

    Private Sub GroupBoxRange_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles GroupBoxRange.Validating
        ' If the user's chosen range already covers every tab, the full-range option is selected
        ' instead. For example, with 5 tabs, From at index 0 and To at index 4 (Count - 1) checks
        ' rbRangeFull.
        If liTabFrom.SelectedIndex = 0 And liTabTo.SelectedIndex = liTabTo.Items.Count - 1 Then
            rbRangeFull.Checked = True
        End If
    End Sub


    Private Sub rbDuplex_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDuplexVorderseiten.CheckedChanged, rbDuplexRueckseiten.CheckedChanged, rbDuplexAuto.CheckedChanged
        ' The three duplex radio buttons share this handler, which picks the case by the sender's
        ' Name. CheckedChanged fires for the button losing its check as well as for the one
        ' gaining it.
        Dim rbButton = DirectCast(sender, RadioButton)
        ' Only the button that became checked sets eDuplexModus, so the mode always matches the
        ' selected button.
        If rbButton.Checked = True Then
            Select Case rbButton.Name
                Case rbDuplexAuto.Name
                    eDuplexModus = Besitzer.DuplexModus.AutoDuplex
                Case rbDuplexVorderseiten.Name
                    eDuplexModus = Besitzer.DuplexModus.NurVorderseiten
                Case rbDuplexRueckseiten.Name
                    eDuplexModus = Besitzer.DuplexModus.NurRueckseiten
            End Select
            If Not bFormLoad Then
                My.Settings.DuplexModus = eDuplexModus
            End If

            ' Sorting front pages in descending order is offered only in the fronts-only mode.
            ' Every other mode disables the checkbox.
            Select Case eDuplexModus
                Case Besitzer.DuplexModus.NurVorderseiten
                    SortVorderseitenDescCheck.Enabled = True
                Case Else
                    SortVorderseitenDescCheck.Enabled = False
            End Select
        ElseIf rbButton.Name = rbDuplexRueckseiten.Name Then
            SortVorderseitenDescCheck.Enabled = False
        End If
    End Sub

    Private Sub CheckBoxAllBooks_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SortVorderseitenDescCheck.CheckedChanged
        ' Update user setting.
        If Not bFormLoad Then
            ' The full CheckState is stored, not just a Boolean.
            My.Settings.SortVorderseitenDescCheck = SortVorderseitenDescCheck.CheckState

        End If

    End Sub

    Private Sub PrintSystemInfoCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSystemInfoCheck.CheckedChanged
        ' Only Checked turns the margin test on. Unchecked and Indeterminate both turn it off, and
        ' this choice is not written to the settings.
        Select Case PrintSystemInfoCheck.CheckState
            Case CheckState.Checked
                pHardMarginTest = True

            Case Else
                pHardMarginTest = False

        End Select

    End Sub

    Private Sub rbPrintFoot_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbPrintFootDateonly.CheckedChanged, rbPrintFootDateTime.CheckedChanged
        Dim rbButton = DirectCast(sender, RadioButton)
        If Not bFormLoad Then
            ' Both footer radios run this handler, and each one writes only its own setting.
            ' Because the radio being unchecked also raises CheckedChanged, one change writes both
            ' settings: one True and one False.
            Select Case rbButton.Name
                Case rbPrintFootDateonly.Name
                    My.Settings.PrintFootDateOnly = rbPrintFootDateonly.Checked
                Case rbPrintFootDateTime.Name
                    My.Settings.PrintFootDateTime = rbPrintFootDateTime.Checked
            End Select
        End If
    End Sub
#Region "Tooltips"

    Private Sub rbDuplexAutoEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDuplexAuto.MouseEnter
        ' The lbStatus label serves as the tooltip. Each MouseEnter handler sets its own resource
        ' text, and Tooltips_MouseLeave clears it.
        lbStatus.Text = My.Resources.msg.tooltipAutoDuplex
    End Sub

    Private Sub rbDuplexVorderseitenEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbDuplexVorderseiten.MouseEnter, rbDuplexRueckseiten.MouseEnter
        ' The fronts-only and backs-only buttons share the manual-duplex text.
        lbStatus.Text = My.Resources.msg.tooltipManualDuplex
    End Sub

    Private Sub rbDuplexRueckseiteEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SortVorderseitenDescCheck.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipDuplexFacesDescending
    End Sub
    
    Private Sub tbFont_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFont.Click, bnFont.Click
        ' Textfeld zeigt aktuelle Einstellung für Schriftgröße und Font an
        Dim bKeinFehler As Boolean = True

        Dim fResult As System.Windows.Forms.DialogResult
        With FontDialog1
            ' Not binds tighter than And, and And binds tighter than Or. The condition is
            ' therefore bKeinFehler Or (not Regular And not Italic). The dialog reopens until OK
            ' is pressed with a Regular or Italic font; Cancel or any other result leaves the
            ' loop.
            Do While bKeinFehler Or Not (.Font.Style = Drawing.FontStyle.Regular) And Not (.Font.Style = Drawing.FontStyle.Italic)
                fResult = .ShowDialog()

                Select Case fResult
                    Case Windows.Forms.DialogResult.OK
                        ' Style must equal Regular or Italic exactly, so Bold or Bold Italic is
                        ' rejected. For example, picking Bold shows the message and reopens the
                        ' dialog; then picking Italic is accepted, clears bKeinFehler and ends the
                        ' loop.
                        If FontDialog1.Font.Style = Drawing.FontStyle.Regular Or .Font.Style = Drawing.FontStyle.Italic Then
                            bKeinFehler = False
                            ' The accepted font is stored in the field and the settings. tbFont
                            ' previews it in the current body colour, with its name and size as
                            ' text.
                            fFontBody = .Font
                            My.Settings.Font = fFontBody
                            tbFont.Font = fFontBody
                            tbFont.ForeColor = fColorBody
                            tbFont.Text = fFontBody.Name & " " & fFontBody.Size
                        Else
                            MsgBox(My.Resources.msg.strMsgFontStylesAvailable, MsgBoxStyle.Information, My.Resources.msg.strMsgFontStylesTitle)

                        End If
                    Case Else
                        Exit Do

                End Select

            Loop


        End With

        ' Moves focus to the button after the dialog closes, whether or not a font was accepted.
        bnFont.Focus()

    End Sub

    Private Sub bnFont_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnFont.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipfontselect
    End Sub

    Private Sub bnColor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnColor.Click
        Dim aResult As System.Windows.Forms.DialogResult
        With ColorDialog1
            ' The dialog opens on the current body colour, so cancelling leaves that colour
            ' unchanged.
            .Color = fColorBody
            .FullOpen = True
            aResult = .ShowDialog()

            Select Case aResult
                Case Windows.Forms.DialogResult.OK
                    ' Only OK applies the colour: to the field, to the settings and to the preview
                    ' text in tbFont.
                    fColorBody = .Color
                    My.Settings.Color = .Color
                    tbFont.ForeColor = .Color

            End Select



        End With

    End Sub

    Private Sub bnColor_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnColor.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipfontcolor
    End Sub

    Private Sub bnColorBlack_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnColorBlack.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipFontColorBlack
    End Sub

    Private Sub bnColorBlack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnColorBlack.Click
        ' Resets the body colour to black without opening the dialog, updating the same three
        ' places as bnColor_Click.
        fColorBody = Drawing.Color.Black
        tbFont.ForeColor = fColorBody
        My.Settings.Color = fColorBody
    End Sub

    Private Sub liOrganizer_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles liOrganizer.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipOrganizer
    End Sub
    Private Sub liRegisternamen_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles liRegisternamen.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipRegister
    End Sub
    Private Sub tbFont_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbFont.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipFont
    End Sub
    Private Sub PrintDuplexCheck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintDuplexCheck.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipDuplexCheck
    End Sub
    Private Sub PrintFootTimeStampCheck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintFootTimeStampCheck.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintTimestamp
    End Sub
    Private Sub PrintFontNameCheck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintFootFontCheck.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintFontName
    End Sub
    Private Sub PrintNamesCheck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintNameCheck.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintNames
    End Sub
    Private Sub PrintAdrIdCheck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintAdrIdCheck.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintAddressId
    End Sub
    Private Sub PrintSystemInfoCheck_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintSystemInfoCheck.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintSystemInfo
    End Sub
    Private Sub bnPrint_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintToolStripMenuItem.MouseEnter, bnPrint.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrint
    End Sub
    Private Sub bnPriview_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrintPreviewToolStripMenuItem.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPreview
    End Sub

    Private Sub rbRangeFull_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRangeFull.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintRangeFull
    End Sub
    Private Sub rbRangeSelect_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRangeSelect.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintRangeSome
    End Sub
    Private Sub liTabFrom_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles liTabFrom.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintRangeFrom
    End Sub
    Private Sub liTabTo_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles liTabTo.MouseEnter
        lbStatus.Text = My.Resources.msg.tooltipPrintRangeTo
    End Sub
    Private Sub Tooltips_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles liOrganizer.MouseLeave, PrintToolStripMenuItem.MouseLeave, PrintPreviewToolStripMenuItem.MouseLeave, rbRangeSelect.MouseLeave, rbRangeFull.MouseLeave, liTabTo.MouseLeave, liTabFrom.MouseLeave, liRegisternamen.MouseLeave, rbDuplexVorderseiten.MouseLeave, rbDuplexRueckseiten.MouseLeave, rbDuplexAuto.MouseLeave, SortVorderseitenDescCheck.MouseLeave, bnPrint.MouseLeave, tbFont.MouseLeave, bnFont.MouseLeave, bnColor.MouseLeave, bnColorBlack.MouseLeave, PrintDuplexCheck.MouseLeave, PrintFootFontCheck.MouseLeave, PrintFootTimeStampCheck.MouseLeave, PrintSystemInfoCheck.MouseLeave, PrintNameCheck.MouseLeave, PrintAdrIdCheck.MouseLeave
        ' One handler clears the status text for every control that sets it on MouseEnter. A new
        ' tooltip control has to be added both to its own MouseEnter handler and to this Handles
        ' list.
        lbStatus.Text = ""
    End Sub
#End Region

    Private Sub rbRange_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles rbRangeSelect.CheckedChanged
        ' Only rbRangeSelect is handled. Checking rbRangeFull unchecks rbRangeSelect, which raises
        ' this event and disables both tab lists.
        liTabFrom.Enabled = rbRangeSelect.Checked
        liTabTo.Enabled = rbRangeSelect.Checked
    End Sub

#End Region

End Class
