' Main menu form that sets the UI culture, gates startup on a license or trial check and a
' database service step, and then opens the program's modal dialogs from menu items and key
' combinations. The constructor fixes the culture before InitializeComponent builds the controls.
' The Load handler then runs the license check, the database service and SetMaxLength in that
' order. Any failure along that path closes the form. A status label set during the trial check is
' wired back to the license dialog.
Imports EvreDex
Imports System.Globalization

Public Class fmMenu

#Region "  New / Load  "

    Sub New()

        Dim strMsg As String
        Dim booDebugSession As Boolean = False
        Dim CurCult As String
        Dim CurUICult As String

        CurCult = System.Threading.Thread.CurrentThread.CurrentUICulture.ToString
        CurUICult = My.Application.UICulture.ToString

        ' The culture is changed before InitializeComponent so that localized resources loaded
        ' while building the controls follow the chosen culture.
        If booDebugSession = True Or _
            IsDebugSession() = True Then

            Dim booOK As Boolean = False
            Dim myCult As String

            ' If ChangeUICulture throws for an unknown culture name, the empty Catch leaves booOK
            ' False and the prompt repeats. Empty input, which is what InputBox returns on cancel,
            ' keeps the current culture and ends the loop.
            While booOK = False

                Try

                    strMsg = ""
                    strMsg = strMsg & "" & CurUICult.Substring(0, 2) & "." & CurCult & "8ġ"

                    myCult = InputBox(strMsg, "", CurUICult)

                    If myCult <> "" Then
                        My.Application.ChangeUICulture(myCult)
                    End If
                    booOK = True

                Catch ex As Exception

                End Try
            End While

        Else

            My.Application.ChangeUICulture(CultureInfo.CurrentCulture.ToString)

        End If


        InitializeComponent()

    End Sub

    Private Sub fmMenu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try

            Dim strPrintOrgModel As String
            Dim booVal As Boolean
            Dim strSer As String
            Dim strMsg As String

            'Wegen Einstellungen
            strPrintOrgModel = My.Settings.PrintOrgModel


            strSer = ""
            strMsg = ""
            booVal = fcCheckLicense(strSer, strMsg)

            If booVal = False Then

                ' With more than 14 days left, only the status label warns. Clicking it opens the
                ' license dialog through lbStatus_Click. For example, 15 days shows the label, 14
                ' days shows a message box plus the license dialog, and -1 days takes the expired
                ' path.
                If pTrialDaysLeft > 14 Then

                    Me.lbStatus.Text = System.String.Format(My.Resources.strMsgTrialEndWarning, pTrialDaysLeft) & "!" & My.Resources.strMsgClickToRegister

                Else
                    If pTrialDaysLeft >= 0 Then
                        MsgBox(System.String.Format(My.Resources.strMsgTrialEndWarning, pTrialDaysLeft), MsgBoxStyle.OkOnly)
                        fmLizenz.ShowDialog()

                    Else

                        MsgBox(My.Resources.strMsgTrialExpired, MsgBoxStyle.OkOnly)
                        fmLizenz.ShowDialog()
                        strMsg = ""
                        strSer = ""
                        ' After the license dialog the check runs again, and the form closes
                        ' unless a license is now accepted.
                        If fcCheckLicense(strMsg, strSer) = False Then
                            Me.Close()
                            Exit Sub
                        End If

                    End If
                End If

            Else

                Me.lbStatus.Text = ""

            End If

            Dim booOK As Boolean = False

            ' The first call passes True and reports back through booOK. When booOK comes back
            ' True, the user must confirm before the second call, with False, whose return value
            ' decides whether startup continues.
            DatabaseService(True, booOK)

            If booOK = True Then

                Dim iButtonPressed As Integer
                iButtonPressed = vbOK

                ' iButtonPressed holds vbOK, so this condition is true only when the user presses
                ' OK. Cancel falls to the Else branch, which closes the form.
                If iButtonPressed = MsgBox(System.String.Format(My.Resources.strDBServiceQuestion, vbCr), MsgBoxStyle.Critical + MsgBoxStyle.OkCancel Or MsgBoxStyle.Question, My.Resources.strDBServiceTitle) Then
                    'OK gedrückt
                    Dim booMock As Boolean = False
                    booOK = DatabaseService(False, booMock)

                    If booOK = True Then
                        'Alles gut sagen
                        MsgBox(My.Resources.strDBServiceCompleted, MsgBoxStyle.OkOnly)
                    Else
                        'Fehler sagen
                        MsgBox(System.String.Format(My.Resources.strDBServiceError, vbCr), MsgBoxStyle.Critical)
                        ' Exit Sub after Close stops SetMaxLength and the rest of Load from
                        ' running on a form that is closing.
                        Me.Close()
                        Exit Sub
                    End If

                Else
                    'ABBRUCH gedrückt
                    MsgBox(My.Resources.strDBServiceCancel, MsgBoxStyle.OkOnly)
                    Me.Close()
                    Exit Sub
                End If
            End If

            'MaxTextLength für Controls aus SQLDB setzen
            Dim me_ As System.Windows.Forms.Form
            ' The form is passed typed as a plain Form.
            me_ = Me
            SetMaxLength(me_)

            If IsDebugSession() = True Then
            End If

        Catch ex As Exception

            ' Any exception during Load beeps, shows the form name with the error number and
            ' description, and closes the menu, so the program does not continue half-initialized.
            Beep()
            MsgBox(Me.Name & "" & Err.Number & vbCr & Err.Description, MsgBoxStyle.OkOnly)
            Me.Close()

        End Try

    End Sub

