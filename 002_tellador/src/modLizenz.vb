' Lizenz und Testzeitraum: Schluessel in HKLM\strSubRegAddrHKLM, Pruefung ueber EvreDex.EnKoder.
Public Enum LicenseType
    Demo = 0
    ''' <summary>
    ''' This is a second name for the value 0, so it compares equal to Demo, and ToString on that
    ''' value may give either name.
    ''' </summary>
    Galvenor_ProDemo = Demo
    Full = 1
End Enum

Public Class License
    ''' <summary>
    ''' fcCheckLicense overwrites this on every call, including when it checks a pair passed in that
    ''' is not saved.
    ''' </summary>
    Public Shared eLicenseType As LicenseType = LicenseType.Demo
End Class

Public Class LicenseInfo
    Inherits License
End Class

Public Module modLizenz

    Public Const strSubRegAddrHKLM As String = EnKoder.RegPathHKLM
    Public Const strKeyRegUsrDat As String = "UsrDat"
    Public Const strKeyRegUsrLic As String = "UsrLic"
    Public Const strMsgNoLicenseInfos As String = "Keine Lizenzinformationen vorhanden"
    Public Const strInsertOneBlanck As String = " "
    Public Const strRemoveChar As String = ","
    Public Const strRegEx As String = "^[\w.+-]+@[\w-]+(\.[\w-]+)+$"
    Public Const strStartIntErnteseite As String = "http://www.softwarehaus.example"

    Public booRestartErforderlich As Boolean = False

    ''' <summary>
    ''' Integer.MinValue marks "not read yet", so the trial lookup normally runs once per process.
    ''' </summary>
    Private mTrialDaysLeft As Integer = Integer.MinValue

    ' Resttage des Testzeitraums; einmal gelesen, da EnKoder.TrialDaysLeft selbst Meldungen zeigt
    Public ReadOnly Property pTrialDaysLeft() As Integer
        Get
            If mTrialDaysLeft = Integer.MinValue Then
                mTrialDaysLeft = New EnKoder().TrialDaysLeft(strSubRegAddrHKLM & "\" & EnKoder.RegKeyExpd)
            End If
            Return mTrialDaysLeft
        End Get
    End Property

    ' Ohne Angaben das gespeicherte Paar pruefen, sonst das uebergebene (ohne es zu speichern). Keine Meldungen.
    Public Function fcCheckLicense(ByVal usrDat As String, ByVal usrLic As String) As Boolean
        ' The registry is read only when both arguments are empty, and Nothing counts as empty
        ' here; if only usrDat is given, usrLic stays "" and is compared against EnKode(usrDat).
        If usrDat = "" And usrLic = "" Then
            ' Opened read-only; a missing key leaves both values empty, so the check fails and the
            ' licence type becomes Demo.
            Dim key As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(strSubRegAddrHKLM)
            If key IsNot Nothing Then
                usrDat = CStr(key.GetValue(strKeyRegUsrDat, ""))
                usrLic = CStr(key.GetValue(strKeyRegUsrLic, ""))
                key.Close()
            End If
        End If
        ' An empty usrDat is rejected before EnKode is called.
        fcCheckLicense = usrDat <> "" AndAlso usrLic = New EnKoder().EnKode(usrDat)
        License.eLicenseType = If(fcCheckLicense, LicenseType.Full, LicenseType.Demo)
    End Function

    Public Sub fcSetLicenseType()
        ' The result is discarded; the only effect is the update of License.eLicenseType.
        fcCheckLicense("", "")
    End Sub

End Module
