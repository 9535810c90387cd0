Imports System.Data.OleDb
Imports System.IO

''' <summary>
''' Helpers of the import: reading a text file, an Excel sheet or an Outlook folder through OLE DB,
''' and small text helpers.
''' </summary>
Module adraxUtils2
    Public Const cEL As String = vbCrLf                 ' separates the parts of an error message
    Public Const cER As String = " | "                  ' separates file and sheet in the import path
    Public Const cProgErrMsg As String = "Programmfehler "
    Private Const cJet As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source="

    ' suffix of message titles: the data folder of the program
    Public ReadOnly Property HomeDir() As String
        Get
            Return " - " & My.Settings.adraxUsrDBDir
        End Get
    End Property

    Public Function nu(ByVal s As String) As String
        Return If(s, String.Empty)
    End Function

    ' the first n characters; n < 0 (no maximum length) keeps the text
    Public Function fctLeft(ByVal s As String, ByVal n As Integer) As String
        If n < 0 OrElse n >= Len(s) Then Return s
        Return Left(s, n)
    End Function

    Public Function ExcelConnectionString(ByVal fi As FileInfo, ByVal bFirstLineNames As Boolean) As String
        Dim sProps As String = "Excel 8.0"
        Dim sProvider As String = cJet
        Select Case fi.Extension.ToLowerInvariant
            Case ".xlsx" : sProps = "Excel 12.0 Xml" : sProvider = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source="
            Case ".xlsm" : sProps = "Excel 12.0 Macro" : sProvider = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source="
        End Select
        Return sProvider & fi.FullName & ";Extended Properties=""" & sProps & ";HDR=" & If(bFirstLineNames, "Yes", "No") & ";IMEX=1"""
    End Function

    Public Function OutlookConnectionString(ByVal sProfile As String, ByVal sUser As String) As String
        Dim sTemp As String = Path.GetTempPath
        Return cJet & sTemp & ";Extended Properties=""Outlook 9.0;MAPILEVEL=" & sUser & "|;PROFILE=" & sProfile & ";TABLETYPE=0;DATABASE=" & sTemp & """"
    End Function

    ' bFlag: True = an error is reported here and an empty table returned; False = the caller catches it
    Public Function GetTextfileData(ByVal fi As FileInfo, ByRef bOK As Boolean, ByVal bFlag As Boolean) As DataTable
        Return GetTable(cJet & fi.DirectoryName & ";Extended Properties=""text;HDR=Yes;FMT=Delimited""", "SELECT * FROM [" & fi.Name & "]", bOK, bFlag)
    End Function

    Public Function GetExcelfileData(ByVal fi As FileInfo, ByVal sSheet As String, ByVal bFirstLineNames As Boolean, ByRef bOK As Boolean, ByVal bFlag As Boolean) As DataTable
        Return GetTable(ExcelConnectionString(fi, bFirstLineNames), "SELECT * FROM [" & sSheet & "$]", bOK, bFlag)
    End Function

    Public Function GetOutlookFolderData(ByVal sProfile As String, ByVal sUser As String, ByVal sFolder As String, ByRef bOK As Boolean, ByVal bFlag As Boolean) As DataTable
        Return GetTable(OutlookConnectionString(sProfile, sUser), "SELECT * FROM [" & sFolder & "]", bOK, bFlag)
    End Function

    Private Function GetTable(ByVal sConnection As String, ByVal sSQL As String, ByRef bOK As Boolean, ByVal bFlag As Boolean) As DataTable
        Dim dt As New DataTable
        bOK = False
        Try
            Using cn As New OleDbConnection(sConnection)
                Dim cmd As New OleDbCommand
                Dim da As New OleDbDataAdapter
                cmd.Connection = cn
                cmd.CommandText = sSQL
                da.SelectCommand = cmd
                cn.Open()
                da.Fill(dt)
                cn.Close()
            End Using
            bOK = True
        Catch ex As Exception When bFlag
            MsgBox(cProgErrMsg & Err.Number & cEL & Err.Description, MsgBoxStyle.OkOnly)
        End Try
        Return dt
    End Function
End Module
