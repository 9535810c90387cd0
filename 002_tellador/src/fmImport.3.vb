' Lets the user pick an import source (a delimited text file, an Excel workbook or an Outlook
' folder), loads it into the DataTable InDT, lists its columns in lvImport and maps them to target
' fields in ZuDic by matching names against lvZuord. A file choice runs BTImportPath_Click, then
' ChooseImportFile, then the text or Excel settings dialog, then the reader, then SetImportMenu
' and ResetZuord; BTOutlook_Click takes the same path through fmImportOutlook. StartImport then
' calls ImportTableFull, which checks that a key field is mapped and reloads InDT, and then
' OFGInsertIntoAdressbase, which may add a temporary key column through OFGCreateImportData and
' inserts every row into tbSuccAdr in one transaction. ImportQ records the active source and must
' be set before ImportTableFull, while the p-properties carry the settings the dialogs leave
' behind.
Imports System.Data.OleDb
Imports tellador.adraxUtils2
Imports System.ComponentModel
Imports System.IO

Partial Public Class fmImport
    Inherits System.Windows.Forms.Form

#Region "Benutzerdefinierte Variable"
#Region "Excel benötigt"
#End Region
#Region "Outlook benötigt"
#End Region
#End Region
#Region "Menüfunktionen"
    ''' <summary>
    ''' Opens the file dialog, and on OK hands the chosen path to ChooseImportFile, which decides by
    ''' extension how the file is read.
    ''' </summary>
    Private Sub BTImportPath_Click(ByVal Sender As Object, ByVal E As EventArgs)
        'Auswahl einer Importdatei

        Dim FArgs As New CancelEventArgs

        With OpenFileDialog1
            Try
                .Title = strMsgChooseImportFile
                .Multiselect = False
                ' The dialog starts in the user's documents folder each time.
                .InitialDirectory = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
                ' The filter only narrows what the dialog shows; with "All Files" any extension
                ' can be chosen, and ChooseImportFile rejects the ones it does not know.
                .Filter = "Comma Seperated Text Files (*.csv)|*.csv;*.txt;*.dat"
                .Filter += "|Excel Workbook (*.xlsx)|*.xlsx|Excel 97-2003-Worksheet (*.xls)|*.xls"
                .Filter += "|All Files (*.*)|*.*"
                .FileName = ""
                .AddExtension = True
                .SupportMultiDottedExtensions = True
                .CheckPathExists = True
                .CheckFileExists = True
                Select Case .ShowDialog
                    Case DialogResult.OK
                        ' The source is reset before detection, so a cancelled or failed detection
                        ' leaves ImportQ Undefined instead of the previous source.
                        ImportQ = ImportQuelle.Undefined
                        pFilePathname = .FileName
                        With pFilePathname
                            ' An empty file name skips detection.
                            If .Length > 0 Then
                                'Die ausgewählte Datei wird untersucht
                                ChooseImportFile()
                            End If
                        End With
                End Select
            Catch ex As Exception
                ' Any exception from configuring or showing the dialog, or from ChooseImportFile,
                ' ends here with the error number and description.
                MsgBox("Fehler " & Err.Number & "8ġ" & Err.Description, MsgBoxStyle.OkOnly)
                Exit Sub
            End Try
        End With

    End Sub
    ''' <summary>
    ''' Shows the Outlook settings dialog and loads the chosen folder only if that dialog reported
    ''' changed settings and a folder name is present.
    ''' </summary>
    Private Sub BTOutlook_Click()
        Dim blConnected As Boolean

        'Outlook-Aufrufen 
        fmImportOutlook.ShowDialog()

        With Me
            If .pSettingsChanged Then
                'OutL-Ordnerkürzel konnte erfolgreich geändert werden
                If .pFoldername.Length > 0 Then
                    ' InDT is replaced before blConnected is checked; ImportQ and the lists change
                    ' only when the connection succeeded.
                    .InDT = GetOutlookFolderData(.pMapiProfile, .pDisplayUsername, .pFoldername, blConnected, True)
                    If blConnected Then
                        'neue Zuordnung eintragen
                        .ImportQ = ImportQuelle.Outlook
                        SetImportMenu()
                    End If
                End If
            End If

        End With

    End Sub
