' Tests the generated table adapters and the database helpers directly on temporary databases: a
' full insert, fill, update and delete cycle, rejection of an empty search term, reading the
' reference database, creating a missing database, compaction and rebuilding of the register
' letters. OLE DB types are looked up by name in the program's assembly and used through the
' DbConnection base class. OpenAdraxUsr opens a plain connection with the program's address
' connection string for SQL that the adapters do not offer.
Imports System.Data.Common
Imports tellador
Imports tellador.adraxusrDataSetTableAdapters
Imports tellador.garrimexDataSetTableAdapters

Public Class DataLayerTests

    ' Die OleDb-Typen des Programms (im Testprojekt mehrdeutig mit System.Data.dll)
    Private Shared Function OleDbType(ByVal name As String) As Type
        ' Assembly.GetType returns Nothing for an unknown name, so a misspelt type name surfaces
        ' as a failure in the caller.
        Return GetType(fmMenu).Assembly.GetType("System.Data.OleDb." & name)
    End Function

    Private Shared Function OpenAdraxUsr() As DbConnection
        Dim cn = CType(Activator.CreateInstance(OleDbType("OleDbConnection"), Global.tellador.My.MySettings.Default.adraxUsrConnectionString), DbConnection)
        cn.Open()
        Return cn
    End Function

    <Fact>
    Public Sub AddressAdapterInsertsFillsUpdatesAndDeletes()
        UseTempData()
        Dim ta As New tbSuccAdrTableAdapter
        Dim ds As New adraxusrDataSet
        ds.tbSuccAdr.AddtbSuccAdrRow(ds.tbSuccAdr.NewtbSuccAdrRow)
        With ds.tbSuccAdr(0)
            .Suchbegriff = "Meier, Anna"
            .Privat = True
            .AnlageDat = Now
        End With
        ' Update inserts the new row; Fill then clears and reloads the table and returns the
        ' number of rows read, here 1.
        ta.Update(ds.tbSuccAdr)
        Assert.Equal(1, ta.Fill(ds.tbSuccAdr))
        Dim row = ds.tbSuccAdr(0)
        Assert.Equal("Meier, Anna", row.Suchbegriff)
        Assert.True(row.Privat)
        ' zweimal ändern ohne neu zu lesen: die Originalwerte (auch Datum mit Bruchteilen) müssen passen
        For Each strVorname In {"Anna", "Anne"}
            row.Vorname = strVorname
            row.AenderDat = Now
            ' Each update must affect exactly one row; the second pass depends on the values
            ' accepted after the first update matching what was stored.
            Assert.Equal(1, ta.Update(row))
        Next
        Assert.Equal("Anne", ta.GetData()(0).Vorname)
        row.Delete()
        ' Update on the whole data set writes the pending deletion and returns 1 affected row,
        ' after which Fill finds none.
        Assert.Equal(1, ta.Update(ds))
        Assert.Equal(0, ta.Fill(ds.tbSuccAdr))
    End Sub

    <Fact>
    Public Sub AddressWithEmptySuchbegriffIsRefusedAsOleDbException()
        UseTempData()
        Dim ds As New adraxusrDataSet
        ds.tbSuccAdr.AddtbSuccAdrRow(ds.tbSuccAdr.NewtbSuccAdrRow)
        ds.tbSuccAdr(0).Suchbegriff = ""
        ' Record.Exception captures what the Update throws, and IsType checks it is exactly the
        ' OLE DB exception type of the program's assembly.
        Assert.IsType(OleDbType("OleDbException"), Record.Exception(Function() New tbSuccAdrTableAdapter().Update(ds.tbSuccAdr)))
    End Sub

    <Fact>
    Public Sub GarriMexAdaptersFillMakersFormsAndRegisters()
        UseTempData()
        Dim ds As New garrimexDataSet
        ' The reference database is expected to hold one maker named "Standard", one print-form
        ' row with QuerFlag off and one register row numbered 1.
        Assert.Equal(1, New tbHerstellerTableAdapter().Fill(ds.tbHersteller))
        Assert.Equal("Standard", ds.tbHersteller(0).HerstellerName)
        Assert.Equal(1, New viHerstellerDruckformTableAdapter().Fill(ds.viHerstellerDruckform))
        Assert.False(ds.viHerstellerDruckform(0).QuerFlag)
        Assert.Equal(1, New viHerstellerRegisternameTableAdapter().Fill(ds.viHerstellerRegistername))
        Assert.Equal(CByte(1), ds.viHerstellerRegistername(0).RegisterNr)
    End Sub

    <Fact>
    Public Sub DatabaseServiceReportsAndCreatesAMissingDatabase()
        Dim strFile As String = IO.Path.Combine(UseTempData(), Global.tellador.My.MySettings.Default.adraxUsrDBName)
        ' Deleting the address database file makes the next service call find it missing.
        IO.File.Delete(strFile)
        Dim booNeeded As Boolean
        ' With True the call only reports: it succeeds and sets the flag, but the file is still
        ' absent afterwards.
        Assert.True(DatabaseService(True, booNeeded))
        Assert.True(booNeeded)
        Assert.False(IO.File.Exists(strFile))
        ' With False the call creates the database; the address table exists and is empty, and a
        ' second report no longer asks for it.
        Assert.True(DatabaseService(False, booNeeded))
        Assert.Equal(0, New tbSuccAdrTableAdapter().GetData().Count)
        DatabaseService(True, booNeeded)
        Assert.False(booNeeded)
    End Sub

    <Fact>
    Public Sub CompactionShrinksTheAddressDatabase()
        Dim strFile As String = IO.Path.Combine(UseTempData(), Global.tellador.My.MySettings.Default.adraxUsrDBName)
        Using cn = OpenAdraxUsr(), cmd = cn.CreateCommand()
            ' 500 rows each carrying a 120-character text, all deleted again, leave unused space
            ' in the file that compaction can reclaim.
            cmd.CommandText = "INSERT INTO tbSuccAdr (Suchbegriff, Benutzer1) VALUES ('x', '" & New String("x"c, 120) & "')"
            For i = 1 To 500
                cmd.ExecuteNonQuery()
            Next
            cmd.CommandText = "DELETE FROM tbSuccAdr"
            cmd.ExecuteNonQuery()
        End Using
        Dim lngBefore As Long = New IO.FileInfo(strFile).Length
        ' Source and target are the same path; the call must succeed and leave a smaller file.
        Assert.True(fctCompactDatabase(Global.tellador.My.MySettings.Default.adraxUsrConnectionString, strFile, strFile))
        Assert.True(New IO.FileInfo(strFile).Length < lngBefore)
    End Sub

    <Fact>
    Public Sub RegisterLettersAreCopiedFromGarriMex()
        UseTempData()
        ' Called twice so that rebuilding over an existing table is also checked; the result is 26
        ' rows.
        Assert.True(ReCreateTbRegisterBuchstabe())
        Assert.True(ReCreateTbRegisterBuchstabe())
        Using cn = OpenAdraxUsr(), cmd = cn.CreateCommand()
            cmd.CommandText = "SELECT COUNT(*) FROM tbRegisterBuchstabe"
            Assert.Equal(26L, cmd.ExecuteScalar())
        End Using
    End Sub

End Class
