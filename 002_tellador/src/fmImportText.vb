' Lets the user set how a delimited or fixed text file is read for import, and previews the result
' before the settings are handed back to fmImport. On load the form takes its settings from
' fmImport and shows up to 21 raw lines of the file. Each change of a setting rewrites a
' schema.ini file next to the import file and reloads the grid through GetTextfileData. OK writes
' the schema once more, copies the settings into fmImport and closes only when the reload reports
' success.
Imports System.Text
Imports System.ComponentModel
Imports System.Globalization
Imports System.IO

Public Class fmImportText
    ''' <summary>
    ''' Set only by a successful OK; subClosing reads it to decide whether fmImport's settings are
    ''' kept or reset.
    ''' </summary>
    Private pOKClicked As Boolean
    ''' <summary>
    ''' True while subLoad fills the controls, so that lbDelimiterChanged does not rebuild the
    ''' preview for every preselected value.
    ''' </summary>
    Private bLoad As Boolean
    ''' <summary>
    ''' Taken from the current culture's currency format; CreateSchedulingFile compares the chosen
    ''' delimiter with it.
    ''' </summary>
    Private decimalSeparator As String = CultureInfo.CurrentCulture.NumberFormat.CurrencyDecimalSeparator
    Private groupSeparator As String = CultureInfo.CurrentCulture.NumberFormat.CurrencyGroupSeparator

    ' #################### load, close #############################################################
    Private Sub subLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        bLoad = True
        SetMaxLength(Me)

        With fmImport
            lbImportFile.Text = .pFilePathname

            ' set preselects
            If .txImportPath.Text.Length > 0 Then

                CheckBoxHeader.Checked = .pFirstLineNames
                liFormat.SelectedIndex = liFormat.FindStringExact(.pTextFormat)
                cbDelimiter.Text = .pTextDelimiter
                liCharSet.SelectedIndex = liCharSet.FindStringExact(.pTextEncoding)
            Else
                ' Default-Status
                CheckBoxHeader.Checked = True
                liFormat.SelectedIndex = 0
                cbDelimiter.Text = ""
                liCharSet.SelectedIndex = 0
            End If

        End With

        ' OK stays disabled until fillGridPreview gets a usable table.
        bnOK.Enabled = False

        ' load preview
        fillTextPreview()
        ' True here asks GetTextfileData for the column-count handling that the refresh handlers
        ' leave out.
        fillGridPreview(True)
        pOKClicked = False
        bLoad = False

    End Sub

    ' #################### internal Functions #####################################################

#Region "internal Functions"

    ' ******************** fill text preview ********************
    Private Function fillTextPreview() As Boolean

        Dim mySR As New StreamReader(fmImport.pFilePathname)
        Dim lsLine As String
        Dim i As Short = 0
        txPreview.Clear()

        Do While mySR.EndOfStream = False

            lsLine = mySR.ReadLine.ToString

            Select Case i
                Case 0
                    ' For a file set up before, the guess would overwrite the restored settings,
                    ' so it is skipped.
                    If fmImport.txImportPath.Text.Length > 0 Then Exit Select ' keep the format and delimiter preselected in subLoad
                    ' The first match wins in this order: tab, then "}", then ":", then "-". A
                    ' header holding both ":" and "-" gets ":".
                    If lsLine.Contains(vbTab) Then
                        liFormat.SelectedIndex = liFormat.FindStringExact("TabDelimited") ' tabulator-delimited
                        cbDelimiter.Text = vbTab
                    ElseIf lsLine.Contains("}") Then
                        liFormat.SelectedIndex = liFormat.FindStringExact("Delimited") ' curly brackets
                        cbDelimiter.Text = "}"
                    ElseIf lsLine.Contains(":") Then
                        liFormat.SelectedIndex = liFormat.FindStringExact("Delimited") ' semicolon
                        cbDelimiter.Text = ":"
                    ElseIf lsLine.Contains("-") Then
                        liFormat.SelectedIndex = liFormat.FindStringExact("Delimited") ' fixed length
                        cbDelimiter.Text = "-"
                    End If
                Case Else
            End Select

            txPreview.Text += lsLine + ControlChars.NewLine

            i += 1
            If i > 20 Then Exit Do

        Loop
        mySR.Close()
        mySR = Nothing

    End Function

    ' ******************** fill grid preview ********************
    Private Function fillGridPreview(Optional ByVal bColumnCount As Boolean = False) As Boolean

        Dim bSuccess As Boolean

        ' create new table
        Dim tabPreview As New DataTable
        With tabPreview
            Try
                ' Disabling OK and clearing the grid first means that a failed read, an exception
                ' or a one-column table leaves no old preview and no enabled OK.
                bnOK.Enabled = False
                dgPreview.DataSource = Nothing

                ' set preview
                CreateSchedulingFile()
                tabPreview = GetTextfileData(New FileInfo(fmImport.pFilePathname), bSuccess, bColumnCount)

                ' view tables
                ' wenn Spalten > 1 und Export erfolgreich
                If bSuccess And tabPreview.Columns.Count > 1 Then
                    dgPreview.DataSource = tabPreview
                    bnOK.Enabled = True
                End If

                ' The result is True whenever no exception was raised, whatever bSuccess says;
                ' after an exception it stays False.
                fillGridPreview = True

            Catch ex As Exception
                MsgBox("Err." & Err.Number & ControlChars.FormFeed & Err.Description)
            End Try
        End With
    End Function

    ' ******************** write description file for the text import ********************
    Private Sub CreateSchedulingFile()

        Dim myEncoding As Encoding = Encoding.ASCII

        Try
            Dim sHeader As String
            If CheckBoxHeader.Checked Then
                sHeader = "True"
            Else
                sHeader = "False"
            End If

            Dim fiImport As New FileInfo(fmImport.pFilePathname)
            ' The schema file always sits in the import file's folder, so the last preview or OK
            ' overwrites it.
            Dim fiSchema As New FileInfo(Path.Combine(fiImport.DirectoryName, "schema.ini"))
            If fiSchema.Exists Then
                fiSchema.Delete()
            End If

            Dim mySW As New StreamWriter(fiSchema.ToString, False, myEncoding)
            ' The section header is the bare file name without its folder.
            mySW.WriteLine("[" & fiImport.Name.ToString & "]")
            mySW.WriteLine("ColNameHeader=" & sHeader)
            If liFormat.SelectedItem.ToString = "Delimited" Then
                ' For Delimited the delimiter goes in brackets, for example "Format=Delimited(;)".
                mySW.WriteLine("Format=Delimited(" & cbDelimiter.Text.ToString & ")")
            Else
                mySW.WriteLine("Format=" & liFormat.SelectedItem.ToString)
            End If
            ' When the delimiter is the decimal separator, the group separator is named as decimal
            ' symbol instead. With "," as decimal and "." as group separator, choosing "," writes
            ' "DecimalSymbol=.".
            If liFormat.SelectedItem.ToString = "Delimited" And cbDelimiter.Text.ToString = decimalSeparator Then
                mySW.WriteLine("DecimalSymbol=" & groupSeparator)
            End If
            mySW.WriteLine("CharacterSet=" & liCharSet.SelectedItem.ToString)
            mySW.WriteLine("")
            mySW.Close()
            mySW = Nothing

        Catch ex As Exception
            pOKClicked = False
            MsgBox("Err." & Err.Number & ControlChars.FormFeed & Err.Description)
        End Try
    End Sub