#End Region
#Region "Untermenüs"
    ''' <summary>
    ''' Picks the reader by extension, shows the matching settings dialog, loads InDT and, on
    ''' success, rebuilds the column and mapping lists.
    ''' </summary>
    Private Sub ChooseImportFile()
        'Überprüft ob ein Textfile oder eine Excel-Datei angegeben wurde
        Dim ext As String
        Dim strFIPN As String
        Dim blConnected As Boolean

        strFIPN = pFilePathname
        ' Extension keeps its leading dot, so "list.CSV" yields ".CSV", which becomes ".csv" after
        ' ToLowerInvariant.
        ext = New IO.FileInfo(strFIPN).Extension

        ' Matching is case-insensitive against the literal extensions of each Case; anything else
        ' falls to Case Else.
        Select Case ext.ToLowerInvariant
            'Textfile
            Case "*ŷɺ͵", "*Šɱͷ", "*Ţɱ͢", "*ŷɣͣ"
                'Textfile mit Feldtrenner wird importiert
                'und zu einem DataTable-Objekt InDT55 umgewandelt
                'Importdefinition wird aufgerufen
                fmImportText.ShowDialog()
                ' The file is read only when the text settings dialog reported changes; otherwise
                ' the final check below also skips the menu rebuild.
                If pSettingsChanged Then
                    'für encoding, filesize etc.
                    InDT = GetTextfileData(New IO.FileInfo(pFilePathname), blConnected, True)
                    ' A failed read exits before SetImportMenu, so lvImport and the mapping stay
                    ' as they were.
                    If blConnected Then
                        'neue Zuordnung eintragen
                        ImportQ = ImportQuelle.Textfile
                    Else : Exit Sub
                    End If
                End If

                'Excel
            Case "*ŻɮͲ", ".xlsx", ".xls", ".xlsm"
                ' Excel-File mit der OleDbLib einlesen und DataTable-Objekt erstellen 
                fmImportExcel.ShowDialog()
                If pSettingsChanged Then

                    ' Sheet name and first-line-holds-names flag come from what the Excel dialog
                    ' stored.
                    Dim wsh As String = pExcelSheetname
                    Dim FLN As Boolean = pFirstLineNames
                    InDT = GetExcelfileData(New FileInfo(pFilePathname), wsh, FLN, blConnected, True)

                    If blConnected Then
                        'neue Zuordnung eintragen
                        ImportQ = ImportQuelle.Excelfile
                    Else : Exit Sub
                    End If
                Else : Exit Sub
                End If

            ' Unsupported extension: the path box is cleared and nothing is loaded.
            Case Else
                'Datei-Formatfehler 
                ImportQ = ImportQuelle.Undefined
                MsgBox(strMsgFileTypeNotSupported, MsgBoxStyle.OkOnly)
                Me.txImportPath.Text = ""
                Exit Sub
        End Select

        ' Reached only after a successful read or an unchanged text dialog; the lists are rebuilt
        ' only in the first case.
        If pSettingsChanged Then
            SetImportMenu()
        End If
    End Sub
    ''' <summary>
    ''' Adds every column name of InDT to lvImport in column order, then rebuilds the mapping from
    ''' scratch.
    ''' </summary>
    Private Sub SetImportMenu()
        'Die Spalten der empfangenen DataTable werden in die ListView übernommen
        Dim cCol As DataColumn

        'Spalten der DataTable InDT55 der ImportMenüliste (lvImport) eintragen
        With InDT
            For Each cCol In .Columns
                lvImport.Items.Add(cCol.ColumnName)
            Next
        End With
        'evtl. bereits getroffene Festlegungen der Zuordnung
        'zurücksetzen, danach Zuordnungsliste neu eintragen
        ResetZuord(True)

    End Sub
    ''' <summary>
    ''' Always clears ZuDic and removes each lvZuord item's assigned import column (subitem 1); with
    ''' blZu True it then refills both from name matches between lvZuord and lvImport.
    ''' </summary>
    Private Sub ResetZuord(ByVal blZu As Boolean)
        'Löscht die Zuordnungsliste ZuDic und die Zuordnungen in lvZuord, bei Bedarf werden sie neu eingetragen
        Const ctSubsCount As Integer = 2

        Dim iLviZu As Integer
        Dim iLviIm As Integer
        Dim jLviZu As Integer
        Dim strLvI As String

        'alle Einträge der Sortierdictionary löschen
        ZuDic.Clear()
        For iLviZu = 0 To lvZuord.Items.Count - 1
            'überflüssiges Subitem löschen
            If lvZuord.Items(iLviZu).SubItems.Count > 1 Then
                With lvZuord.Items(iLviZu).SubItems
                    .RemoveAt(1)
                End With
            End If
        Next iLviZu

        ' With blZu False, the call only clears the mapping.
        If Not blZu Then Exit Sub

        For iLviIm = 0 To lvImport.Items.Count - 1
            For jLviZu = 0 To lvZuord.Items.Count - 1
                strLvI = lvZuord.Items(jLviZu).SubItems(0).Text
                ' Import names are compared lowercased with "!", ";", "," and "." removed, so the
                ' import column "Nachname." matches the lvZuord entry "Nachname"; the ZuDic key
                ' keeps the raw import name.
                If strLvI.ToLower = lvImport.Items(iLviIm).SubItems(0).Text.ToString.ToLower.Replace("!", "").Replace(";", "").Replace(",", "").Replace(".", "") Then
                    'Feld in Sortierdictionary eintragen
                    ZuDic.Add(lvImport.Items(iLviIm).SubItems(0).Text, fctFieldFromHeader(dgvTbSuccAdr, strLvI))
                    'Feldeintragungen in der Zuordnungsliste ergänzen
                    If lvZuord.Items(jLviZu).SubItems.Count < ctSubsCount Then
                        ' An item holds at most its own name plus one assigned import column
                        ' (ctSubsCount is 2): the column is added if missing, otherwise
                        ' overwritten.
                        lvZuord.Items(jLviZu).SubItems.Add(lvImport.Items(iLviIm).SubItems(0).Text)
                    Else
                        lvZuord.Items(jLviZu).SubItems(1).Text = lvImport.Items(iLviIm).SubItems(0).Text
                    End If
                End If
            Next
        Next

    End Sub
    ''' <summary>
    ''' Returns True only when ZuDic maps an import column to one of the four listed key fields and
    ''' InDT has been reread from the current source with the stored settings; otherwise it shows a
    ''' message and returns False.
    ''' </summary>
    Private Function ImportTableFull() As Boolean
        'Suchbegriff-Felder belegt?
        Dim blFull As Boolean = False

        Select Case ImportQ
            Case ImportQuelle.Undefined
                MsgBox("Constellation is not defined.", MsgBoxStyle.OkOnly)
            Case Else
                ' And evaluates all four ContainsValue checks; the message appears only when none
                ' of the key fields is mapped.
                If Not ZuDic.ContainsValue("Nachname") And _
                        Not ZuDic.ContainsValue("Vorname") And _
                        Not ZuDic.ContainsValue("Suchbegriff") And _
                        Not ZuDic.ContainsValue("CŭɱͯѠ") _
                        Then
                    'kein Suchbegriff-Feld zugeordnet
                    MsgBox(String.Format(strMsgSaveAsNotAssigned), MsgBoxStyle.OkOnly)
                Else
                    'Suchbegriff-Felder belegt, dann wird InDT55 neu aufgebaut
                    Select Case ImportQ
                        Case ImportQuelle.Outlook
                            'aktuelle Ordnerdaten werden eingelesen
                            If pFoldername.Length > 0 Then
                                ' With an empty folder name, InDT is kept as loaded earlier and
                                ' the function still returns True.
                                InDT = GetOutlookFolderData(pMapiProfile, pDisplayUsername, pFoldername, False, True)
                            End If
                        Case ImportQuelle.Textfile
                            'Textfile mit Feldtrenner wird importiert
                            'und zu einem DataTable-Objekt InDT55 umgewandelt
                            InDT = GetTextfileData(New IO.FileInfo(pFilePathname), False, True)
                        Case ImportQuelle.Excelfile
                            ' Excel-File mit der OleDbLib einlesen und DataTable-Objekt erstellen 
                            InDT = GetExcelfileData(New IO.FileInfo(pFilePathname), pExcelSheetname, pFirstLineNames, False, True)
                        Case Else
                            MsgBox(strMsgFileTypeNotSupported, MsgBoxStyle.OkOnly)
                            Return blFull
                    End Select
                    blFull = True
                End If
        End Select
        Return blFull
    End Function
#End Region

#Region "Verarbeitung"
    ''' <summary>
    ''' Runs on bnImportData; nothing happens when the mapping check fails, and the form closes only
    ''' after a confirmed and successful import.
    ''' </summary>
    Private Sub StartImport(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnImportData.Click
        'Setzt die DataTable InDT55 um in tbSuccAdr und importiert

        Select Case ImportTableFull()
            Case False
            Case Else
                Select Case MsgBox(String.Format(strQStartImport, ""), MsgBoxStyle.YesNo)
                    Case vbYes
                        'Alle Zeilen aus InDT55 werden in tbSuccAdr importiert
                        If OFGInsertIntoAdressbase() Then
                            MsgBox(String.Format(StrMsgImportSuccess, lCountOut), MsgBoxStyle.OkOnly)
                            Me.Close()
                        End If
                End Select
        End Select

    End Sub
    ''' <summary>
    ''' Ensures each row of InDT has a search key: if no import column maps to "Suchbegriff", it
    ''' adds a column at position 0 plus a ZuDic entry for it and sets bUndo so callers can remove
    ''' both later.
    ''' </summary>
    Private Function OFGCreateImportData(ByRef bUndo As Boolean) As Boolean
        'Ist noch kein Suchbegriff zugeordnet, wird der DataTable InDT55 eine neue Spalte
        'Suchbegriff an erster Stelle hinzugefügt.
        'In die neue Spalte wird die Verknüpfung zweier anderer Eigenschaften (z.B. Nachname + Vorname)
        'oder eine einzelne Eigenschaft eingetragen.

        Dim blContains As Boolean
        Dim strRCF, strRCN, strSBR As String
        Dim lCount As Integer

        OFGCreateImportData = False
        strRCF = ""
        strRCN = ""
        strSBR = ""
        bUndo = False

        'Prüfung Inhaltsqualitäten
        Try
            blContains = ZuDic.ContainsValue("Suchbegriff")
            'letzte Prüfung, sind die Suchbegriffe eindeutig eingetragen?
            If Not blContains Then
                bUndo = True
                'neue Spalte tbSuccAdr.Suchbegriff einfügen und an die erste Stelle setzen
                InDT.Columns.Add("Suchbgriff")
                InDT.Columns("Suchbgriff").SetOrdinal(0) 'die Suchbegriff-Spalte an Stelle 1 verschieben
                ' If several keys map to the same field, the last one enumerated wins.
                For Each key As String In ZuDic.Keys
                    If ZuDic(key) = "Nachname" Then
                        strRCF = key
                    ElseIf ZuDic(key) = "Vorname" Then
                        strRCN = key
                    ElseIf ZuDic(key) = "CŭɱͯѠ" Then
                        strSBR = key
                    End If
                Next

                ' The temporary entry makes the insert write the new column into the target field
                ' Suchbegriff.
                ZuDic.Add("Suchbgriff", "Suchbegriff")                     'temporär einfügen
                lCount = 0
                ' Per row, the priority is: Nachname and Vorname both filled give a joined value,
                ' then Nachname alone, then Vorname alone, then the fourth listed field; if the
                ' value is still empty, a generated one is built from the prefix and the formatted
                ' row counter.
                For Each rowIDT1 As DataRow In InDT.Rows
                    lCount += 1
                    With rowIDT1
                        'je zwei Spalten mit Wert belegt? dann Verkettung, sonst Einzelwert
                        If strRCF.Length > 0 And strRCN.Length > 0 AndAlso .Item(strRCF).ToString.Length > 0 AndAlso .Item(strRCN).ToString.Length > 0 Then
                            .Item("Suchbgriff") = .Item(strRCF) & ".ġ" & .Item(strRCN)
                        ElseIf strRCF.Length > 0 AndAlso .Item(strRCF).ToString.Length > 0 Then
                            .Item("Suchbgriff") = .Item(strRCF)
                        ElseIf strRCN.Length > 0 AndAlso .Item(strRCN).ToString.Length > 0 Then
                            .Item("Suchbgriff") = .Item(strRCN)
                        ElseIf strSBR.Length > 0 AndAlso .Item(strSBR).ToString.Length > 0 Then
                            .Item("Suchbgriff") = .Item(strSBR)
                        End If

                        'ID generieren
                        If .Item("Suchbgriff").ToString.Length = 0 Then .Item("Suchbgriff") = "BŃɀ" & Format(lCount, "5ħȠ̡Т")
                    End With
                Next
            End If

            ' True is also returned when no column had to be added.
            OFGCreateImportData = True
        Catch ex As Exception
            ' The message includes lCount, the row being processed when the error occurred; the
            ' temporary column and entry are then removed.
            MsgBox(String.Format(StrMsgCreateSuchbegriff, Err.Number, "", lCount, vbFormFeed, vbFormFeed) & vbNewLine _
                    & Err.Description, MsgBoxStyle.OkOnly, "tellador" & HomeDir)
            DeleteSuchbegriffZufAndColumn(bUndo)
        End Try
    End Function
    ''' <summary>
    ''' Inserts every row of InDT into tbSuccAdr inside one transaction, so either all rows are
    ''' committed or none; returns True only after the commit.
    ''' </summary>
    Private Function OFGInsertIntoAdressbase() As Boolean
        'Alle Zeilen aus InDT55 werden in tbSuccAdr importiert
        'Strings zur Erstellung der Abfrage
        Dim blUndo As Boolean
        Dim cmI As OleDbCommand
        Dim strfr, strfl As String

        Using cnI = New OleDbConnection(My.Settings.adraxUsrConnectionString)
            cmI = New OleDbCommand
            OFGInsertIntoAdressbase = False

            If OFGCreateImportData(blUndo) Then
                Dim strCI As String
                Dim lCount As Integer

                strfl = ""
                strfr = ""
                lCount = 0
                Dim adraxusrTbSAdr As New adraxusrDataSet.tbSuccAdrDataTable
                lCountIn = 0
                lCountOut = 0
                'Transaktion starten
                cnI.Open()
                Dim trns As OleDbTransaction = cnI.BeginTransaction
                Try
                    cmI.Connection = cnI
                    cmI.Transaction = trns
                    ' lCountIn counts rows reached, so after a failure it shows the row that
                    ' failed.
                    For Each rowTmp As DataRow In InDT.Rows
                        lCountIn += 1
                        lCount = 0
                        strfl = ""
                        strfr = ""
                        ' The field list and the value list are built in the same pass over ZuDic
                        ' keys, so their positions stay aligned; with two keys, the separator is
                        ' added to both lists only before the second entry (lCount > 1).
                        For Each key As String In ZuDic.Keys
                            lCount += 1
                            Select Case lCount
                                'Felder trennen
                                Case Is > 1
                                    strfl = strfl & ".ġ"
                                    strfr = strfr & ".ġ"
                            End Select
                            strfl = strfl & "Z" & ZuDic.Item(key) & "\"
                            strfr = strfr & FillFld(rowTmp, key, ZuDic.Item(key), adraxusrTbSAdr)
                        Next

                        strCI = "INSERT INTO tbSuccAdr (" & strfl & ") VALUES (" & strfr & "("
                        cmI.CommandText = strCI
                        cmI.ExecuteNonQuery()
                    Next
                    'Alle wurden kopiert => commit                     
                    trns.Commit()
                    ' lCountOut, which StartImport reports, is set only after the commit and stays
                    ' 0 on failure.
                    lCountOut = lCountIn
                    OFGInsertIntoAdressbase = True
                Catch ex As Exception
                    MsgBox(String.Format(StrMsgImportException, Err.Number, vbFormFeed, lCountIn, vbFormFeed, vbFormFeed) _
                            & vbNewLine & vbNewLine & Err.Description, MsgBoxStyle.OkOnly, "tellador" & HomeDir)
                    ' The temporary key column is removed before the rollback, so a later attempt
                    ' starts from the original columns.
                    If blUndo Then DeleteSuchbegriffZufAndColumn(blUndo)
                    Try
                        ' Errors from the rollback are swallowed, so the import error above is the
                        ' only message shown.
                        trns.Rollback()
                    Catch
                    End Try
                End Try

            End If
        End Using

    End Function
    ''' <summary>
    ''' Removes the temporary key entry and column; bUndo becomes False only when both removals
    ''' succeed, and any exception is swallowed.
    ''' </summary>
    Private Sub DeleteSuchbegriffZufAndColumn(ByRef bUndo As Boolean)
        Try
            ZuDic.Remove("Suchbgriff")
            InDT.Columns.Remove("Suchbgriff")
            bUndo = False
        Catch ex As Exception

        End Try
    End Sub
#End Region
End Class
