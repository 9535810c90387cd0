' Keeps the program's two Access databases usable: it creates a database whose file is missing,
' compacts a database over its connection, and refills the register-letter table of adraxUsr from
' garriMex. Each database is described by its folder, file name, connection string and script
' name, all taken from the settings. A missing file is first created empty, and then its script
' runs over that connection. ReCreateTbRegisterBuchstabe reads from and writes to both databases,
' so it expects both files to exist, as DatabaseService ensures. Failures inside the Try blocks
' become a False result.
Imports System.Data.OleDb

' Datenbankdienste: fehlende Datenbanken anlegen, adraxUsr verdichten, Registerbuchstaben aus garriMex kopieren
Module DatenbankActions

    ' checkOnly: needed = True, wenn eine Datenbank fehlt. Sonst werden fehlende Datenbanken aus ihrem
    ' SQL-Skript neben dem Programm angelegt; False, wenn das misslingt.
    Function DatabaseService(ByVal checkOnly As Boolean, ByRef needed As Boolean) As Boolean
        ' Reset first, so needed reports only the files found missing in this call.
        needed = False
        ' Each entry holds the folder, the file name, the connection string and the script name;
        ' garrimex.mdb is the same fixed name that SetConnectionStrings puts into the garriMex
        ' connection string.
        For Each db As String() In {New String() {My.Settings.adraxUsrDBDir, My.Settings.adraxUsrDBName, My.Settings.adraxUsrConnectionString, "adraxUsr.sql"},
                                    New String() {My.Settings.garriMexDbDir, "garrimex.mdb", My.Settings.garriMexConnectionString, "garriMex.sql"}}
            Dim strFile As String = IO.Path.Combine(db(0), db(1))
            If IO.File.Exists(strFile) Then Continue For
            needed = True
            ' In check mode the loop goes on so that needed is set, but nothing is created and the
            ' result stays True; for example, a missing adraxUsr file gives needed = True and a
            ' return value of True.
            If checkOnly Then Continue For
            Try
                IO.Directory.CreateDirectory(db(0))
                ' The empty file's stream is closed at once, so it holds no lock while the
                ' connection opens the file.
                IO.File.Create(strFile).Close()
                Using cn As New OleDbConnection(db(2))
                    cn.Open()
                    ' The whole script runs as a single command text, and the script is taken from
                    ' the program's base folder, not from the working directory.
                    Dim cmd As New OleDbCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, db(3))), cn)
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As Exception
                ' The half-built file is removed so the next call sees it as missing again; the
                ' loop ends here, so a later database in the list is not tried.
                If IO.File.Exists(strFile) Then IO.File.Delete(strFile)
                Return False
            End Try
        Next
        Return True
    End Function

    ' Verdichten (VACUUM) der Datenbank der Verbindung; SQLite verdichtet an Ort und Stelle und braucht die Pfade nicht
    Function fctCompactDatabase(ByVal strConnection As String, ByVal mdbpath As String, ByVal TempPath As String) As Boolean
        Try
            Using cn As New OleDbConnection(strConnection)
                cn.Open()
                Dim cmd As New OleDbCommand("VACUUM", cn)
                cmd.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ' adraxUsr.tbRegisterBuchstabe neu aus garriMex.tbRegisterBuchstabe, damit die Adressabfrage die Registerbuchstaben hat
    Public Function ReCreateTbRegisterBuchstabe() As Boolean
        Try
            Using cnG As New OleDbConnection(My.Settings.garriMexConnectionString), cnA As New OleDbConnection(My.Settings.adraxUsrConnectionString)
                cnG.Open()
                cnA.Open()
                ' The delete and all inserts share this transaction, so an exception before Commit
                ' leaves it uncommitted and disposing the connection discards it.
                Dim trns As OleDbTransaction = cnA.BeginTransaction
                Dim cmA As New OleDbCommand("DELETE FROM tbRegisterBuchstabe", cnA)
                cmA.Transaction = trns
                cmA.ExecuteNonQuery()
                cmA.CommandText = "INSERT INTO tbRegisterBuchstabe (RegisterNr, RegisterBuchstabe) VALUES (?, ?)"
                ' OleDb binds the ? placeholders by position, so these two must stay in this
                ' order; the one command is reused and only the values change for each row.
                Dim pNr As OleDbParameter = cmA.Parameters.AddWithValue("RegisterNr", 0)
                Dim pBuchstabe As OleDbParameter = cmA.Parameters.AddWithValue("RegisterBuchstabe", "")
                Dim dr As OleDbDataReader = New OleDbCommand("SELECT RegisterNr, RegisterBuchstabe FROM tbRegisterBuchstabe", cnG).ExecuteReader
                While dr.Read
                    pNr.Value = dr("RegisterNr")
                    pBuchstabe.Value = dr("RegisterBuchstabe")
                    cmA.ExecuteNonQuery()
                End While
                dr.Close()
                trns.Commit()
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

End Module
