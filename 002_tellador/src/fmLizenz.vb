' Shows and registers the program's license. On load, fcCheckLicense decides whether the form
' shows the user data and key stored under the HKLM registry key as read-only, or leaves both
' boxes editable with the Register button enabled. Register normalizes the key into pUsrLic and
' requires at least five characters of user data. It then checks the pair with fcCheckLicense and
' writes both to the registry only when that check passes. Every close runs fcSetLicenseType.
Imports EvreDex
Imports System.Diagnostics
Imports System.Text.RegularExpressions

Public Class fmLizenz
#Region "Properties"
    ''' <summary>
    ''' Raw, normalized license key. It is read from the registry on load or rebuilt from tbUsrLic
    ''' in tbUsrLic_Validated, and it is the value checked and stored on register.
    ''' </summary>
    Dim pUsrLic As String
#End Region
#Region "Load"
    Private Sub fmAbout_Load(ByVal sender As System.Object, _
                             ByVal e As System.EventArgs) _
                             Handles MyBase.Load
        lbStatus.Text = ""
        Dim d As New EnKoder
        Dim strLicType As String = "", _
        structVersion As String = ""
        If fcCheckLicense(strLicType, structVersion) Then
            ' GetValue returns strMsgNoLicenseInfos when the value is absent.
            tbUsrDat.Text = CStr(My.Computer.Registry.LocalMachine.OpenSubKey(strSubRegAddrHKLM).GetValue(strKeyRegUsrDat, strMsgNoLicenseInfos))
            Me.pUsrLic = CStr(My.Computer.Registry.LocalMachine.OpenSubKey(strSubRegAddrHKLM) _
                   .GetValue(strKeyRegUsrLic, strMsgNoLicenseInfos))
            ' The box shows DisplayKey's form of the key, while pUsrLic keeps the stored form.
            tbUsrLic.Text = d.DisplayKey(Me.pUsrLic)
            bnRegister.Enabled = False
            tbUsrDat.ReadOnly = True
            tbUsrLic.ReadOnly = True
        Else
            Me.bnRegister.Enabled = True
            tbUsrDat.ReadOnly = False
            tbUsrLic.ReadOnly = False
        End If
    End Sub
#End Region
#Region "Activated"
    Private Sub fmAbout_Activated(ByVal sender As Object, _
                                  ByVal e As System.EventArgs) _
                                  Handles Me.Activated
        Dim strLicType As String = "", _
        structVersion As String = ""
        ' When licensed, focus stays where it is; otherwise it goes to the user data box.
        If fcCheckLicense(strLicType, structVersion) Then Return
        tbUsrDat.Focus()
    End Sub
#End Region
#Region "Close"
    Private Sub fmAbout_FormClosing(ByVal sender As Object, _
                                    ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                    Handles Me.FormClosing
        e.Cancel = False
        ' Runs on every close, whether registration succeeded or the user cancelled.
        fcSetLicenseType()
    End Sub
#End Region
#Region "Register"
    Private Sub bnRegister_Click(ByVal sender As Object, _
                                 ByVal e As System.EventArgs) _
                                 Handles bnRegister.Click
        Dim l As New Stopwatch, _
        controlLengthEMailMsg As Integer = 5
        ' Called directly so pUsrLic is rebuilt from the box's current text before the check.
        tbUsrLic_Validated(sender, e)

        ' For example, "a@b" has length 3 and is rejected before any license check.
        If tbUsrDat.Text.Length < controlLengthEMailMsg Then
            Beep()

            lbStatus.Text = My.Resources.StrMsgEMailLessThan5
            Return
        Else
            lbStatus.Text = ""
        End If
        If fcCheckLicense(tbUsrDat.Text, Me.pUsrLic) Then
            ' CreateSubKey opens the key or creates it, so the first registration also works.
            My.Computer.Registry.LocalMachine.CreateSubKey(strSubRegAddrHKLM) _
                .SetValue(strKeyRegUsrDat, tbUsrDat.Text, Microsoft.Win32.RegistryValueKind.String)
            My.Computer.Registry.LocalMachine.CreateSubKey(strSubRegAddrHKLM) _
                .SetValue(strKeyRegUsrLic, Me.pUsrLic, Microsoft.Win32.RegistryValueKind.String)
            MsgBox(My.Resources.strMsgLicenseOK)
            fmMenu.lbStatus.Text = ""
            Me.Close()
        Else
            Beep()
            lbStatus.Text = My.Resources.StrMsgLicenseFail
            l.Start()
            Me.Focus()
            bnRegister.Enabled = False
            ' The loop spins on the UI thread, so the form ignores input for about 2000 ms before
            ' Register is enabled again.
            Do While l.ElapsedMilliseconds < 2000
            Loop
            l.Stop()
            l = Nothing
            Me.bnRegister.Enabled = True
            tbUsrDat.Focus()
        End If
    End Sub
#End Region
#Region "Close"
    Private Sub bnCancel_Click(ByVal sender As System.Object, _
                               ByVal e As System.EventArgs) _
                               Handles bnCancel.Click
        Me.Close()
    End Sub
#End Region
#Region "TextBoxLicenseValidate"
    Private Sub tbUsrLic_Validated(ByVal sender As System.Object, _
                                   ByVal e As System.EventArgs) _
                                   Handles tbUsrLic.Validated
        ' Upper-cases the text, trims spaces and removes every strInsertOneBlanck and
        ' strRemoveChar, so " abc " becomes "ABC".
        Me.pUsrLic = tbUsrLic.Text.ToUpper.Trim(CChar(" ")).Replace(strInsertOneBlanck, "").Replace(strRemoveChar, "")
    End Sub
#End Region
#Region "Validate EMail"
    Private Sub tbUsrDat_Validating(ByVal sender As Object, _
                                    ByVal e As System.ComponentModel.CancelEventArgs) _
                                    Handles tbUsrDat.Validating
        Dim _
        l As Integer = Me.tbUsrDat.Text.Length, _
        i As Integer = 0, _
        t As String
        ' An empty box skips the regex; the length check in bnRegister_Click then rejects it.
        If l > i Then
            t = Me.tbUsrDat.Text
            ' The trimmed text is written back first, so the regex and later registry write see it
            ' without edge spaces.
            tbUsrDat.Text = t.Trim(CChar(" "))
            Dim myReg As System.Text.RegularExpressions.Regex = New Regex(strRegEx)
            If Not myReg.Match(tbUsrDat.Text).Success Then
                Dim result = MsgBox("Bitte geben Sie eine gültige E-Mail-Adresse ein.")
                ' Undo reverts the last edit, and Cancel keeps focus in the box until the address
                ' matches.
                tbUsrDat.Undo()
                e.Cancel = True
            End If
        End If
    End Sub
#End Region
#Region "LinkClicked"
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, _
                                       ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) _
                                       Handles LinkLabel1.LinkClicked
        Process.Start(strStartIntErnteseite)
    End Sub
#End Region
End Class
