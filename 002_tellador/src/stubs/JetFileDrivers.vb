' Stand-in for the file drivers of Jet/ACE OLE DB, used by the OleDb stand-in for every connection
' that is not an Access database:
' - Text: Data Source = folder (the database), file name = table; schema.ini in that folder
'   (section [file], ColNameHeader, Format = TabDelimited | CSVDelimited | Delimited(x), CharacterSet
'   = ANSI | OEM | Unicode | code page), else the connection's HDR/FMT and Jet's defaults (comma, ANSI).
' - Excel (.xls/.xlsx/.xlsm through the ExcelDataReader package): sheets are tables "Name$"; HDR=Yes|No.
' - Outlook: the contact store of OutlookContacts.vb (PROFILE, MAPILEVEL=user|).
' Queries: SELECT * FROM [table] [WHERE <DataColumn expression>] [ORDER BY col [DESC], ...].
' All columns are text; empty values are DBNull; completely empty rows are left out.
' A missing table raises OleDbException with ErrorCode E_FAIL (-2147467259).
Imports System.Data.Common
Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports ExcelDataReader

''' <summary>
''' Query and Schema answer the file-based connections; IsFileDriver picks those out by the driver
''' name in Extended Properties.
''' </summary>
Friend Module JetFileDrivers

    ' Data Source, and the Extended Properties with the driver name under the key ""
    Private Function Props(ByVal connectionString As String, ByRef sSource As String) As Dictionary(Of String, String)
        ' The builder keeps the quoted Extended Properties value as one entry, and it is split on
        ' semicolons below.
        Dim b As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
        ' The "" key is seeded so d("") never throws; for example, "Excel 12.0 Xml;HDR=Yes;IMEX=1"
        ' gives d("") = "excel 12.0 xml", d("HDR") = "Yes" and d("IMEX") = "1".
        Dim d As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {{"", ""}}
        Dim o As Object = Nothing
        sSource = If(b.TryGetValue("Data Source", o), CStr(o), "")
        If b.TryGetValue("Extended Properties", o) Then
            For Each p As String In CStr(o).Split(";"c)
                Dim i As Integer = p.IndexOf("="c)
                If i < 0 Then
                    ' Empty parts leave the name blank, so the first non-empty part without "="
                    ' becomes the driver name and later ones are ignored.
                    If d("") = "" Then d("") = p.Trim.ToLowerInvariant
                Else
                    ' Keys ignore case and a repeated key overwrites the earlier one; values keep
                    ' their case, which is why callers lower HDR themselves.
                    d(p.Substring(0, i).Trim) = p.Substring(i + 1).Trim
                End If
            Next
        End If
        Return d
    End Function

    Function IsFileDriver(ByVal connectionString As String) As Boolean
        ' A literal passed ByRef receives a temporary, so the data source found here is discarded.
        Dim d As Dictionary(Of String, String) = Props(connectionString, "")
        ' The test is a prefix match, so "text", "Excel 8.0" and "Outlook 9.0" all qualify, while
        ' a missing driver name gives False.
        Return d("").StartsWith("text") OrElse d("").StartsWith("excel") OrElse d("").StartsWith("outlook")
    End Function

    Function Query(ByVal connectionString As String, ByVal commandText As String) As DataTable
        ' Only SELECT * is accepted, with an optional bracketed table name, then WHERE, then ORDER
        ' BY, each preceded by whitespace; "SELECT * FROM [druck3.txt] ORDER BY F1" gives the
        ' table druck3.txt and the order F1.
        Dim m As Match = Regex.Match(commandText, "^\s*select\s+\*\s+from\s+\[?(.+?)\]?\s*(?:\swhere\s+(.+?))?\s*(?:\sorder\s+by\s+(.+?))?\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If Not m.Success Then Throw New OleDbException("Syntax error in query: " & commandText, Nothing)
        Dim sSource As String = ""
        Dim d As Dictionary(Of String, String) = Props(connectionString, sSource)
        Dim sTable As String = m.Groups(1).Value
        Dim dt As DataTable
        If d("").StartsWith("text") Then
            dt = ReadText(sSource, sTable, d)
        ElseIf d("").StartsWith("excel") Then
            ' TrimEnd removes the trailing $ to find the sheet by name; when HDR is absent it
            ' counts as Yes.
            dt = MakeTable(ExcelSheet(sSource, sTable.TrimEnd("$"c)), Not d.ContainsKey("HDR") OrElse d("HDR").ToLower = "yes")
        Else
            ' Every other driver name ends up here, and a missing PROFILE or MAPILEVEL makes the
            ' dictionary lookup throw.
            dt = OutlookContacts.Contacts(d("PROFILE"), d("MAPILEVEL").TrimEnd("|"c), sTable)
        End If
        ' WHERE is applied as a DataView filter expression, not as SQL, and before the sort;
        ' because every column is text, numeric tests need Convert, as the print-line queries use.
        If m.Groups(2).Success Then dt = New DataView(dt, m.Groups(2).Value, "", DataViewRowState.CurrentRows).ToTable
        If m.Groups(3).Success Then dt = Sorted(dt, m.Groups(3).Value)
        Return dt
    End Function

    ' The tables: the sheets of a workbook ("Name$") or the folders of an Outlook user
    Function Schema(ByVal connectionString As String, ByVal schemaGuid As Guid, ByVal restrictions As Object()) As DataTable
        Dim sSource As String = ""
        Dim d As Dictionary(Of String, String) = Props(connectionString, sSource)
        Dim dt As New DataTable("Tables")
        ' These are the four columns of an OLE DB tables schema; catalog and schema stay null.
        For Each c As String In {"TABLE_CATALOG", "TABLE_SCHEMA", "TABLE_NAME", "TABLE_TYPE"}
            dt.Columns.Add(c, GetType(String))
        Next
        ' A text connection adds no names, so its schema table comes back empty.
        Dim names As IEnumerable(Of String) = {}
        If d("").StartsWith("excel") Then
            names = ExcelSheet(sSource, Nothing).Select(Function(r) r(0) & "$")
        ElseIf d("").StartsWith("outlook") Then
            names = OutlookContacts.Folders(d("PROFILE"), d("MAPILEVEL").TrimEnd("|"c))
        End If
        For Each s As String In names
            dt.Rows.Add(Nothing, Nothing, s, "TABLE")
        Next
        Return dt
    End Function

    Private Function ReadText(ByVal sDir As String, ByVal sFile As String, ByVal d As Dictionary(Of String, String)) As DataTable
        Dim sPath As String = Path.Combine(sDir, sFile)
        If Not File.Exists(sPath) Then Throw New OleDbException("The Microsoft Jet database engine could not find the object '" & sFile & "'.", Nothing)
        ' The starting values come from the connection: HDR defaults to Yes, FMT to Delimited with
        ' a comma, and the character set to ANSI; a matching schema.ini section overrides them.
        Dim bHeader As Boolean = Not d.ContainsKey("HDR") OrElse d("HDR").ToLower = "yes"
        Dim sFormat As String = If(d.ContainsKey("FMT"), d("FMT"), "Delimited")
        Dim sCharSet As String = "ANSI"
        Dim sIni As String = Path.Combine(sDir, "schema.ini")
        If File.Exists(sIni) Then
            Dim bSection As Boolean
            ' The file is read as code page 1252 with lines trimmed; a section applies when its
            ' name equals the file name ignoring case, and lines before any section are ignored.
            For Each sLine As String In File.ReadAllLines(sIni, Encoding.GetEncoding(1252)).Select(Function(l) l.Trim)
                Dim i As Integer = sLine.IndexOf("="c)
                If sLine.StartsWith("[") Then
                    bSection = String.Equals(sLine.Trim("["c, "]"c), sFile, StringComparison.OrdinalIgnoreCase)
                ElseIf bSection AndAlso i > 0 Then
                    Select Case sLine.Substring(0, i).Trim.ToLower
                        ' Any ColNameHeader value other than True means the file has no header.
                        Case "colnameheader" : bHeader = sLine.Substring(i + 1).Trim.ToLower = "true"
                        Case "format" : sFormat = sLine.Substring(i + 1).Trim
                        Case "characterset" : sCharSet = sLine.Substring(i + 1).Trim
                    End Select
                End If
            Next
        End If
        Dim cDelim As Char = ","c
        If sFormat.ToLower = "tabdelimited" Then cDelim = ControlChars.Tab
        ' The delimiter is the character at index 10, right after the bracket: "Delimited(;)" has
        ' length 12 and gives ';', while "Delimited()" and CSVDelimited keep the comma.
        If sFormat.ToLower.StartsWith("delimited(") AndAlso sFormat.Length > 11 Then cDelim = sFormat(10)
        Dim enc As Encoding
        Select Case sCharSet.ToUpper
            Case "ANSI" : enc = Encoding.GetEncoding(1252)
            Case "OEM" : enc = Encoding.GetEncoding(850)
            Case "UNICODE" : enc = Encoding.Unicode
            ' A code-page number; a value that is neither a known name nor a number makes CInt
            ' throw.
            Case Else : enc = Encoding.GetEncoding(CInt(sCharSet))
        End Select
        Return MakeTable(Records(File.ReadAllText(sPath, enc), cDelim), bHeader)
    End Function

    ' Delimited records: quoted fields may hold the delimiter, "" and line breaks; unquoted ones are trimmed
    Private Function Records(ByVal s As String, ByVal cDelim As Char) As List(Of List(Of String))
        Dim rows As New List(Of List(Of String))
        Dim row As New List(Of String)
        Dim sb As New StringBuilder
        Dim bInQuotes, bQuoted As Boolean
        ' CRLF becomes LF and a final LF is added, so the last record is closed even without a
        ' trailing newline; a lone CR stays in the data.
        s = s.Replace(vbCrLf, vbLf) & vbLf
        For i As Integer = 0 To s.Length - 1
            Dim c As Char = s(i)
            If bInQuotes Then
                If c <> """"c Then
                    sb.Append(c)
                ElseIf i + 1 < s.Length AndAlso s(i + 1) = """"c Then
                    sb.Append(c) : i += 1
                Else
                    bInQuotes = False
                End If
            ElseIf c = """"c AndAlso sb.ToString.Trim.Length = 0 Then
                bInQuotes = True : bQuoted = True : sb.Clear()
            ElseIf c = cDelim OrElse c = ControlChars.Lf Then
                ' Quoted fields keep their spacing, including text after the closing quote, while
                ' unquoted fields are trimmed: ` a ,"b c" ` gives "a" and "b c ".
                row.Add(If(bQuoted, sb.ToString, sb.ToString.Trim))
                sb.Clear() : bQuoted = False
                ' Every line becomes a record, and an empty line gives one empty field; MakeTable
                ' drops such records.
                If c = ControlChars.Lf Then rows.Add(row) : row = New List(Of String)
            Else
                sb.Append(c)
            End If
        Next
        Return rows
    End Function

    ' Column names from the first record (blank: F<n>, repeated: numbered) or F1..Fn; all columns text
    Private Function MakeTable(ByVal rows As List(Of List(Of String)), ByVal bHeader As Boolean) As DataTable
        Dim dt As New DataTable
        ' Records with only empty fields are removed before the header is taken, so a blank first
        ' line never becomes the header.
        rows = rows.Where(Function(r) r.Any(Function(v) v.Length > 0)).ToList
        ' The column count is the longest record, and shorter records leave their remaining cells
        ' DBNull.
        Dim n As Integer = If(rows.Count = 0, 0, rows.Max(Function(r) r.Count))
        For i As Integer = 0 To n - 1
            ' Header "Name,Name," gives the columns Name, Name2 and F3; Columns.Contains ignores
            ' case, so "name" after "Name" also gets a number.
            Dim sName As String = If(bHeader AndAlso i < rows(0).Count, rows(0)(i).Trim, "")
            If sName.Length = 0 Then sName = "F" & (i + 1)
            Dim sUnique As String = sName
            Dim k As Integer = 1
            While dt.Columns.Contains(sUnique)
                k += 1 : sUnique = sName & k
            End While
            dt.Columns.Add(sUnique, GetType(String))
        Next
        ' With a header the first record is skipped, so a file holding only a header yields
        ' columns but no rows.
        For r As Integer = If(bHeader, 1, 0) To rows.Count - 1
            Dim dr As DataRow = dt.NewRow
            For i As Integer = 0 To rows(r).Count - 1
                ' Empty strings are left as DBNull.
                If rows(r)(i).Length > 0 Then dr(i) = rows(r)(i)
            Next
            dt.Rows.Add(dr)
        Next
        Return dt
    End Function

    ' The rows of one sheet as text; without a sheet name one row per sheet holding its name
    Private Function ExcelSheet(ByVal sFile As String, ByVal sSheet As String) As List(Of List(Of String))
        Dim rows As New List(Of List(Of String))
        ' FileShare.ReadWrite lets the workbook be read while another program has it open for
        ' writing.
        Using fs As FileStream = File.Open(sFile, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Using rd As IExcelDataReader = ExcelReaderFactory.CreateReader(fs)
                Do
                    If sSheet Is Nothing Then
                        ' In listing mode every sheet is visited through NextResult and only its
                        ' name is recorded.
                        rows.Add(New List(Of String) From {rd.Name})
                    ElseIf String.Equals(rd.Name, sSheet, StringComparison.OrdinalIgnoreCase) Then
                        While rd.Read
                            Dim row As New List(Of String)
                            For i As Integer = 0 To rd.FieldCount - 1
                                row.Add(CellText(rd.GetValue(i)))
                            Next
                            rows.Add(row)
                        End While
                        ' Returns at the first sheet whose name matches ignoring case, so later
                        ' sheets are not read.
                        Return rows
                    End If
                Loop While rd.NextResult
            End Using
        End Using
        If sSheet IsNot Nothing Then Throw New OleDbException("The Microsoft Jet database engine could not find the object '" & sSheet & "$'.", Nothing)
        Return rows
    End Function

    Private Function CellText(ByVal v As Object) As String
        ' Numbers use the invariant culture, so 1.5 stays "1.5"; dates use the current short date
        ' pattern, which drops the time.
        If TypeOf v Is Double Then Return CDbl(v).ToString(CultureInfo.InvariantCulture)
        If TypeOf v Is Date Then Return CDate(v).ToShortDateString
        Return If(v Is Nothing, "", v.ToString.Trim)
    End Function

    ' ORDER BY: stable; numbers compare as numbers
    Private Function Sorted(ByVal dt As DataTable, ByVal sOrder As String) As DataTable
        ' OrderBy on a constant only seeds an IOrderedEnumerable so that each column can be
        ' chained with ThenBy; LINQ sorting is stable, so ties keep their input order.
        Dim rows As IOrderedEnumerable(Of DataRow) = dt.Rows.Cast(Of DataRow).OrderBy(Function(r) 0)
        ' Values compare as numbers only when both are numeric, so "9" sorts before "10"; DBNull
        ' is not numeric and its text is empty, so nulls sort before text.
        Dim cmp As IComparer(Of Object) = Comparer(Of Object).Create(
            Function(a, b) If(IsNumeric(a) AndAlso IsNumeric(b), CDbl(a).CompareTo(CDbl(b)), String.Compare(a.ToString, b.ToString, StringComparison.CurrentCulture)))
        For Each sPart As String In sOrder.Split(","c)
            ' The last word decides the direction, so "F1 DESC" sorts descending, and the brackets
            ' around the column name are removed.
            Dim w() As String = sPart.Trim.Split(" "c)
            Dim sCol As String = w(0).Trim("["c, "]"c)
            If w.Last.ToUpper = "DESC" Then
                rows = rows.ThenByDescending(Function(r) r(sCol), cmp)
            Else
                rows = rows.ThenBy(Function(r) r(sCol), cmp)
            End If
        Next
        ' Clone copies the columns without rows, and ImportRow then adds the rows in sorted order
        ' with their values.
        Dim t As DataTable = dt.Clone
        For Each r As DataRow In rows
            t.ImportRow(r)
        Next
        Return t
    End Function
End Module
