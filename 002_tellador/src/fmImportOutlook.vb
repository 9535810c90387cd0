' Lets the user pick an Outlook folder, preview its data in a grid, and write the choice back to
' the fmImport form. The folder list is read as the OLE DB schema tables of a connection that
' OutlookConnectionString builds from the MAPI profile and the display user name. On load, any
' earlier settings are copied from fmImport and the saved folder is reselected; the Shown handler
' then clicks Preview. PreviewData fills the grid through GetOutlookFolderData and enables OK only
' when that call reports success. pOKClicked tells FormClosing whether to keep the settings on
' fmImport or discard them.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.VisualBasic
Imports System.Windows.Forms
Imports EvreDex
Imports EvreDex.CommonConstants

Public Class fmImportOutlook

#Region "Proterties"
    ''' <summary>
    ''' Set only by bnOK_Click; FormClosing reads it to decide whether the values on fmImport are
    ''' kept or reset.
    ''' </summary>
    Private pOKClicked As Boolean
#End Region

#Region "Form Handlers"
    Private Sub fmImportOutlook_Load( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
    ) Handles MyBase.Load

        SetMaxLength(Me)

        With My.Forms.fmImport

            ' A non-empty import path on fmImport is taken as an earlier Outlook selection, so its
            ' stored profile, user name and folder are reused.
            If .txImportPath.Text.Length > 0 Then
                Me.tbMapiProfile.Text = .pMapiProfile
                Me.tbDisplayUsername.Text = .pDisplayUsername
                Call DisplayOutlookFolders( _
                        tbMapiProfile.Text, _
                        tbDisplayUsername.Text _
                     )
                ' FindStringExact returns -1 when the saved folder is no longer listed, which
                ' leaves nothing selected; a real selection raises SelectedValueChanged and so
                ' starts a preview.
                Me.liFoldernames.SelectedIndex = _
                        liFoldernames.FindStringExact( _
                                        .pFoldername)
            Else
                tbDisplayUsername.Text = String.Empty
                Me.liFoldernames.Items.Clear()
            End If

        End With

        If liFoldernames.Items.Count = 0 Then
            Me.liFoldernames.SelectedIndex = -1
        End If

        ' These lines run after the selection above, so any preview it started is cleared here and
        ' the OK button is disabled again; the Shown handler then reruns the preview.
        With Me
            .bnOK.Enabled = False
            Me.dgPreview.DataSource = Nothing
            Me.pOKClicked = False
        End With

    End Sub

    Private Sub fmImportOutlook_Shown( _
        ByVal sender As System.Object, _
        ByVal e As System.EventArgs _
    ) Handles MyBase.Shown
        ' bnPreview_Click does nothing unless the profile, user name and folder are all filled, so
        ' a fresh dialog with nothing restored shows an empty grid.
        bnPreview.PerformClick()
    End Sub
#End Region


#Region "Methods"

    ''' <summary>
    ''' sender is the MAPI profile and e is the display user name. bnOK becomes True only after the
    ''' folder list has been rebuilt, and keeps the caller's value on any exception. Errors are
    ''' shown in a message box and not rethrown.
    ''' </summary>
    Private Sub DisplayOutlookFolders( _
        ByVal sender As String, _
        ByVal e As String, _
        Optional ByRef bnOK As Boolean = False _
    )
        Dim connectionString As String = _
                            OutlookConnectionString(sender, e)

        Dim outlookConnection As OleDbConnection = _
                    New OleDbConnection(connectionString)
        Dim dtOutlookFolders As DataTable = Nothing

        Try

            outlookConnection.Open()

            With outlookConnection
                ' The restriction array filters on the fourth schema column, the table type, so
                ' only entries of type Labels.Table come back; each row's table name becomes one
                ' list entry.
                dtOutlookFolders = .GetOleDbSchemaTable(OleDbSchemaGuid.Tables, _
                                    New Object() {Nothing, Nothing, Nothing, Labels.Table})
                outlookConnection.Close()
            End With


            ' The list is cleared only after the schema read succeeded, so a failed connection
            ' leaves the previous folders in place.
            Me.liFoldernames.Items.Clear()
            For Each row As System.Data.DataRow In dtOutlookFolders.Rows
                Me.liFoldernames.Items.Add(row(Labels.TableName).ToString)
            Next

            bnOK = True

        Catch oledbEx As System.Data.OleDb.OleDbException
            MsgBox(Err.Description & Labels.BlankText & Err.Number & Symbols.RoundBracketOpen)

        Catch ex As Exception
            Dim errnumber As Int32 = Err.Number
            MsgBox(Labels.BlankText & CStr(Err.Number) & Labels.LineBreak & Err.Description)

        Finally
            outlookConnection = Nothing

        End Try

    End Sub


    ''' <summary>
    ''' Returns True whenever no exception escapes, even when GetOutlookFolderData reports failure
    ''' through bnOK. The grid and the OK button are filled and enabled only when that flag is True.
    ''' Callers in this form ignore the return value.
    ''' </summary>
    Private Function PreviewData(ByVal sender As String, ByVal dataset As String, ByVal tableName As String) As Boolean

        Dim bnOK As Boolean
        Dim row As Int32 = 0
        PreviewData = False

        Dim dtOutlookFolder As DataTable = New DataTable

        Try

            'disable ok button, hide/clear previews
            'until button has been clicked
            Me.bnOK.Enabled = False
            Me.dgPreview.DataSource = Nothing

            dtOutlookFolder = GetOutlookFolderData(sender, dataset, tableName, _
                                                      bnOK, False)

            If bnOK Then
                Me.dgPreview.DataSource = dtOutlookFolder

                Me.bnOK.Enabled = True
            End If

            PreviewData = True


        Catch OleDbEx As System.Data.OleDb.OleDbException

            ' This error code is the one reported to the user as the selected folder not being
            ' found. Any other code shows the number, the description and the code; row is always
            ' 0 here.
            Select Case OleDbEx.ErrorCode

                Case -2147467259
                    MsgBox(String.Format(My.Resources.Messages.strMsgOutlookFolderNotFound, _
                                         liFoldernames.Text.ToString), MsgBoxStyle.OkOnly)

                Case Else
                    MsgBox(Labels.BlankText _
                        & Err.Number _
                        & Labels.LineBreak _
                        & Err.Description _
                        & Labels.BlankText _
                        & row _
                        & Labels.BlankText _
                        & OleDbEx.ErrorCode, MsgBoxStyle.OkOnly)

            End Select

        Catch IOEx As System.IO.IOException
            MsgBox(Labels.BlankText _
                & Err.Number _
                & Labels.LineBreak _
                & Err.Description _
                & Labels.BlankText _
                & row, MsgBoxStyle.OkOnly)


        Catch ex As Exception
            MsgBox(Labels.BlankText _
                & Err.Number _
                & Labels.LineBreak _
                & Err.Description _
                & Labels.BlankText _
                & row, MsgBoxStyle.OkOnly)


        End Try

    End Function
