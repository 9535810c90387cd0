<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Gemeinsame Hilfen der Tests: eigene Datenbanken in einem Temp-Ordner, Antworten auf modale Dialoge.
Public Module TestUtil

    ' Eigener Registry-Speicher: Mono liest MONO_REGISTRY_PATH beim ersten Registry-Zugriff im Prozess
    Public Sub OwnRegistry()
        If Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH") Is Nothing Then
            Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", IO.Path.Combine(IO.Path.GetTempPath(), "tellador-reg-" & Guid.NewGuid.ToString("N")))
        End If
        Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software")
        Assert.True(IO.Directory.Exists(IO.Path.Combine(Environment.GetEnvironmentVariable("MONO_REGISTRY_PATH"), "LocalMachine")), "Registry nicht im eigenen Speicher")
    End Sub

    ' Beide Datenbankordner auf einen neuen Temp-Ordner, Datenbanken dort durch den DatabaseService des Programms.
    Public Function UseTempData() As String
        OwnRegistry()
        Dim strDir As String = IO.Path.Combine(IO.Path.GetTempPath(), "tellador-test-" & Guid.NewGuid.ToString("N"))
        IO.Directory.CreateDirectory(strDir)
        With Global.tellador.My.MySettings.Default
            .adraxUsrDBDir = strDir
            .garriMexDbDir = strDir
            .SetConnectionStrings()
        End With
        Dim booNeeded As Boolean
        Assert.True(Global.tellador.DatabaseService(False, booNeeded))
        Return strDir
    End Function

    ' Fuehrt action aus; jeder modale Dialog, der dabei aufgeht, wird mit answer geschlossen. Liefert die Texte der Dialoge.
    Public Function AnswerDialogs(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If f.Modal AndAlso Not known.Contains(f) Then
                                           known.Add(f)
                                           texts.Add(DialogText(f))
                                           f.DialogResult = answer
                                       End If
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
        Return texts
    End Function

    ' Wie AnswerDialogs, doch jeder neue modale Dialog bekommt der Reihe nach seinen eigenen Schritt (Datei- und Ordnerdialoge)
    Public Sub Dialogs(ByVal action As Action, ParamArray steps() As Action(Of Form))
        Dim known As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)), i As Integer
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
                                       If f.Modal AndAlso known.Add(f) Then steps(i)(f) : i += 1
                                   Next
                               End Sub
            t.Start()
            action()
        End Using
    End Sub

    ' Schritt fuer Monos Dateidialog: Pfad ins Dateinamenfeld tippen, dann sein OK-Knopf
    Public Function TypeFileName(ByVal file As String) As Action(Of Form)
        Return Sub(d)
                   d.Controls.OfType(Of ComboBox).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   d.AcceptButton.PerformClick()
               End Sub
    End Function

    ' Oeffnet sich waehrend action ein Dialog T (modal), bedient fill ihn (und schliesst ihn)
    Public Sub WithDialog(Of T As Form)(ByVal fill As Action(Of T), ByVal action As Action)
        Using tm As New Timer With {.Interval = 50}
            AddHandler tm.Tick, Sub()
                                    Dim d = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible AndAlso x.Modal)
                                    If d IsNot Nothing Then tm.Stop() : fill(d)
                                End Sub
            tm.Start() : action()
        End Using
    End Sub

    ' Text einer MessageBox (Monos MessageBoxForm haelt ihn in msgbox_text), sonst der Fenstertitel
    Public Function DialogText(ByVal f As Form) As String
        Dim fi = f.GetType.GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If fi IsNot Nothing Then Return CStr(fi.GetValue(f))
        Return f.Name
    End Function

End Module
