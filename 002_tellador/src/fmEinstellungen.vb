' Lets the user move, rename, switch or compact the user .mdb database, whose folder, file name
' and connection string are kept in My.Settings. Load fills the text boxes from the settings while
' bLoad is set. Folder changes come from the folder dialog or from typing into txDBPath. Either
' path moves the current file, or adopts a file of the same name that already exists at the target
' after no_overwrite confirms it. ValueChanged then stores the new folder and rewrites the
' connection string. Renaming goes through txDbIndividual and changes only adraxUsrDBName; every
' successful change sets booRestartErforderlich.
Imports System.Threading
Imports System.IO
Imports System.Data.OleDb
Imports EvreDex
Imports System.Text.RegularExpressions

Public Class fmEinstellungen
    ''' <summary>
    ''' True only while the Load handler fills the controls, so that ValueChanged ignores any event
    ''' raised during that time.
    ''' </summary>
    Private bLoad As Boolean = False
    ''' <summary>
    ''' Holds the folder as read at load and is not updated afterwards; ValueChanged compares
    ''' against it and uses it as the search text when rewriting the connection string.
    ''' </summary>
    Private oldDataDirectory As String

    Private Sub fmEinstellungen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        display_info()
        bLoad = True
        Me.txDBPath.Text = My.Settings.adraxUsrDBDir
        oldDataDirectory = My.Settings.adraxUsrDBDir
        Me.txDbName.Text = My.Settings.adraxUsrDBName
        TrennePrasierbereich()
        bLoad = False
    End Sub

    Private Sub display_info()
        Me.lbUserInfo.Text = vbCrLf + vbCrLf + "Culture:" + System.Threading.Thread.CurrentThread.CurrentCulture.ToString() + vbCrLf + vbCrLf + "UICulture:" + System.Threading.Thread.CurrentThread.CurrentUICulture.ToString() + vbCrLf + vbCrLf + "PrivateUserDBDir:" + My.Settings.adraxUsrDBDir + "\" + My.Settings.adraxUsrDBName + vbCrLf + vbCrLf + "PrivateSysDBDir:" + My.Settings.garriMexDbDir + vbCrLf
    End Sub

    Private Sub BrowseForFolder(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnChangeFolder.Click
        With (Me.FolderBrowserDialog1)
            ' An empty stored folder yields length 0, so the dialog opens at My Computer;
            ' otherwise it preselects the current database folder.
            Dim strMaxSearchSchnappAuslaenge = My.Settings.adraxUsrDBDir.ToString().Length

            Select Case strMaxSearchSchnappAuslaenge
                Case 0
                    .RootFolder = Environment.SpecialFolder.MyComputer
                Case Else
                    .SelectedPath = My.Settings.adraxUsrDBDir
            End Select
            .Description = String.Format(My.Resources.strMsgDBTargetFolder, My.Settings.adraxUsrDBName)

            Dim fbRet As DialogResult = .ShowDialog()

            Select Case fbRet
                Case Windows.Forms.DialogResult.OK
                    ' The comparison ignores case, so picking the same folder spelled differently
                    ' counts as no change.
                    If (.SelectedPath.ToLower = My.Settings.adraxUsrDBDir.ToLower()) Then
                        Exit Sub
                    Else
                        Dim objFileInfo As New FileInfo(.SelectedPath & "\" & My.Settings.adraxUsrDBName)
                        ' If a file with the current database name already exists in the target,
                        ' it is not overwritten: after confirmation that file is adopted and
                        ' nothing is moved.
                        If objFileInfo.Exists Then
                            Dim foo As Boolean = no_overwrite(.SelectedPath)
                            If foo = True Then
                                booRestartErforderlich = True
                                txDBPath.Text = .SelectedPath
                                ' Validated fires on focus changes, not when Text is set in code,
                                ' so ValueChanged is called directly to store the folder and
                                ' rewrite the connection string.
                                ValueChanged(sender, e)
                            Else
                                Exit Sub
                            End If
                        Else
                            Try
                                System.IO.File.Move( _
                                       My.Settings.adraxUsrDBDir & "\" & My.Settings.adraxUsrDBName, _
                                       .SelectedPath & "\" & My.Settings.adraxUsrDBName)
                                booRestartErforderlich = True
                                txDBPath.Text = .SelectedPath
                                ValueChanged(sender, e)
                            Catch excp As System.IO.IOException
                                ' In VB, Err.Number and Err.Description reflect the exception just
                                ' caught, so the message shows its code and text.
                                MsgBox(Err.Number & vbTab & Err.Description & vbTab & vbCr & String.Format(My.Resources.strMsgCopyError, My.Settings.adraxUsrDBName))
                                Exit Sub
                            Catch excp As Exception
                                MsgBox(Err.Number & vbTab & Err.Description)
                                Exit Sub
                            End Try
                        End If
                    End If
            End Select
        End With
    End Sub

    Private Sub BrowseForDatabaseName(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnBrowse.Click
        Dim strMaxSearchSchnappAuslaenge As Integer
        Dim DbName As String
        Dim filename As String
        Dim DatabaseSearchPath As String

        With Me.OpenFileDialog1
            DatabaseSearchPath = My.Settings.adraxUsrDBDir

            filename = My.Settings.adraxUsrDBDir
            .Multiselect = False
            .Title = String.Format(My.Resources.strMsgDBTargetFolder, My.Settings.adraxUsrDBName)
            .Filter = "Datenbank (*.mdb)|*.mdb"
            .FileName = filename & "\" & My.Settings.adraxUsrDBName

            strMaxSearchSchnappAuslaenge = filename.ToString().Length

            Select Case strMaxSearchSchnappAuslaenge
                Case 0
                    .InitialDirectory = System.Environment.SpecialFolder.MyComputer
                Case Else
                    .InitialDirectory = filename
            End Select

            Dim fbRet As DialogResult = .ShowDialog()
            Select Case fbRet
                Case Windows.Forms.DialogResult.OK
                    ' For "C:\Daten\x.mdb" the last separator is at index 8, so mdbPosition is 9
                    ' and DbName is the 5 characters "x.mdb".
                    Dim mdbPosition As Integer = (1 + .FileName.LastIndexOf(Path.DirectorySeparatorChar))
                    DbName = .FileName.Substring(mdbPosition, (Len(.FileName) - mdbPosition))

                    If Not (DbName.ToLower() Like "*.mdb".ToLower()) Then
                        MsgBox("Ungültiger Dateiname.", MsgBoxStyle.Exclamation)
                        Exit Sub
                    End If
                    filename = .FileName.Substring(0, (.FileName.LastIndexOf(Path.DirectorySeparatorChar)))

                    ' Both folder and name must match the stored values, ignoring case, for the
                    ' selection to count as unchanged.
                    If filename.ToLower = My.Settings.adraxUsrDBDir.ToLower And DbName.ToLower = My.Settings.adraxUsrDBName.ToLower Then
                        Exit Sub
                    End If
                    Dim objFileInfo As New FileInfo(filename & "\" & DbName)

                    ' This branch only switches to an existing database and moves no file. Both
                    ' settings are written before ValueChanged, which still compares against the
                    ' load-time folder and so rewrites the connection string.
                    If objFileInfo.Exists Then
                        My.Settings.adraxUsrDBDir = filename
                        My.Settings.adraxUsrDBName = DbName
                        booRestartErforderlich = True
                        txDBPath.Text = filename
                        ValueChanged(sender, e)
                    Else
                        MsgBox("Die Datenbank wurde nicht gefunden.", MsgBoxStyle.Exclamation)
                    End If
            End Select
        End With
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the typed path. Setting e.Cancel keeps focus in the box, and Undo
    ''' restores the previous text. On success the Validated event then calls ValueChanged.
    ''' </summary>
    Private Sub txDBPath_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txDBPath.Validating
        e.Cancel = False
        Dim neu_Verzeichnis = txDBPath.Text

        Dim alter_Verzeichnis = My.Settings.adraxUsrDBDir

        ' Unlike the folder dialog, this comparison is case-sensitive, so a path differing only in
        ' case takes the move branch.
        Select Case neu_Verzeichnis
            Case alter_Verzeichnis
                Exit Sub
            Case Else
                Dim objDirInfo As New DirectoryInfo(txDBPath.Text)

                If Not objDirInfo.Exists Then
                    MsgBox(String.Format(My.Resources.strMsgFolderNotFound, txDBPath.Text))
                    e.Cancel = True
                    txDBPath.Undo()
                    Exit Sub
                Else
                    ' Same rule as the folder dialog: an existing file of the same name is adopted
                    ' after confirmation, and otherwise the current file is moved there.
                    Dim objFileInfo As New FileInfo(txDBPath.Text & "\" & My.Settings.adraxUsrDBName)
                    If objFileInfo.Exists Then
                        Dim foo As Boolean = no_overwrite(txDBPath.Text)
                        If foo = True Then
                            booRestartErforderlich = True
                        Else
                            e.Cancel = True
                            txDBPath.Undo()
                            Exit Sub
                        End If
                    Else
                        Try
                            System.IO.File.Move( _
                                   My.Settings.adraxUsrDBDir & "\" & My.Settings.adraxUsrDBName, _
                                   txDBPath.Text & "\" & My.Settings.adraxUsrDBName)
                            booRestartErforderlich = True
                        Catch excp As System.IO.IOException
                            MsgBox(Err.Number & vbTab & Err.Description & vbTab & vbCr & String.Format(My.Resources.strMsgCopyError, My.Settings.adraxUsrDBName))
                            e.Cancel = True
                            txDBPath.Undo()
                        Catch excp As Exception
                            MsgBox(Err.Number & vbTab & Err.Description)
                            e.Cancel = True
                            txDBPath.Undo()
                        End Try
                    End If
                End If
        End Select
    End Sub

    Private Sub ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txDBPath.Validated
        If Not bLoad Then
            Select Case txDBPath.Text.ToString = oldDataDirectory.ToString
                Case False
                    My.Settings.adraxUsrDBDir = txDBPath.Text
                    My.Settings("adraxUsrConnectionString") = My.Settings.adraxUsrConnectionString.Replace(oldDataDirectory, txDBPath.Text)
                    My.Settings.adraxUsrDBDir = txDBPath.Text
                    display_info()

            End Select
        End If
    End Sub

    ''' <summary>
    ''' Returns True only when the user presses OK. DefaultButton2 makes Cancel the default, so
    ''' pressing Enter declines.
    ''' </summary>
    Private Function no_overwrite(ByVal destination As String) As Boolean
        Dim foo As MsgBoxResult
        With My.Resources
            foo = MsgBox(String.Format(.strMsgDBExists, destination, My.Settings.adraxUsrDBName, vbCr), MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton2)
        End With
        Select Case foo
            Case MsgBoxResult.Ok
                no_overwrite = True
            Case Else
                no_overwrite = False
                Exit Function
        End Select
    End Function

    Private Sub ClickCompactDB(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCompactDB.Click
        Dim Resulttext As String
        Dim ErrorMesssage As String
        Dim mdbpath = My.Settings.adraxUsrDBDir & "\" & My.Settings.adraxUsrDBName
        Dim TempPath = My.Settings.adraxUsrDBDir & "\~" & My.Settings.adraxUsrDBName

        Dim Result As Boolean = fctCompactDatabase(My.Settings.adraxUsrConnectionString, mdbpath, TempPath)

        ' Only the Boolean from fctCompactDatabase decides which message is shown; both messages
        ' name the database path.
        Select Case Result
            Case Is = False
                ErrorMesssage = My.Resources.strMsgDBCompactError
                Resulttext = String.Format(ErrorMesssage, mdbpath)
                MsgBox(Resulttext)
            Case Else
                MsgBox(String.Format(My.Resources.strMsgDBCompactSuccess, mdbpath))
        End Select
    End Sub

    ''' <summary>
    ''' Makes txDbIndividual editable and focused; TextField_Validating disables it again when focus
    ''' leaves.
    ''' </summary>
    Private Sub ClickChangeName(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnChangeName.Click, txDbIndividual.Click
        txDbIndividual.BackColor = Color.FromKnownColor(KnownColor.Window)
        txDbIndividual.Enabled = True
        txDbIndividual.Focus()
    End Sub

    Private Sub TextField_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txDbIndividual.Validating
        Dim strMasterDBPath = My.Settings.adraxUsrDBDir & "\" & My.Settings.adraxUsrDBName
        Dim objMasterDB As FileInfo = New FileInfo(strMasterDBPath)
        Dim objNewDb As FileInfo

        Try
            Dim regexSpecialCharacters As Regex
            Dim foundSpecialCharacters As Boolean
            Dim optionIgnoreCase As RegexOptions = System.Text.RegularExpressions.RegexOptions.IgnoreCase

            ' Rejects input containing "|", "\" or "/", because such text would not form a single
            ' file name in the folder. IgnoreCase has no effect on these characters.
            regexSpecialCharacters = New System.Text.RegularExpressions.Regex("[|\\/]", optionIgnoreCase)
            foundSpecialCharacters = False

            Select Case txDbIndividual.TextLength
                Case Is > 0
                    If (regexSpecialCharacters.IsMatch(txDbIndividual.Text) = True) Then
                        MessageBox.Show(String.Format(My.Resources.strMsgIndiv, vbTab), My.Resources.strMsgIndivTitle)
                        e.Cancel = True
                        ' Restores the box text from the stored name instead of using Undo.
                        TrennePrasierbereich()
                        Exit Sub
                    End If
                Case Else
                    Exit Sub
            End Select

            objNewDb = New FileInfo(objMasterDB.DirectoryName.ToString & "\" & txDbIndividual.Text & ".mdb")

            Select Case objNewDb.Name
                ' A name equal to the current file name, compared case-sensitively, changes
                ' nothing.
                Case objMasterDB.Name

                Case Else

                    Select Case objNewDb.Exists
                        Case True
                            ' An existing file of that name is adopted after confirmation and is
                            ' not overwritten; Button2 makes Cancel the default.
                            Dim diaResponse As DialogResult = MessageBox.Show( _
                                String.Format(My.Resources.strMsgDBExists2 _
                                , objNewDb.ToString _
                                , vbTab _
                                , vbCr _
                                , vbTab _
                                , vbCr), _
                                    My.Resources.strMsgDBExists2Title, MessageBoxButtons.OKCancel, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

                            Select Case diaResponse
                                Case (Global.System.Windows.Forms.DialogResult.OK)
                                    foundSpecialCharacters = True
                                Case Else
                                    foundSpecialCharacters = False
                            End Select

                        Case False
                            ' This renames the actual database file. An IOException here, for
                            ' example if the file is in use, is handled by the Catch blocks below.
                            objMasterDB.MoveTo(objNewDb.ToString)
                            foundSpecialCharacters = True

                    End Select

                    ' foundSpecialCharacters serves here as the success flag: True after a rename
                    ' or a confirmed adoption.
                    Select Case foundSpecialCharacters
                        Case True
                            booRestartErforderlich = True

                            My.Settings.adraxUsrDBName = objNewDb.Name
                            Me.txDbName.Text = objNewDb.Name
                            My.Settings.adraxUsrDBName = objNewDb.Name
                        Case Else
                            txDbIndividual.Undo()
                            e.Cancel = True
                    End Select
            End Select

        Catch oError As IOException

            MsgBox(vbTab & Err.Number & vbCrLf & Err.Description, MsgBoxStyle.OkOnly, "Fehler")
            e.Cancel = True
            txDbIndividual.Undo()

        Catch oError As Exception

            MsgBox(vbTab & Err.Number & vbCrLf & Err.Description, MsgBoxStyle.OkOnly, "Fehler")
            e.Cancel = True
            txDbIndividual.Undo()

        Finally
            txDbIndividual.Enabled = False
            txDbIndividual.BackColor = Color.FromKnownColor(KnownColor.Control)
        End Try

    End Sub

    Private Sub ForceFocusChange_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txDbIndividual.KeyDown
        Select Case e.KeyCode
            ' Key codes 9 and 13 are Tab and Enter. Either one moves focus forward within
            ' GroupBox1, wrapping around, which raises TextField_Validating.
            Case 9, 13
                GroupBox1.SelectNextControl(txDbIndividual, True, True, True, True)
            Case 10
            Case 11
            Case Keys.Clear
        End Select
    End Sub

    Private Sub TrennePrasierbereich()
        Dim foo As Match
        Dim bar As Regex
        Dim jedem_seine_Zeichenketten As RegexOptions = System.Text.RegularExpressions.RegexOptions.IgnoreCase
        ' The whole match (group "0") is shown in txDbIndividual. If the stored name does not
        ' match, the value is an empty string and the box is cleared.
        bar = New Regex("\w{5}-\d{4}-\b{4}", jedem_seine_Zeichenketten)
        foo = bar.Match(My.Settings.adraxUsrDBName)
        Me.txDbIndividual.Text = foo.Groups("0").Value
    End Sub

    Private Sub bnChangeFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ReCreateTbRegisterBuchstabe()
    End Sub
End Class
