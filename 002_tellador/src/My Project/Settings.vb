Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Die Verbindungszeichenfolgen werden bei jedem Start aus Ordner und Dateiname gebildet,
        ' damit ein verschobener oder umbenannter Datenbestand nach dem Neustart gefunden wird.
        Private Sub MySettings_SettingsLoaded(ByVal sender As Object, ByVal e As System.Configuration.SettingsLoadedEventArgs) Handles Me.SettingsLoaded
            SetConnectionStrings()
        End Sub

        ' Mono schreibt eine Einstellung, die in der Sitzung nie gesetzt wurde, leer in die Datei:
        ' vor dem Speichern bekommt darum jede ihren aktuellen Wert.
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As System.Configuration.SettingsProperty In Me.Properties
                Me(p.Name) = Me(p.Name)
            Next
        End Sub

        Friend Sub SetConnectionStrings()
            Dim strDataDir As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "tellador")
            If Me.adraxUsrDBDir.Length = 0 Then Me.adraxUsrDBDir = strDataDir
            If Me.garriMexDbDir.Length = 0 Then Me.garriMexDbDir = strDataDir
            Me("adraxUsrConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Path.Combine(Me.adraxUsrDBDir, Me.adraxUsrDBName)
            Me("garriMexConnectionString") = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & System.IO.Path.Combine(Me.garriMexDbDir, "garrimex.mdb")
        End Sub

    End Class
End Namespace
