' Builds SQL text from string-table entries, runs it over an OLE DB connection and writes the
' result rows to a text file in the configured database directory. gr first runs a statement on
' the table named by sRBName and ignores any failure, then runs the statement assembled in sb,
' then reads the query held in sWHERECount. Rows go to the file joined with SFSeparator, under a
' header line of column names. The return value and the progress bar's maximum show whether any
' rows were written.
Option Strict Off
Option Explicit On
Imports vb = Microsoft.VisualBasic
Imports VS = EvreDex.ReadXMLStringtable
Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

    Private Function gr() As Boolean


        ' The bar is reset to a 0 to 100 range here, and its maximum is later set to the row
        ' count; this method never advances its value.
        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        Dim cmdCount As New OleDb.OleDbCommand
        Dim drSave As OleDb.OleDbDataReader
        Dim bfilescanok As Boolean
        Dim irecords As Integer = 0
        Dim strZeile As String
        Dim sWHERE As String = VS.Messagetext("DruckBereichAlle")
        Dim sCountSQL As String
        Dim fs As System.IO.StreamWriter
        Dim sRBName As String = VS.Messagetext("DruckTabelle")
        Dim sb As System.Text.StringBuilder
        sb = New System.Text.StringBuilder

        Dim sWHERECount As String = VS.Messagetext("DruckLeer")

        Dim sSelectCount As String = VS.Messagetext("DruckLeer")
        ' Stays False on every exception path, because the only place it becomes True is after the
        ' file is closed.
        bfilescanok = False

        ' A range selection filters between the items selected in liTabFrom and liTabTo; otherwise
        ' the default text for all rows is used.
        If (rbRangeSelect.Checked) Then

            sWHERE = VS.Messagetext("DruckBereichVon") & liTabFrom.SelectedItem & VS.Messagetext("DruckBereichEnde") & VS.Messagetext("DruckBereichBis") & liTabTo.SelectedItem & VS.Messagetext("DruckBereichEnde")

        Else
            ' all

            sWHERE = VS.Messagetext("DruckBereichAlle")

        End If

        sCountSQL = VS.Messagetext("DruckTabelleLoeschen") & sRBName & VS.Messagetext("DruckLeer")

        sb.Append(VS.Messagetext("DruckTabelleAnlegen") & sRBName & VS.Messagetext("DruckTabelleAls"))

        sb.Append(VS.Messagetext("DruckSpalten01"))
        sb.Append(VS.Messagetext("DruckSpalten02"))
        sb.Append(VS.Messagetext("DruckSpalten03"))
        sb.Append(VS.Messagetext("DruckSpalten04"))
        sb.Append(VS.Messagetext("DruckSpalten05"))
        sb.Append(VS.Messagetext("DruckSpalten06"))
        sb.Append(VS.Messagetext("DruckSpalten07"))
        sb.Append(VS.Messagetext("DruckSpalten08"))
        sb.Append(VS.Messagetext("DruckSpalten09"))
        sb.Append(VS.Messagetext("DruckSpalten10"))
        sb.Append(VS.Messagetext("DruckSpalten11"))
        sb.Append(VS.Messagetext("DruckSpalten12"))
        sb.Append(VS.Messagetext("DruckSpalten13"))
        sb.Append(VS.Messagetext("DruckSpalten14"))
        sb.Append(VS.Messagetext("DruckSpalten15"))
        sb.Append(VS.Messagetext("DruckSpalten16"))
        sb.Append(VS.Messagetext("DruckSpalten17"))
        sb.Append(VS.Messagetext("DruckSpalten18"))
        sb.Append(VS.Messagetext("DruckSpalten19"))
        sb.Append(VS.Messagetext("DruckSpalten20"))
        sb.Append(VS.Messagetext("DruckSpalten21"))
        sb.Append(VS.Messagetext("DruckSpalten22"))
        sb.Append(VS.Messagetext("DruckSpalten23"))

        ' The query uses sRBName three times, the value selected in liRegisternamen, and the
        ' filter text chosen above.
        sWHERECount = VS.Messagetext("DruckAuswahl1") & sRBName & VS.Messagetext("DruckAuswahl2") & sRBName & VS.Messagetext("DruckAuswahl3") & sRBName & VS.Messagetext("DruckAuswahl4") & liRegisternamen.SelectedValue.ToString & VS.Messagetext("DruckAuswahl5") & sRBName & VS.Messagetext("DruckAuswahl6") & sWHERE & VS.Messagetext("DruckAuswahl7")
        Try
            cmdCount.Connection = New OleDb.OleDbConnection(My.Settings.adraxUsrConnectionString)
            cmdCount.Connection.Open()
            ' Any failure here is swallowed, so the create and select statements that follow still
            ' run.
            Try
                cmdCount.CommandText = sCountSQL


                cmdCount.ExecuteNonQuery()
            Catch vbExceptioncmd As Exception

            End Try

            cmdCount.CommandText = sb.ToString

            cmdCount.ExecuteNonQuery()

            cmdCount.CommandText = sWHERECount
            drSave = cmdCount.ExecuteReader
            ' False means an existing file is overwritten; if the query returns no rows, the file
            ' is left empty with no header.
            fs = New System.IO.StreamWriter(My.Settings.adraxUsrDBDir & VS.Messagetext("DruckDatei"), False)
            While drSave.Read
                irecords = irecords + 1
                ' The header is written only before the first data row: column names, each
                ' followed by the separator, then the index column text.
                Select Case irecords
                    Case 1
                        strZeile = VS.Messagetext("DruckLeer")

                        For irecord As Int16 = 0 To drSave.FieldCount - 1
                            strZeile = strZeile & drSave.GetName(irecord) & SFSeparator
                        Next
                        strZeile = strZeile & VS.Messagetext("DruckIndex")
                        fs.WriteLine(strZeile)
                End Select

                strZeile = VS.Messagetext("DruckLeer")
                For irecord As Int16 = 0 To drSave.FieldCount - 1

                    ' In string values, one string-table text is replaced by another before the
                    ' separator is added; other values are concatenated as they are.
                    If (TypeOf (drSave.GetValue(irecord)) Is String) Then
                        strZeile = strZeile & drSave.GetValue(irecord).ToString.Replace(VS.Messagetext("DruckZeilenumbruch"), VS.Messagetext("DruckLeerzeichen")) & SFSeparator
                    Else
                        strZeile = strZeile & (drSave.GetValue(irecord) & SFSeparator)
                    End If
                Next
                ' Each row ends with a zero-based index, because irecords was incremented before
                ' the row was built; the third row read gets 2.
                strZeile = strZeile & (irecords - 1)

                fs.WriteLine(strZeile)
            End While
            drSave.Close()
            cmdCount.Connection.Close()
            cmdCount.Connection = Nothing
            fs.Close()
            fs = Nothing

            ' True only when at least one row was written. For example, 40 rows set the bar's
            ' maximum to 40.
            Select Case irecords
                Case Is > 0
                    ProgressBar1.Maximum = irecords
                    bfilescanok = True
                Case Else
                    bfilescanok = False
            End Select
        Catch vbExceptionDB As OleDb.OleDbException
            ' The message includes the number of rows read before the failure, so a partly written
            ' file can be told apart from one that failed at once.
            MsgBox(VS.Messagetext("DruckFehler") & Err.Number & VS.Messagetext("DruckFehlerText") & Err.Description & VS.Messagetext("DruckFehlerAnzahl") & irecords)
            If modDebug.IsDebugSession() Then

                cmdCount.Connection.Close()
                cmdCount.Connection = Nothing
                fs = Nothing
            End If
        Catch vbExceptionIO As System.IO.IOException
            MsgBox(VS.Messagetext("DruckFehler") & Err.Number & VS.Messagetext("DruckFehlerText") & Err.Description & VS.Messagetext("DruckFehlerAnzahl") & irecords)
            If modDebug.IsDebugSession() Then

                cmdCount.Connection.Close()
                cmdCount.Connection = Nothing
                fs = Nothing
            End If
        Catch vbException As Exception
            MsgBox(VS.Messagetext("DruckFehler") & Err.Number & VS.Messagetext("DruckFehlerText") & Err.Description & VS.Messagetext("DruckFehlerAnzahl") & irecords)
            If modDebug.IsDebugSession() Then

                cmdCount.Connection.Close()
                cmdCount.Connection = Nothing
                fs = Nothing
            End If
        End Try


        Return bfilescanok
    End Function
End Class