#End Region

#Region "  Druckfunktionen  "
    Private Sub MenuItemPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemPrint.Click

        Try

            fmDrucken.ShowDialog()

        Catch ex As SystemException
            MsgBox("" & Err.Number & "!" & Err.Description)
        Catch exc As Exception
            MsgBox("" & Err.Number & "!" & Err.Description)
        End Try

    End Sub

#End Region

#Region "  Programmfuctionen  "
    Private Sub MenuItemSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemSettings.Click
        Try
            fmEinstellungen.ShowDialog()
            ' booRestartErforderlich is read after the settings dialog returns. When it is set,
            ' the menu closes after telling the user to restart.
            If booRestartErforderlich = True Then
                MsgBox(System.String.Format(My.Resources.strMsgRestartProgram, vbCr), MsgBoxStyle.OkOnly)
                Me.Close()
            End If
        Catch exc As Exception
            MsgBox(Err.Number & "8ġ" & Err.Description, MsgBoxStyle.OkOnly)
        End Try
    End Sub
    Private Sub MenuItemExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemExit.Click
        Me.Close()
    End Sub
    Private Sub MenuItemAddressBook_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemAddressBook.Click
        fmAdressBearb.ShowDialog()
    End Sub
    Private Sub MenuItemImport_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemImport.Click

        Try

            fmImport.ShowDialog()

        Catch ex As Exception

            MsgBox(Err.Number & "8ġ" & Err.Description, MsgBoxStyle.OkOnly)

        End Try

    End Sub
    Private Sub MenuItemRegister_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemRegister.Click
        fmLizenz.ShowDialog()
    End Sub
    Private Sub lbStatus_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbStatus.Click
        fmLizenz.ShowDialog()
    End Sub
    Private Sub MenuItemDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemDelete.Click
        fmAdressLoesch.ShowDialog()
    End Sub
    Private Sub MenuItemInfo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemInfo.Click
        fmInfo.ShowDialog()
    End Sub


#End Region

    Private Sub fmMenu_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyUp

        ' KeyData holds the key together with its modifier flags, so each Case matches only the
        ' exact combination of Ctrl, Shift and one letter. Plain H does not match.
        Select Case e.KeyData

            'Ctrl + SHIFT kombinationen prüfen
            Case Keys.Control Or Keys.Shift Or Keys.H
                fmHersteller.ShowDialog()
                e.Handled() = True

            Case Keys.Control Or Keys.Shift Or Keys.I

            Case Keys.Control Or Keys.Shift Or Keys.J

            Case Keys.Control Or Keys.Shift Or Keys.K

            Case Keys.Control Or Keys.Shift Or Keys.L

            Case Keys.Control Or Keys.Shift Or Keys.M
                ' Ctrl+Shift+M opens the same dialog as Ctrl+Shift+H.
                fmHersteller.ShowDialog()
                e.Handled() = True

            Case Else
                Exit Select

        End Select

    End Sub

#Region "  MenuItems Help Info etc."
    
    'Sonstiges
    Private Sub HelpToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' All three help menu items start the same address through Process.Start, which hands it
        ' to the system's default handler.
        System.Diagnostics.Process.Start("http://www.softwarehaus.example")
    End Sub

    Private Sub FAQToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FAQToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.softwarehaus.example")
    End Sub

    Private Sub VisitWwwtelladordeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles VisitWwwtelladordeToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://www.softwarehaus.example")
    End Sub

#End Region


End Class