#End Region

#Region "Control Handlers"
    Private Sub bnPreview_Click( _
        ByVal sender As System.Object, ByVal e As System.EventArgs _
    ) Handles bnPreview.Click

        'check access dataset
        Dim AllValuesDefined As Boolean = _
                            tbMapiProfile.Text.Length > 0 _
                            And tbDisplayUsername.Text.Length > 0 _
                            And liFoldernames.Text.Length > 0

        ' Requires all three values, so the form's initial automatic click is a no-op when no
        ' earlier selection was restored.
        If AllValuesDefined Then
            With Me
                Call .PreviewData(tbMapiProfile.Text, _
                            .tbDisplayUsername.Text, _
                            liFoldernames.Text.ToString)
            End With
        End If

    End Sub

    Private Sub liFoldernames_SelectedValueChanged( _
            ByVal sender As System.Object, _
            ByVal e As System.EventArgs _
    ) Handles liFoldernames.SelectedValueChanged

        ' Clearing first means a failed preview never leaves the previous folder's rows showing.
        Me.dgPreview.DataSource = Nothing

        If Not IsNothing(liFoldernames.Text) Then

            If liFoldernames.Text.Length > 0 Then

                Dim tbMapiProfile As String = Me.tbMapiProfile.Text

                Call PreviewData(tbMapiProfile, _
                                  Me.tbDisplayUsername.Text, _
                                  liFoldernames.Text.ToString)

            End If
        End If

    End Sub
#End Region

    ''' <summary>
    ''' Despite its name, this handler is attached only to tbDisplayUsername.Validating. When both
    ''' boxes are filled it rereads the folder list; if that fails, the user name edit is undone and
    ''' Cancel keeps focus in the box.
    ''' </summary>
    Private Sub tbMapiProfile_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbDisplayUsername.Validating

        Dim validateMapiProfile As Boolean

        Dim textBoxesHaveLength As Boolean = _
                    tbMapiProfile.Text.Length > 0 And tbDisplayUsername.Text.Length > 0

        If textBoxesHaveLength Then

            Call DisplayOutlookFolders(tbMapiProfile.Text, _
                                                tbDisplayUsername.Text, _
                                          validateMapiProfile)

            If Not validateMapiProfile Then
                Me.tbDisplayUsername.Undo()
                e.Cancel = True
            End If
        End If
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        Me.Close()
    End Sub

    Private Sub bnOK_Click( _
            ByVal sender As Object, _
            ByVal e As System.EventArgs _
    ) Handles bnOK.Click

        With My.Forms.fmImport

            ' The import path built below joins profile, user name and folder with backslashes,
            ' and its non-empty text is what the Load handler later uses to restore these
            ' settings.
            If liFoldernames.Text.ToString.Length > 0 Then
                Me.pOKClicked = True
                .pSettingsChanged = True
                .pMapiProfile = Me.tbMapiProfile.Text
                .pFoldername = liFoldernames.Text
                .pDisplayUsername = Me.tbDisplayUsername.Text


                .txImportPath.Text = Me.tbMapiProfile.Text & Symbols.Backslash & _
                            Me.tbDisplayUsername.Text & Symbols.Backslash & _
                            Me.liFoldernames.Text

                Me.Close()
            Else
                MsgBox(String.Format(My.Resources.Messages.strMsgSelectFolder))
            End If

        End With

    End Sub

    Private Sub fmImportOutlook_FormClosing( _
            ByVal sender As Object, _
            ByVal e As System.Windows.Forms.FormClosingEventArgs _
    ) Handles MyBase.FormClosing

        With My.Forms.fmImport

            ' Closing without OK, through Cancel or the window's close box, marks the settings
            ' unchanged. The stored values are wiped only when fmImport has no import path, so a
            ' selection confirmed earlier survives a cancel.
            If Not Me.pOKClicked Then

                .pSettingsChanged = False
                Dim importPathsTextBoxLength As Int32

                importPathsTextBoxLength = .txImportPath.Text.Length

                If importPathsTextBoxLength = 0 Then

                    .pMapiProfile = String.Empty
                    .pFoldername = String.Empty
                    .pDisplayUsername = String.Empty
                    .txImportPath.Text = String.Empty

                End If

            End If

        End With

    End Sub

End Class
