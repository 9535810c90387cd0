' The settings form is tested as it moves, renames, switches and compacts the user database
' through its buttons. Folder and file dialogs are served step by step with Dialogs, and message
' boxes with AnswerDialogs. The constructor gives each test its own temp folder holding
' adraxusr.mdb and shows the form. Dispose closes it and resets the shared name and restart flag,
' because S is the process-wide settings instance.
Imports tellador

Public Class SettingsTests
    Implements IDisposable

    ''' <summary>
    ''' fm is built by its field initializer before the constructor body, so before UseTempData has
    ''' run; it is only shown afterwards.
    ''' </summary>
    Private ReadOnly dir As String, fm As New fmEinstellungen
    Private Const db As String = "adraxusr.mdb"
    Private Shared ReadOnly Property S As Global.tellador.My.MySettings = Global.tellador.My.MySettings.Default

    Sub New()
        ' The name is set before UseTempData, so the database prepared there can be found as
        ' dir\adraxusr.mdb.
        S.adraxUsrDBName = db
        dir = UseTempData()
        fm.Show()
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        fm.Close()
        S.adraxUsrDBName = db
        ' A shared flag set by the form; clearing it lets the next test's assertion start from
        ' False.
        booRestartErforderlich = False
    End Sub

    ''' <summary>
    ''' An empty withDb gives an empty folder; otherwise the current database is copied in under
    ''' that name.
    ''' </summary>
    Private Function NewFolder(ByVal withDb As String) As String
        NewFolder = IO.Directory.CreateDirectory(IO.Path.Combine(dir, Guid.NewGuid.ToString("N"))).FullName
        If withDb <> "" Then IO.File.Copy(IO.Path.Combine(dir, db), IO.Path.Combine(NewFolder, withDb))
    End Function

    ''' <summary>
    ''' The folder pick always runs first, and any answers serve the following modal dialogs in the
    ''' order they open.
    ''' </summary>
    Private Sub PickFolder(ByVal target As String, ParamArray answers() As Action(Of Form))
        Dim pick As Action(Of Form) = Sub(d)
                                          fm.FolderBrowserDialog1.SelectedPath = target
                                          d.DialogResult = DialogResult.OK
                                      End Sub
        Dialogs(Sub() fm.bnChangeFolder.PerformClick(), {pick}.Concat(answers).ToArray)
    End Sub

    Private Sub Rename(ByVal name As String)
        fm.bnChangeName.PerformClick()
        fm.txDbIndividual.Text = name
        ' The rename is checked only after validation, which ValidateChildren forces without
        ' leaving the field.
        fm.ValidateChildren()
    End Sub

    <Fact>
    Public Sub MovesTheDatabaseToAnotherFolder()
        Dim target = NewFolder("")
        PickFolder(target)
        ' The file must be moved, present in the target and gone from the old folder.
        Assert.True(IO.File.Exists(IO.Path.Combine(target, db)) And Not IO.File.Exists(IO.Path.Combine(dir, db)))
        Assert.Equal(target, S.adraxUsrDBDir)
        Assert.EndsWith(IO.Path.Combine(target, db), S.adraxUsrConnectionString)
        Assert.True(booRestartErforderlich)
    End Sub

    <Fact>
    Public Sub UsesAnExistingDatabaseInTheTargetFolderAfterTheQuestion()
        Dim target = NewFolder(db)
        ' The target already holds a database, so the question that follows is answered OK; the
        ' original is not moved.
        PickFolder(target, Sub(d) d.DialogResult = DialogResult.OK)
        Assert.True(IO.File.Exists(IO.Path.Combine(dir, db)))
        Assert.Equal(target, S.adraxUsrDBDir)
    End Sub

    <Fact>
    Public Sub OpensAnotherDatabaseFile()
        Dim other = IO.Path.Combine(NewFolder("andere.mdb"), "andere.mdb")
        Dialogs(Sub() fm.bnBrowse.PerformClick(), TypeFileName(other))
        Assert.Equal(other, IO.Path.Combine(S.adraxUsrDBDir, S.adraxUsrDBName))
        Assert.True(booRestartErforderlich)
    End Sub

    <Fact>
    Public Sub RenamesTheDatabase()
        ' A name without an extension is stored as privat.mdb.
        Rename("privat")
        Assert.True(IO.File.Exists(IO.Path.Combine(dir, "privat.mdb")) And Not IO.File.Exists(IO.Path.Combine(dir, db)))
        Assert.Equal("privat.mdb", S.adraxUsrDBName)
        Assert.True(booRestartErforderlich)
    End Sub

    <Fact>
    Public Sub SwitchesToAnExistingNameAfterTheQuestion()
        IO.File.Copy(IO.Path.Combine(dir, db), IO.Path.Combine(dir, "privat.mdb"))
        ' Exactly one question appears because privat.mdb already exists, and the original file
        ' stays.
        Assert.Single(AnswerDialogs(DialogResult.OK, Sub() Rename("privat")))
        Assert.True(IO.File.Exists(IO.Path.Combine(dir, db)))
        Assert.Equal("privat.mdb", S.adraxUsrDBName)
    End Sub

    <Fact>
    Public Sub RefusesANameWithASlash()
        Dim texts = AnswerDialogs(DialogResult.OK, Sub() Rename("a/b"))
        ' The refusal is a single message built with a tab, and the name stays unchanged.
        Assert.Equal(String.Format(Global.a.b.c.Resources.strMsgIndiv, vbTab), texts.Single)
        Assert.Equal(db, S.adraxUsrDBName)
    End Sub

    <Fact>
    Public Sub CompactsTheDatabaseAndSaysSo()
        Dim texts = AnswerDialogs(DialogResult.OK, Sub() fm.bnCompactDB.PerformClick())
        ' The expected path joins folder and file with a literal backslash.
        Assert.Equal(String.Format(Global.a.b.c.Resources.strMsgDBCompactSuccess, S.adraxUsrDBDir & "\" & db), texts.Single)
    End Sub

    <Fact>
    Public Sub SavedSettingsReadBackWithTheirDefaultsAndAChange()
        ' Separate instances stand for two program runs; Reset in Finally returns the stored
        ' values to their defaults for later tests.
        Dim saved As New Global.tellador.My.MySettings      ' a session that changed one setting
        saved.PrintNameCheck = "True"
        saved.Save()                                        ' as at the program's end
        Dim read As New Global.tellador.My.MySettings       ' the next start reads the file
        Try
            ' The unchanged settings come back with their defaults and the changed one as True.
            Assert.Equal({"adraxusr.mdb", "-1", "True"}, {read.adraxUsrDBName, read.DuplexModus, read.PrintNameCheck})
            Assert.Equal(Drawing.Color.Black, read.Color)
            Assert.Equal(New Drawing.Font("Arial", 8), read.Font)
        Finally
            saved.Reset()
        End Try
    End Sub

End Class
