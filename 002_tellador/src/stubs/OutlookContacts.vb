' Stand-in for Outlook (the host program behind Jet's Outlook driver): a plain contact store.
' Store folder: the environment variable TELLADOR_OUTLOOK_STORE, else <ApplicationData>/tellador/Outlook
' (~/.config/tellador/Outlook under Mono). Layout: <store>/<profile>/<user>/<folder>/<contact>.txt;
' each contact file (UTF-8) holds lines "Field=Value" with Outlook's German field names, e.g.
' Nachname=Muster, Vorname=Max, Firma=ACME, E-Mail-Adresse=max@example.com.
' An unknown profile, user or folder raises OleDbException with ErrorCode E_FAIL (-2147467259).
Imports System.Data.OleDb
Imports System.IO

Friend Module OutlookContacts
    Function Store() As String
        Dim s As String = Environment.GetEnvironmentVariable("TELLADOR_OUTLOOK_STORE")
        If String.IsNullOrEmpty(s) Then s = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "tellador", "Outlook")
        Return s
    End Function

    Private Function Existing(ByVal sDir As String, ByVal sWhat As String) As String
        If sWhat.Length = 0 OrElse Not Directory.Exists(sDir) Then Throw New OleDbException("Outlook: '" & sWhat & "' not found.", Nothing)
        Return sDir
    End Function

    Private Function UserDir(ByVal sProfile As String, ByVal sUser As String) As String
        Existing(Path.Combine(Store, sProfile), sProfile)
        Return Existing(Path.Combine(Store, sProfile, sUser), sUser)
    End Function

    Function Folders(ByVal sProfile As String, ByVal sUser As String) As String()
        Return Directory.GetDirectories(UserDir(sProfile, sUser)).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d).ToArray
    End Function

    Function Contacts(ByVal sProfile As String, ByVal sUser As String, ByVal sFolder As String) As DataTable
        Dim dt As New DataTable(sFolder)
        For Each sFile As String In Directory.GetFiles(Existing(Path.Combine(UserDir(sProfile, sUser), sFolder), sFolder), "*.txt").OrderBy(Function(f) f)
            Dim values = File.ReadAllLines(sFile).Where(Function(l) l.IndexOf("="c) > 0 AndAlso l.Substring(l.IndexOf("="c) + 1).Trim.Length > 0)
            For Each sField As String In values.Select(Function(l) l.Substring(0, l.IndexOf("="c)).Trim)
                If Not dt.Columns.Contains(sField) Then dt.Columns.Add(sField, GetType(String))
            Next
            Dim row As DataRow = dt.NewRow
            For Each sLine As String In values
                row(sLine.Substring(0, sLine.IndexOf("="c)).Trim) = sLine.Substring(sLine.IndexOf("="c) + 1).Trim
            Next
            dt.Rows.Add(row)
        Next
        Return dt
    End Function
End Module
