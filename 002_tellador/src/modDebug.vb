Module modDebug

    'Nur wenn ein Entwickler das Programm im Debugger startet
    Public Function IsDebugSession() As Boolean
        Return System.Diagnostics.Debugger.IsAttached
    End Function

End Module
