' Drives the import form through its default instance from a tab-separated text file, a generated
' .xlsx workbook and a contact folder kept as text files under a directory named by an environment
' variable. Import points the data at a temporary directory and recreates the form; OutlookImport
' writes two contacts, selects the Outlook source and walks its folder dialog. Drop and Mapped
' change and read the assignment list lvZuord, whose items are target fields carrying the assigned
' import column as second subitem. Tests then check mapping, preview, the required name field and
' the all-or-nothing import, answering dialogs through TestUtil.
Imports System.IO
Imports System.Reflection
Imports tellador
Imports R = a.b.c.Resources

' Import (fmImport, Standardinstanz wie im Programm) aus Textdatei, Excel-Mappe und Outlook-Kontaktordner
Public Class ImportTests
    Private Const NP As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
    ''' <summary>
    ''' Set by Import; xUnit creates a new instance of this class for each test, so every test has
    ''' its own directory.
    ''' </summary>
    Private TmpDir As String

    Private Function Import() As fmImport
        TmpDir = TestUtil.UseTempData()
        Global.tellador.My.MyProject.Forms.fmImport = Nothing
        Dim f = Global.tellador.My.MyProject.Forms.fmImport
        f.Show() : Application.DoEvents()
        Return f
    End Function

    Private Shared Function Row(f As fmImport, field As String) As ListViewItem
        ' Single fails the test if the field is missing or listed twice.
        Return f.lvZuord.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = field)
    End Function

    Private Shared Function Mapped(f As fmImport) As String
        ' Only items with a second subitem are assigned; they are listed in list order as
        ' target=source, for example "Firma=Firma,Nachname=Nachname".
        Return String.Join(",", f.lvZuord.Items.Cast(Of ListViewItem).Where(Function(i) i.SubItems.Count > 1).Select(Function(i) i.Text & "=" & i.SubItems(1).Text))
    End Function

    ' Drag and drop: item auf die Zeile target von lv (oder auf lv) fallen lassen
    Private Shared Sub Drop(item As ListViewItem, lv As ListView, Optional target As ListViewItem = Nothing)
        ' Drag events carry screen coordinates, so a point a few pixels inside the target row is
        ' converted to screen; without a target the list's top-left corner is used.
        Dim p = lv.PointToScreen(If(target Is Nothing, Drawing.Point.Empty, New Drawing.Point(target.Bounds.X + 4, target.Bounds.Y + 2)))
        ' OnDragDrop is protected on Control and is invoked by reflection with a DataObject
        ' holding the dragged ListViewItem.
        GetType(Control).GetMethod("OnDragDrop", NP).Invoke(lv, {New DragEventArgs(New DataObject(item), 0, p.X, p.Y, DragDropEffects.All, DragDropEffects.All)})
    End Sub

    ' Kontakte im Outlook-Stand-in, Quelle Outlook gewaehlt; ein unbekannter Benutzer wird abgewiesen
    Private Function OutlookImport(Optional ByRef refused As Boolean = False, Optional ByRef rows As Integer = 0) As fmImport
        Dim f = Import()
        ' The reader looks for contact folders under this directory, giving the path
        ' "Outlook\Max\Kontakte" that the form later shows.
        Environment.SetEnvironmentVariable("TELLADOR_OUTLOOK_STORE", Path.Combine(TmpDir, "Outlook"))
        Dim k = Directory.CreateDirectory(Path.Combine(TmpDir, "Outlook", "Outlook", "Max", "Kontakte")).FullName
        ' The first contact has four fields, the second only a last and a first name, so the
        ' preview has two rows and four columns.
        File.WriteAllLines(Path.Combine(k, "1.txt"), {"Nachname=Muster", "Vorname=Max", "Firma=ACME", "E-Mail-Adresse=max@example.com"})
        File.WriteAllLines(Path.Combine(k, "2.txt"), {"Nachname=Doe", "Vorname=Jane"})
        f.rbOutlook.Checked = True
        Dim r As Boolean, n As Integer
        WithDialog(Of fmImportOutlook)(Sub(d)
                                           Dim ce As New ComponentModel.CancelEventArgs
                                           ' Sets the user name, resets Cancel and calls the
                                           ' Validating handler by reflection, answering any
                                           ' message with OK.
                                           Dim validate = Sub(user As String)
                                                              d.tbDisplayUsername.Text = user : ce.Cancel = False
                                                              TestUtil.AnswerDialogs(DialogResult.OK, Sub() d.GetType.GetMethod("tbMapiProfile_Validating", NP).Invoke(d, {d.tbDisplayUsername, ce}))
                                                          End Sub
                                           ' "Moritz" has no folder and is refused (Cancel stays
                                           ' True); "Max" is accepted and its folder listed.
                                           validate("Moritz")
                                           r = ce.Cancel
                                           validate("Max")
                                           d.liFoldernames.SelectedIndex = 0
                                           n = CType(d.dgPreview.DataSource, DataTable).Rows.Count
                                           d.bnOK.PerformClick()
                                       End Sub, Sub() f.bnOpen.PerformClick())
        ' Visual Basic lambdas cannot use ByRef parameters, so the dialog handler fills locals
        ' that are copied out here.
        refused = r : rows = n
        Return f
    End Function

    <Fact>
    Public Sub OutlookFolderIsReadMappedAndPreviewed()
        Dim refused As Boolean, rows As Integer
        Dim f = OutlookImport(refused, rows)
        Assert.True(refused)
        Assert.Equal(2, rows)
        Assert.Equal("Outlook\Max\Kontakte", f.txImportPath.Text)
        Assert.Equal("Nachname,Vorname,Firma,E-Mail-Adresse", String.Join(",", f.lvImport.Items.Cast(Of ListViewItem).Select(Function(i) i.Text)))
        ' Only columns named exactly like a target field are assigned by default; "E-Mail-Adresse"
        ' is left over.
        Assert.Equal("Firma=Firma,Nachname=Nachname,Vorname=Vorname", Mapped(f))
        Dim cols As String = "", label As String = ""
        WithDialog(Of fmImportPreview)(Sub(p)
                                           Dim t = CType(p.dgPreview.DataSource, DataTable)
                                           ' Packs column names, row count and the first cell of
                                           ' the second row into one string, e.g.
                                           ' ".../2/Doe...Jane".
                                           cols = String.Join(",", t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)) & "/" & t.Rows.Count & "/" & t.Rows(1)(0).ToString
                                           label = p.lbUnassignedCount.Text
                                           p.Close()
                                       End Sub, Sub() f.bnPreview.PerformClick())
        ' erzeugter Suchbegriff vorn; seine Trennzeichen sind ein verborgener Text
        Assert.Matches("^Suchbegriff,Nachname,Vorname,Firma,E-Mail-Adresse/2/Doe.+Jane$", cols)
        ' One import column, the e-mail address, stays unassigned.
        Assert.Equal(String.Format(R.MsgUnassignedImportFields, 1, vbCrLf), label)
    End Sub

    <Fact>
    Public Sub ExcelSheetsAreListedReadMappedAndPreviewed()
        Dim f = Import()
        Dim file = Path.Combine(TmpDir, "Adressen.xlsx")
        ' Sheet "Kunden" has a header, two data rows and a row of empty cells; sheet "Leer" has
        ' only a header.
        Xlsx(file, {New String() {"Kunden", "Nachname;Vorname;PLZ", "Muster;Max;01234", ";;", "Doe;Jane;99"}, New String() {"Leer", "x"}})
        Dim sheets As String = ""
        ' Dialogs opens the file dialog with the click, types the file name there and hands the
        ' next dialog, the sheet chooser, to the handler.
        Dialogs(Sub() f.bnOpen.PerformClick(), TypeFileName(file), Sub(x)
                                                                       Dim d = CType(x, fmImportExcel)
                                                                       sheets = String.Join(",", d.liSheetNames.Items.Cast(Of String)) & "/" & CType(d.dgPreview.DataSource, DataTable).Rows.Count
                                                                       d.bnOK.PerformClick()
                                                                   End Sub)
        ' Both sheet names are listed, and the all-empty row is not among the two preview rows.
        Assert.Equal("Kunden,Leer/2", sheets)
        Assert.EndsWith("Adressen.xlsx | Kunden", f.txImportPath.Text)
        Assert.Equal("Nachname=Nachname,Vorname=Vorname", Mapped(f))
        Dim plz As String = ""
        WithDialog(Of fmImportPreview)(Sub(p)
                                           plz = CType(p.dgPreview.DataSource, DataTable).Rows(0)("PLZ").ToString
                                           p.Close()
                                       End Sub, Sub() f.bnPreview.PerformClick())
        ' The postal code stays the text "01234" with its leading zero.
        Assert.Equal("01234", plz)
    End Sub

    <Fact>
    Public Sub TextFileIsReadWithItsSettingsButRefusedByTheHiddenExtensions()
        Dim f = Import()
        ' Setting the path directly lets the text-settings dialog read the file without going
        ' through the file dialog.
        f.pFilePathname = Path.Combine(TmpDir, "adr.txt")
        File.WriteAllText(f.pFilePathname, "Nachname" & vbTab & "Vorname" & vbCrLf & "Muster" & vbTab & "Max" & vbCrLf)
        Dim d = Global.tellador.My.MyProject.Forms.fmImportText
        d.Show() : Application.DoEvents()
        Assert.Equal("TabDelimited", d.liFormat.SelectedItem)    ' detected from the first line: two columns
        Assert.True(d.bnOK.Enabled)
        d.bnCancel.PerformClick()
        f.pFilePathname = Path.Combine(TmpDir, "adr.csv")
        ' Written in code page 1252 with a quoted value containing the delimiter, so the preview
        ' shows whether quoting and umlauts survive.
        File.WriteAllText(f.pFilePathname, "Nachname;Vorname;Ort" & vbCrLf & "Müller;""Max; jun."";Köln" & vbCrLf, Text.Encoding.GetEncoding(1252))
        d = Global.tellador.My.MyProject.Forms.fmImportText
        d.Show() : Application.DoEvents()
        Assert.False(d.bnOK.Enabled)                         ' one column until the delimiter is set
        d.cbDelimiter.Text = ";"
        Dim t = CType(d.dgPreview.DataSource, DataTable)
        Assert.Equal("Müller|Max; jun.|Köln", String.Join("|", t.Rows(0).ItemArray))
        d.bnOK.PerformClick()
        Assert.True(f.pSettingsChanged)
        ' The chosen format is stored in schema.ini next to the file, the settings file of the
        ' text driver.
        Assert.Contains("Format=Delimited(;)", File.ReadAllText(Path.Combine(TmpDir, "schema.ini")))
        ' the text extensions in ChooseImportFile are hidden strings: a .csv chosen in the file dialog is refused there
        Dim texts As New List(Of String)
        Dialogs(Sub() f.bnOpen.PerformClick(), TypeFileName(f.pFilePathname), Sub(m)
                                                                                   texts.Add(DialogText(m))
                                                                                   m.DialogResult = DialogResult.OK
                                                                               End Sub)
        Assert.Equal({R.strMsgFileTypeNotSupported}, texts)
    End Sub

    <Fact>
    Public Sub MappingByDragAndDropReplacesRemovesAndResets()
        Dim f = OutlookImport()
        Dim mail = f.lvImport.Items.Cast(Of ListViewItem).Single(Function(i) i.Text = "E-Mail-Adresse")
        Drop(mail, f.lvZuord, Row(f, "EmailAdresse"))
        Drop(mail, f.lvZuord, Row(f, "Email2Adresse"))      ' a new drop replaces the old pairing
        Assert.Equal("Firma=Firma,Nachname=Nachname,Vorname=Vorname,Email2Adresse=E-Mail-Adresse", Mapped(f))
        Row(f, "Nachname").Selected = True
        Drop(Row(f, "Nachname"), f.lvImport)                 ' dragged back: removed
        Assert.Equal("Firma=Firma,Vorname=Vorname,Email2Adresse=E-Mail-Adresse", Mapped(f))
        ' Standard assignment restores the three name-based pairs and drops the e-mail pairing.
        f.bnStandardZuordnung.PerformClick()
        Assert.Equal("Firma=Firma,Nachname=Nachname,Vorname=Vorname", Mapped(f))
        Dim fileDrag As New DragEventArgs(New DataObject(DataFormats.FileDrop, {"adr.csv"}), 0, 0, 0, DragDropEffects.All, DragDropEffects.All)
        GetType(Control).GetMethod("OnDragEnter", NP).Invoke(f.lvImport, {fileDrag})   ' a file from the desktop is no list item
        Assert.Equal(DragDropEffects.None, fileDrag.Effect)
        ' Clearing removes every assignment, so Mapped returns an empty string.
        f.bnZuordLoesch.PerformClick()
        Assert.Equal("", Mapped(f))
    End Sub

    <Fact>
    Public Sub PreviewIsRefusedWithoutANameField()
        Dim f = OutlookImport()
        ' Moving both name fields back leaves Firma as the only assigned field.
        Row(f, "Nachname").Selected = True : Drop(Row(f, "Nachname"), f.lvImport)
        Row(f, "Vorname").Selected = True : Drop(Row(f, "Vorname"), f.lvImport)
        ' Firma alone does not count: its name in the check is a hidden string
        Assert.Equal({R.strMsgSaveAsNotAssigned}, TestUtil.AnswerDialogs(DialogResult.OK, Sub() f.bnPreview.PerformClick()))
    End Sub

    <Fact>
    Public Sub ImportRunsInOneTransactionAndRollsBackOnError()
        Dim f = OutlookImport()
        ' Yes confirms the start question; the second message reports the failing row.
        Dim texts = TestUtil.AnswerDialogs(DialogResult.Yes, Sub() f.bnImportData.PerformClick())
        ' the INSERT's quoting and separators are hidden strings: row 1 fails, nothing is imported
        Assert.Equal(2, texts.Count)
        Assert.StartsWith(String.Format(R.strQStartImport, ""), texts(0))
        ' Formatting with "#" as the first argument and splitting on "#" keeps only the text after
        ' that placeholder, which includes row 1.
        Assert.Contains(String.Format(R.StrMsgImportException, "#", vbFormFeed, 1, vbFormFeed, vbFormFeed).Split("#"c)(1), texts(1))
        Assert.Empty(New adraxusrDataSetTableAdapters.tbSuccAdrTableAdapter().GetData())
        Assert.True(f.Visible)
    End Sub

    ' Kleinste .xlsx: je Blatt Name, dann Zeilen mit ";" getrennt
    Private Shared Sub Xlsx(file As String, sheets As String()())
        ' Builds the smallest package the reader accepts: content types, package relationships, a
        ' workbook listing the sheets, its relationships and one worksheet per sheet with
        ' inline-string cells.
        Const NS As String = "http://schemas.openxmlformats.org/"
        Using z As New Compression.ZipArchive(IO.File.Create(file), Compression.ZipArchiveMode.Create)
            Dim put = Sub(n As String, s As String)
                          Using w As New StreamWriter(z.CreateEntry(n).Open)
                              w.Write(s)
                          End Using
                      End Sub
            Dim wb = "", rel = ""
            For i = 0 To sheets.Length - 1
                ' sheetId starts at 1, while the relationship ids s0, s1 … tie each workbook entry
                ' to its worksheet part.
                wb &= $"<sheet name=""{sheets(i)(0)}"" sheetId=""{i + 1}"" r:id=""s{i}""/>"
                rel &= $"<Relationship Id=""s{i}"" Type=""{NS}officeDocument/2006/relationships/worksheet"" Target=""s{i}.xml""/>"
                ' Each line after the sheet name becomes a row and each ";"-separated value an
                ' inline-string cell; values are inserted as written, so test data holds no XML
                ' markup characters.
                put($"xl/s{i}.xml", $"<worksheet xmlns=""{NS}spreadsheetml/2006/main""><sheetData>" & String.Concat(sheets(i).Skip(1).Select(Function(l) "<row>" & String.Concat(l.Split(";"c).Select(Function(c) $"<c t=""inlineStr""><is><t>{c}</t></is></c>")) & "</row>")) & "</sheetData></worksheet>")
            Next
            put("[Content_Types].xml", $"<Types xmlns=""{NS}package/2006/content-types""><Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/><Default Extension=""xml"" ContentType=""application/xml""/></Types>")
            put("_rels/.rels", $"<Relationships xmlns=""{NS}package/2006/relationships""><Relationship Id=""r1"" Type=""{NS}officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/></Relationships>")
            put("xl/workbook.xml", $"<workbook xmlns=""{NS}spreadsheetml/2006/main"" xmlns:r=""{NS}officeDocument/2006/relationships""><sheets>{wb}</sheets></workbook>")
            put("xl/_rels/workbook.xml.rels", $"<Relationships xmlns=""{NS}package/2006/relationships"">{rel}</Relationships>")
        End Using
    End Sub
End Class
