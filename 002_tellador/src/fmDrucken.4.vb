Option Strict Off
Option Explicit On
Imports vb = Microsoft.VisualBasic
Imports VS = EvreDex.ReadXMLStringtable
Partial Public Class fmDrucken
    Inherits System.Windows.Forms.Form

    Private Function gr() As Boolean


        ProgressBar1.Maximum = 100
        ProgressBar1.Value = 0
        Dim cmdCount As New OleDb.OleDbCommand
        Dim drSave As OleDb.OleDbDataReader
        Dim bfilescanok As Boolean
        Dim irecords As Integer = 0
        Dim strZeile As String
        Dim sWHERE As String = VS.Messagetext("")
        Dim sCountSQL As String
        Dim fs As System.IO.StreamWriter
        Dim sRBName As String = VS.Messagetext("")
        Dim sb As System.Text.StringBuilder
        sb = New System.Text.StringBuilder

        Dim sWHERECount As String = VS.Messagetext("")

        Dim sSelectCount As String = VS.Messagetext("")
        bfilescanok = False

        If (rbRangeSelect.Checked) Then

            sWHERE = VS.Messagetext("") & liTabFrom.SelectedItem & VS.Messagetext("") & VS.Messagetext("") & liTabTo.SelectedItem & VS.Messagetext("")

        Else
            ' all

            sWHERE = VS.Messagetext("")

        End If

        sCountSQL = VS.Messagetext("") & sRBName & VS.Messagetext("")

        sb.Append(VS.Messagetext("") & sRBName & VS.Messagetext(""))

        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))
        sb.Append(VS.Messagetext(""))

        sWHERECount = VS.Messagetext("") & sRBName & VS.Messagetext("") & sRBName & VS.Messagetext("") & sRBName & VS.Messagetext("") & liRegisternamen.SelectedValue.ToString & VS.Messagetext("") & sRBName & VS.Messagetext("") & sWHERE & VS.Messagetext("")
        Try
            cmdCount.Connection = New OleDb.OleDbConnection(My.Settings.adraxUsrConnectionString)
            cmdCount.Connection.Open()
            Try
                cmdCount.CommandText = sCountSQL


                cmdCount.ExecuteNonQuery()
            Catch vbExceptioncmd As Exception

            End Try

            cmdCount.CommandText = sb.ToString

            cmdCount.ExecuteNonQuery()

            cmdCount.CommandText = sWHERECount
            drSave = cmdCount.ExecuteReader
            fs = New System.IO.StreamWriter(My.Settings.adraxUsrDBDir & VS.Messagetext(""), False)
            While drSave.Read
                irecords = irecords + 1
                Select Case irecords
                    Case 1
                        strZeile = VS.Messagetext("")

                        For irecord As Int16 = 0 To drSave.FieldCount - 1
                            strZeile = strZeile & drSave.GetName(irecord) & SFSeparator
                        Next
                        strZeile = strZeile & VS.Messagetext("")
                        fs.WriteLine(strZeile)
                End Select

                strZeile = VS.Messagetext("")
                For irecord As Int16 = 0 To drSave.FieldCount - 1

                    If (TypeOf (drSave.GetValue(irecord)) Is String) Then
                        strZeile = strZeile & drSave.GetValue(irecord).ToString.Replace(VS.Messagetext(""), VS.Messagetext("")) & SFSeparator
                    Else
                        strZeile = strZeile & (drSave.GetValue(irecord) & SFSeparator)
                    End If
                Next
                strZeile = strZeile & (irecords - 1)

                fs.WriteLine(strZeile)
            End While
            drSave.Close()
            cmdCount.Connection.Close()
            cmdCount.Connection = Nothing
            fs.Close()
            fs = Nothing

            Select Case irecords
                Case Is > 0
                    ProgressBar1.Maximum = irecords
                    bfilescanok = True
                Case Else
                    bfilescanok = False
            End Select
        Catch vbExceptionDB As OleDb.OleDbException
            MsgBox(VS.Messagetext("") & Err.Number & VS.Messagetext("") & Err.Description & VS.Messagetext("") & irecords)
            If modDebug.IsDebugSession() Then

                cmdCount.Connection.Close()
                cmdCount.Connection = Nothing
                fs = Nothing
            End If
        Catch vbExceptionIO As System.IO.IOException
            MsgBox(VS.Messagetext("") & Err.Number & VS.Messagetext("") & Err.Description & VS.Messagetext("") & irecords)
            If modDebug.IsDebugSession() Then

                cmdCount.Connection.Close()
                cmdCount.Connection = Nothing
                fs = Nothing
            End If
        Catch vbException As Exception
            MsgBox(VS.Messagetext("") & Err.Number & VS.Messagetext("") & Err.Description & VS.Messagetext("") & irecords)
            If modDebug.IsDebugSession() Then

                cmdCount.Connection.Close()
                cmdCount.Connection = Nothing
                fs = Nothing
            End If
        End Try


        Return bfilescanok
    End Function
End Class
