' Lets the user pick a worksheet from the Excel file named in fmImport.pFilePathname, preview its
' rows in a grid and hand the choice back to fmImport. Load lists the sheets through an OLE DB
' schema query, restores or defaults the selection and header option, and runs one preview. Later
' changes to the sheet list or the header checkbox preview again. OK writes the sheet, header flag
' and display path into fmImport; closing any other way marks the settings unchanged and, if no
' import path was set before, clears the stored file details.
Imports System.Data
Imports System.Data.OleDb

Public Class fmImportExcel

    ''' <summary>
    ''' Set only by OK, so FormClosing can tell a confirmed close from Cancel or the window's close
    ''' box.
    ''' </summary>
    Private pOKClicked As Boolean
    ''' <summary>
    ''' True for the whole of Load, so the checkbox handler does not preview while Load is still
    ''' setting the checkbox and selection.
    ''' </summary>
    Private bLoad As Boolean

    Private Sub fmImportExcel_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bLoad = True
        SetMaxLength(Me)

        With fmImport
            lbImportFile.Text = .pFilePathname
            FillSheetnames(New IO.FileInfo(.pFilePathname))

            Dim iLSheetNamesCount As Integer = liSheetNames.Items.Count()
            If iLSheetNamesCount > 0 Then liSheetNames.SelectedIndex = 0

            Dim iSheetTextcount As Integer = .txImportPath.Text.Length
            ' An empty import path means nothing was chosen earlier, so headers default to on.
            ' Otherwise the saved values are restored; if the saved sheet is not in the list,
            ' FindStringExact gives -1 and the selection is cleared.
            If iSheetTextcount <= 0 Then
                CheckBoxHeader.Checked = True
            Else
                CheckBoxHeader.Checked = .pFirstLineNames
                liSheetNames.SelectedIndex = liSheetNames.FindStringExact(.pExcelSheetname)
            End If
        End With

        ' OK is disabled here and enabled only by FillDatagridview once a sheet's data has loaded.
        bnOK.Enabled = False
        bnPreview.PerformClick()
        pOKClicked = False
        bLoad = False
    End Sub

    Private Sub FillSheetnames(ByVal tiExcelFileinfo As IO.FileInfo)

        Dim conn As New OleDbConnection(ExcelConnectionString(tiExcelFileinfo, CheckBoxHeader.Checked))
        Dim dtExcelSchema As DataTable = Nothing

        Try
            conn.Open()
            ' The fourth restriction is the table type, so only rows of type TABLE come back.
            dtExcelSchema = conn.GetOleDbSchemaTable(OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "TABLE"})
            conn.Close()

            liSheetNames.Items.Clear()
            For Each row As DataRow In dtExcelSchema.Rows
                ' A name ending in "$" is kept without it. A name ending in "$" plus a double
                ' quote loses that pair and any leading single quote. Every other entry is
                ' skipped.
                If row("TABLE_NAME").ToString.EndsWith("$") = True Then
                    liSheetNames.Items.Add(row("TABLE_NAME").ToString.TrimEnd("$"c))
                ElseIf row("TABLE_NAME").ToString.EndsWith("$" & ChrW(34)) = True Then
                    liSheetNames.Items.Add(row("TABLE_NAME").ToString.Replace("$" & ChrW(34), "").TrimStart("'"c))
                End If
            Next

        Catch exSQL As OleDbException
            MsgBox(cProgErrMsg & Err.Number & cEL & Err.Description)
        Catch exIO As Exception
            Select Case Err.Number
                Case 5
                    MsgBox(cEL & Err.Number & cEL & Err.Description & cEL)
                Case Else
                    MsgBox(cEL & Err.Number & cEL & Err.Description)
            End Select
        Finally
            conn = Nothing
        End Try

    End Sub

    Private Function FillDatagridview(ByVal tiExcelFileinfo As IO.FileInfo, ByVal tiSheetname As String, _
                                      Optional ByVal tiBPreviewonly As Boolean = False) As Boolean

        Dim iBErrorCode As Boolean
        Dim iIntRowindex As Integer = 0
        Dim iBReturn As Boolean = False
        Dim iDTImport As New DataTable

        Try
            dgPreview.DataSource = Nothing
            ' The grid and OK are updated only when iBErrorCode is True, but the function still
            ' returns True whenever no exception is thrown.
            iDTImport = GetExcelfileData(tiExcelFileinfo, tiSheetname, CheckBoxHeader.Checked, iBErrorCode, True)
            If iBErrorCode = True Then
                dgPreview.DataSource = iDTImport
                bnOK.Enabled = True
            End If
            iBReturn = True
        Catch exSQL As OleDbException
            Select Case exSQL.ErrorCode
                ' This code is reported to the user as a missing sheet, using the name in
                ' liSheetNames.
                Case -2147467259
                    MsgBox(String.Format(My.Resources.strMsgExcelSheetNotFound, liSheetNames.Text.ToString))
                Case Else
                    MsgBox(cEL & Err.Number & cEL & Err.Description & cEL & iIntRowindex & cEL & exSQL.ErrorCode)
            End Select
        Catch exIO As System.IO.IOException
            MsgBox(cEL & Err.Number & cEL & Err.Description & cEL & iIntRowindex)
        Catch ex As Exception
            MsgBox(cEL & Err.Number & cEL & Err.Description & cEL & iIntRowindex)
        End Try

        Return iBReturn
    End Function

    Private Sub bnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnPreview.Click
        FillDatagridview(New IO.FileInfo(fmImport.pFilePathname), liSheetNames.Text.ToString())
    End Sub

    ''' <summary>
    ''' CheckBoxHeader_CheckedChanged also handles this event, so after Load a new selection
    ''' previews twice.
    ''' </summary>
    Private Sub liSheetNames_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles liSheetNames.SelectedValueChanged

        dgPreview.DataSource = Nothing
        ' A Nothing or empty text leaves the grid cleared and skips the preview.
        If IsNothing(liSheetNames.Text) Then
        Else
            If liSheetNames.Text.Length > 0 Then
                FillDatagridview(New IO.FileInfo(fmImport.pFilePathname), liSheetNames.Text.ToString())
            End If
        End If
    End Sub

    Private Sub bnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bnOK.Click
        With fmImport
            Dim iIntCharlength As Integer = liSheetNames.Text.ToString.Length

            ' With no sheet selected, a message is shown and the form stays open.
            If iIntCharlength > 0 Then
                pOKClicked = True
                .pSettingsChanged = True
                .pExcelSheetname = liSheetNames.Text.ToString
                .pFirstLineNames = CheckBoxHeader.Checked
                ' The import path field shows the file path and sheet name joined by cER.
                .txImportPath.Text = .pFilePathname & cER & liSheetNames.Text.ToString
                Me.Close()
            Else
                MsgBox(String.Format(My.Resources.strMsgSelectSheet))
                Exit Sub
            End If
        End With

    End Sub

    Private Sub fmImportExcel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        With fmImport
            If pOKClicked = False Then
                .pSettingsChanged = False
                ' Stored file details are cleared only when no earlier import path exists, so a
                ' choice made before this dialog opened is kept.
                If .txImportPath.Text.Length = 0 Then
                    .pExcelSheetname = ""
                    .pFirstLineNames = False
                    .txImportPath.Text = ""
                    .pFilePathname = ""
                End If
            End If
        End With
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub CheckBoxHeader_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxHeader.CheckedChanged, liSheetNames.SelectedValueChanged
        If bLoad = False Then bnPreview.PerformClick()
    End Sub

End Class
