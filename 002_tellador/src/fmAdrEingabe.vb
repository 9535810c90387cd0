''' <summary>
''' Edits one address of the fmAdressBearb form in a small dialog. On load it copies the street,
''' postal code, city, region and country of the address chosen in cbAdr into its own boxes, joining
''' up to three street boxes into the multi-line tbStrasse. The booCancel flag is set True on load
''' and False only by the OK button, and FormClosing uses it to decide whether the edited values are
''' written back. On write-back the lines of tbStrasse are split again over the three street boxes
''' of the same address. Validation of tbStrasse shortens a line longer than 50 characters and keeps
''' the focus in the box when it does.
''' </summary>
Public Class fmAdrEingabe
    ''' <summary>
    ''' True means the edits are discarded on close; any way of closing other than bnOK_Click leaves
    ''' it True.
    ''' </summary>
    Private booCancel As Boolean
    Private Sub fmAdrEingabe_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Runs on every activation, so the cursor returns to the street box whenever the dialog
        ' comes back to the front.
        tbStrasse.Focus()
    End Sub

    Private Sub fmAdrEingabe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Default to discarding; only bnOK_Click turns this off before closing.
        booCancel = True
        ' Clearing first matters because the street lines below are appended to the current text
        ' of tbStrasse, and because an index outside 0 to 2 fills nothing and should leave the
        ' boxes empty.
        tbStrasse.Clear()
        tbPLZ.Clear()
        tbOrt.Clear()
        tbRegion.Clear()
        tbLand.Clear()
        ' The index picks which of the three address sets is shown. The three branches differ only
        ' in the title and the source boxes.
        Select Case tellador.fmAdressBearb.cbAdr.SelectedIndex
            Case 0  'Geschäftsadresse
                Me.Text = msg.AdrGeschaeft
                If fmAdressBearb.StrasseGeschaeftTextBox.TextLength > 0 Then
                    tbStrasse.Text = fmAdressBearb.StrasseGeschaeftTextBox.Text
                End If
                ' A later street box is appended after a CrLf even when the earlier ones are
                ' empty, so line positions survive. With only the second box holding "Hof 3",
                ' tbStrasse gets an empty first line and "Hof 3" as its second, and FormClosing
                ' puts that back into the second box.
                If fmAdressBearb.StrasseGeschaeft2TextBox.TextLength > 0 Then
                    tbStrasse.Text = tbStrasse.Text & vbCrLf & fmAdressBearb.StrasseGeschaeft2TextBox.Text
                End If
                If fmAdressBearb.StrasseGeschaeft3TextBox.TextLength > 0 Then
                    tbStrasse.Text = tbStrasse.Text & vbCrLf & fmAdressBearb.StrasseGeschaeft3TextBox.Text
                End If
                ' The remaining fields are copied unchanged, including empty ones.
                tbPLZ.Text = fmAdressBearb.PLZGeschaeftTextBox.Text.ToString
                tbOrt.Text = fmAdressBearb.OrtGeschaeftTextBox.Text.ToString
                tbRegion.Text = fmAdressBearb.RegionGeschaeftTextBox.Text.ToString
                tbLand.Text = fmAdressBearb.LandGeschaeftTextBox.Text.ToString
            Case 1  'Privatadresse
                Me.Text = msg.AdrPrivat
                If fmAdressBearb.StrassePrivatTextBox.TextLength > 0 Then
                    tbStrasse.Text = fmAdressBearb.StrassePrivatTextBox.Text
                End If
                If fmAdressBearb.StrassePrivat2TextBox.TextLength > 0 Then
                    tbStrasse.Text = tbStrasse.Text & vbCrLf & fmAdressBearb.StrassePrivat2TextBox.Text
                End If
                If fmAdressBearb.StrassePrivat3TextBox.TextLength > 0 Then
                    tbStrasse.Text = tbStrasse.Text & vbCrLf & fmAdressBearb.StrassePrivat3TextBox.Text
                End If
                tbPLZ.Text = fmAdressBearb.PLZPrivatTextBox.Text.ToString
                tbOrt.Text = fmAdressBearb.OrtPrivatTextBox.Text.ToString
                tbRegion.Text = fmAdressBearb.RegionPrivatTextBox.Text.ToString
                tbLand.Text = fmAdressBearb.LandPrivatTextBox.Text.ToString
            Case 2  'Weitere Adresse
                Me.Text = msg.AdrWeitere
                If fmAdressBearb.WeitereStrasseTextBox.TextLength > 0 Then
                    tbStrasse.Text = fmAdressBearb.WeitereStrasseTextBox.Text
                End If
                If fmAdressBearb.WeitereStrasse2TextBox.TextLength > 0 Then
                    tbStrasse.Text = tbStrasse.Text & vbCrLf & fmAdressBearb.WeitereStrasse2TextBox.Text
                End If
                If fmAdressBearb.WeitereStrasse3TextBox.TextLength > 0 Then
                    tbStrasse.Text = tbStrasse.Text & vbCrLf & fmAdressBearb.WeitereStrasse3TextBox.Text
                End If
                tbPLZ.Text = fmAdressBearb.WeiterePLZTextBox.Text.ToString
                tbOrt.Text = fmAdressBearb.WeitererOrtTextBox.Text.ToString
                tbRegion.Text = fmAdressBearb.WeitereRegionTextBox.Text.ToString
                tbLand.Text = fmAdressBearb.WeiteresLandTextBox.Text.ToString
        End Select
    End Sub

    ''' <summary>
    ''' Writes back only after OK. Nothing is written when the index of cbAdr is outside 0 to 2.
    ''' </summary>
    Private Sub fmAdrEingabe_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim intI As Integer
        ' Lines split on line breaks, so entry n of the array maps to street box n+1.
        Dim Zeile() As String = tbStrasse.Lines
        If booCancel = False Then
            Zeile = tbStrasse.Lines
            Select Case tellador.fmAdressBearb.cbAdr.SelectedIndex
                Case 0  'Geschäftsadresse
                    ' Always visits all three slots, so a slot with no matching line is cleared. A
                    ' two-line street empties the third box, and any lines after the third are
                    ' written nowhere.
                    For intI = 0 To 2
                        Select Case intI
                            Case 0
                                ' AndAlso guards the index: with a single line, Zeile.Length is 1,
                                ' so slots 1 and 2 go to Clear without reading Zeile. An empty
                                ' line also clears its box.
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.StrasseGeschaeftTextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.StrasseGeschaeftTextBox.Clear()
                                End If
                            Case 1
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.StrasseGeschaeft2TextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.StrasseGeschaeft2TextBox.Clear()
                                End If
                            Case 2
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.StrasseGeschaeft3TextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.StrasseGeschaeft3TextBox.Clear()
                                End If
                        End Select
                    Next
                    ' These fields overwrite the target boxes unconditionally, even with empty
                    ' text.
                    fmAdressBearb.PLZGeschaeftTextBox.Text = tbPLZ.Text
                    fmAdressBearb.OrtGeschaeftTextBox.Text = tbOrt.Text
                    fmAdressBearb.RegionGeschaeftTextBox.Text = tbRegion.Text
                    fmAdressBearb.LandGeschaeftTextBox.Text = tbLand.Text
                Case 1  'Privatadresse
                    ' Same three-slot mapping as the business branch, targeting the private street
                    ' boxes.
                    For intI = 0 To 2
                        Select Case intI
                            Case 0
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.StrassePrivatTextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.StrassePrivatTextBox.Clear()
                                End If
                            Case 1
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.StrassePrivat2TextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.StrassePrivat2TextBox.Clear()
                                End If
                            Case 2
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.StrassePrivat3TextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.StrassePrivat3TextBox.Clear()
                                End If
                        End Select
                    Next
                    fmAdressBearb.PLZPrivatTextBox.Text = tbPLZ.Text
                    fmAdressBearb.OrtPrivatTextBox.Text = tbOrt.Text
                    fmAdressBearb.RegionPrivatTextBox.Text = tbRegion.Text
                    fmAdressBearb.LandPrivatTextBox.Text = tbLand.Text
                Case 2  'Weitere Adresse
                    ' Same three-slot mapping, targeting the boxes of the further address.
                    For intI = 0 To 2
                        Select Case intI
                            Case 0
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.WeitereStrasseTextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.WeitereStrasseTextBox.Clear()
                                End If
                            Case 1
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.WeitereStrasse2TextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.WeitereStrasse2TextBox.Clear()
                                End If
                            Case 2
                                If Zeile.Length > intI AndAlso Zeile(intI).Length > 0 Then
                                    fmAdressBearb.WeitereStrasse3TextBox.Text = Zeile(intI)
                                Else
                                    fmAdressBearb.WeitereStrasse3TextBox.Clear()
                                End If
                        End Select
                    Next
                    fmAdressBearb.WeiterePLZTextBox.Text = Me.tbPLZ.Text
                    fmAdressBearb.WeitererOrtTextBox.Text = tbOrt.Text
                    fmAdressBearb.WeitereRegionTextBox.Text = tbRegion.Text
                    fmAdressBearb.WeiteresLandTextBox.Text = tbLand.Text
            End Select
        End If
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        ' Close raises FormClosing, which reads this flag and skips the write-back.
        booCancel = True
        Me.Close()
    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        ' Must be set before Close, because FormClosing runs inside Close and checks the flag
        ' there.
        booCancel = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds tbStrasse from its own lines, shortening a line that exceeds 50 characters.
    ''' </summary>
    Private Sub tbStrasse_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles tbStrasse.Validating

        Dim intI As Int16
        Dim Zeile() As String = tbStrasse.Lines
        Dim booTooLong As Boolean = False

        ' The text is rebuilt from the copied array, so clearing first keeps the lines from being
        ' doubled.
        tbStrasse.Clear()
        For intI = 0 To Zeile.Length - 1
            If Zeile(intI).Length > 50 And booTooLong = False Then
                ' The line number is shown 1-based (intI + 1), followed by the limit of 50 as the
                ' third format argument.
                MsgBox(String.Format(msg.msgLineNoTooLongCut, intI + 1, vbFormFeed, 50))
                booTooLong = True
                Zeile(intI) = Zeile(intI).Substring(0, 50)
            End If
            ' A CrLf goes before every line but the first, so no trailing empty line is added.
            If intI > 0 Then
                tbStrasse.Text &= vbCrLf
            End If
            tbStrasse.Text &= Zeile(intI)
        Next
        ' Cancelling validation keeps the focus in tbStrasse when a line was cut, so the user sees
        ' the shortened text before moving on.
        e.Cancel = booTooLong
    End Sub
End Class