#End Region

    ' #################### sub for interface Elements ##############################################

#Region "sub for interface Elements"

    ' ******************** in Format changed ********************
    Private Sub ListBox1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liFormat.SelectedValueChanged
        ' Only the Delimited format uses a delimiter character, so the delimiter box and its label
        ' are shown only for it.
        Select Case Me.liFormat.SelectedItem.ToString
            Case "Delimited"
                Me.cbDelimiter.Visible = True
                lbDelimiter.Visible = True
            Case Else
                Me.cbDelimiter.Visible = False
                lbDelimiter.Visible = False
        End Select
    End Sub

    ' ******************** in refresh clicked ********************
    Private Sub subRefreshPreview(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnRefreshPreview.Click
        fillGridPreview()
    End Sub

    ' ******************** on OK-Click ********************
    Private Sub subOK(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click

        Dim bSuccess As Boolean
        Dim myPreview As DataTable

        Try
            ' The schema is written again here, since a setting may have changed without a later
            ' preview.
            CreateSchedulingFile()

            With fmImport
                ' The settings reach fmImport before the read below, so they stay there even when
                ' the read fails.
                .pSettingsChanged = True
                .txImportPath.Text = fmImport.pFilePathname
                .pFirstLineNames = CheckBoxHeader.Checked
                .pTextFormat = Me.liFormat.SelectedItem.ToString
                .pTextDelimiter = Me.cbDelimiter.Text.ToString
                .pTextEncoding = Me.liCharSet.SelectedItem.ToString
            End With

            ' create new table
            myPreview = New DataTable
            ' This read only checks success; the table itself is not used.
            myPreview = GetTextfileData(New FileInfo(fmImport.pFilePathname), bSuccess, True)
            If bSuccess = False Then
                ' On failure the form stays open and pOKClicked stays False.
                Exit Sub
            Else
                Me.pOKClicked = True
                Me.Close()
            End If

        Catch ex As Exception
            Me.pOKClicked = False
            MsgBox("Err." & Err.Number & ControlChars.FormFeed & Err.Description)

        End Try
    End Sub

    ' ******************** on Cancel-Click ********************
    Private Sub subCancel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    ' ******************** at Closing ********************
    Private Sub subClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                                                                    Handles Me.FormClosing
        With fmImport
            If Me.pOKClicked = False Then
                ' Without OK no changed settings are reported. If no file was set up before, the
                ' text settings are cleared too, so fmImport keeps no half-set state.
                .pSettingsChanged = False

                If .txImportPath.Text.Length = 0 Then
                    .pFilePathname = ""
                    .pFirstLineNames = False
                    .pTextFormat = ""
                    .pTextDelimiter = ""
                    .pTextEncoding = ""
                End If
            End If
        End With

    End Sub

    ''' <summary>
    ''' Covers the delimiter text, the character set, the header box and the format list, so every
    ''' change of a setting reloads the grid.
    ''' </summary>
    Private Sub lbDelimiterChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbDelimiter.TextChanged, liCharSet.SelectedValueChanged, CheckBoxHeader.CheckedChanged, liFormat.SelectedValueChanged
        ' don't work on load event
        If bLoad Then Exit Sub
        fillGridPreview()
    End Sub

    Private Sub lbDelimiterValidating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles cbDelimiter.Validating
        ' The schema line Format=Delimited(x) takes a single character. Longer text brings up a
        ' message, keeps the focus in the box and falls back to the first entry, which again
        ' raises TextChanged and so a new preview.
        If Me.cbDelimiter.Text.Length > 1 Then
            Select Case MsgBox("Als Trennzeichen ist nur ein Zeichen erlaubt.")
            End Select

            e.Cancel = True
            Me.cbDelimiter.SelectedIndex = 0
        End If
    End Sub

#End Region

End Class
