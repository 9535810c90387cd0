' Prepares the address edit form on load. It lists sixteen phone text boxes and sixteen resource
' captions in the same order, gives the same captions to four phone combo boxes, fills the
' tbSuccAdr table and moves to the first row sorted by Suchbegriff. After the fill, every binding
' of TbSuccAdrBindingSource is switched to manual write-back. A dictionary keeps the value each
' bound control last showed, BindingComplete refreshes that value, and Validating writes a
' control's value to the row only when it differs from it. Any exception during loading is
' reported in a message box and closes the form.
Partial Public Class fmAdressBearb
    Inherits System.Windows.Forms.Form

#Region "DAO-Relikt"
#End Region

    Private Sub UserForm_Load(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Entries are added in the same order as the captions added to cbTelefon1 below, from
            ' index 0 (assistant) to index 15 (ISDN).
            pArrTelefonTextBoxen = New ArrayList()

            pArrTelefonTextBoxen.Add(TelefonAssistentTextBox)
            pArrTelefonTextBoxen.Add(TelefonGeschaeftTextBox)
            pArrTelefonTextBoxen.Add(TelefonGeschaeft2TextBox)
            pArrTelefonTextBoxen.Add(FaxGeschaeftTextBox)
            pArrTelefonTextBoxen.Add(AutotelefonTextBox)
            pArrTelefonTextBoxen.Add(TelefonZentraleGeschaeftTextBox)
            pArrTelefonTextBoxen.Add(TelefonPrivatTextBox) 'Priv1 + Priv2
            pArrTelefonTextBoxen.Add(TelefonPrivat2TextBox)
            pArrTelefonTextBoxen.Add(FaxPrivatTextBox)
            pArrTelefonTextBoxen.Add(MobiltelefonTextBox)   'Mobil1 + Mobil2
            pArrTelefonTextBoxen.Add(Mobiltelefon2TextBox)
            pArrTelefonTextBoxen.Add(WeiteresTelefonTextBox)
            pArrTelefonTextBoxen.Add(WeiteresFaxTextBox)
            pArrTelefonTextBoxen.Add(PagerTextBox)
            pArrTelefonTextBoxen.Add(HauptTelefonTextBox)
            pArrTelefonTextBoxen.Add(ISDNTextBox)

            'Resource-Strings laden
            cbTelefon1.Items.Clear()
            cbTelefon1.Items.Add(My.adraxRes.tAssistent)
            cbTelefon1.Items.Add(My.adraxRes.tGeschaeftlich)
            cbTelefon1.Items.Add(My.adraxRes.tGeschaeftlich2)
            cbTelefon1.Items.Add(My.adraxRes.tFaxGeschaeftlich)
            cbTelefon1.Items.Add(My.adraxRes.tAuto)
            cbTelefon1.Items.Add(My.adraxRes.tZentraleFirma)
            cbTelefon1.Items.Add(My.adraxRes.tPrivat)
            cbTelefon1.Items.Add(My.adraxRes.tPrivat2)
            cbTelefon1.Items.Add(My.adraxRes.tFaxPrivat)
            cbTelefon1.Items.Add(My.adraxRes.tMobil)
            cbTelefon1.Items.Add(My.adraxRes.tMobil2)
            cbTelefon1.Items.Add(My.adraxRes.tWeiteresTel)
            cbTelefon1.Items.Add(My.adraxRes.tWeiteresFax)
            cbTelefon1.Items.Add(My.adraxRes.tPager)
            cbTelefon1.Items.Add(My.adraxRes.tHaupttelefon)
            cbTelefon1.Items.Add(My.adraxRes.tISDN)

            cbTelefon2.Items.Clear()
            cbTelefon3.Items.Clear()
            cbTelefon4.Items.Clear()

            ' Copying from cbTelefon1 gives all four combo boxes the same sixteen captions in the
            ' same order.
            Dim obj As String
            For Each obj In cbTelefon1.Items
                cbTelefon2.Items.Add(obj)
                cbTelefon3.Items.Add(obj)
                cbTelefon4.Items.Add(obj)
            Next obj

            'Setzen Backcolor unsichtbar wg Optischer tbutton-Angleichung
            TabPageGeneral.BackColor = Me.BackColor
            TabPagePersonal.BackColor = Me.BackColor
            TabPageMisc.BackColor = Me.BackColor

            ' The fill comes before NurGeaenderteZurueckschreiben, so the recorded baseline is the
            ' value shown for the loaded row and not that of an empty control.
            Me.TbSuccAdrTableAdapter.Fill(Me.adraxUsrDataSet.tbSuccAdr)
            Call NurGeaenderteZurueckschreiben()

            bAddingNew = False
            Call SetButtons()
            'Positionieren im tbSuccAdr
            Call SetzUsrValue()
            DataGridView1.ForeColor = Color.Black
            SetMaxLength(Me)
        Catch oError As OleDb.OleDbException
            Beep()
            ' Shows the form name, the VB error number, the OleDb error code and the description,
            ' then closes the form because loading did not complete.
            MsgBox(Name + vbCrLf + Chr(9) + "Err " + _
                CStr(Err.Number) + vbTab + oError.ErrorCode.ToString() + vbFormFeed + Err.Description)

            If oError.ErrorCode = -2147217904 Then

            End If
            Me.Close()
        Catch ex As Exception
            Beep()
            MsgBox(Name + vbCrLf + Chr(9) + "Err " + _
                CStr(Err.Number) + vbFormFeed + Err.Description)
            Me.Close()
        End Try

    End Sub

    ' Mono schreibt beim Validieren jeden gebundenen Wert in die Zeile zurueck, auch unveraenderte (die Zeile gilt dann als
    ' geaendert, ein leeres Datum wird 01.01.0001): wie unter .NET nur zurueckschreiben, was sich seit dem Anzeigen geaendert hat
    Private pDicAngezeigt As New Dictionary(Of Binding, Object)

    ''' <summary>
    ''' Runs once per load. For each binding it turns off automatic write-back, records the
    ''' control's current property value through late-bound CallByName, and hooks the two handlers
    ''' that keep that record current and write changes back.
    ''' </summary>
    Private Sub NurGeaenderteZurueckschreiben()
        For Each b As Binding In Me.BindingContext(Me.TbSuccAdrBindingSource).Bindings
            b.FormattingEnabled = True   ' Mono uebergeht es im Konstruktor und meldet BindingComplete nur damit
            b.DataSourceUpdateMode = DataSourceUpdateMode.Never
            pDicAngezeigt(b) = CallByName(b.Control, b.PropertyName, CallType.Get)
            AddHandler b.BindingComplete, AddressOf Bindung_Abgeglichen
            AddHandler b.Control.Validating, AddressOf GebundenesFeld_Validating
        Next
    End Sub

    ' Nach jedem Anzeigen oder Zurueckschreiben: diesen Wert zeigt das Feld unveraendert
    Private Sub Bindung_Abgeglichen(ByVal sender As Object, ByVal e As BindingCompleteEventArgs)
        ' This also covers record moves: when another row is shown, its displayed value becomes
        ' the new baseline, so moving to a row does not count as an edit.
        pDicAngezeigt(e.Binding) = CallByName(e.Binding.Control, e.Binding.PropertyName, CallType.Get)
    End Sub

    Private Sub GebundenesFeld_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs)
        ' Each binding of the control is compared on its own. Object.Equals compares boxed values:
        ' a Text that is still "Meier" when focus leaves equals the stored "Meier" and nothing is
        ' written. "Meier2" triggers WriteValue, whose BindingComplete then stores "Meier2" as the
        ' new baseline.
        For Each b As Binding In CType(sender, Control).DataBindings
            If Not Object.Equals(CallByName(b.Control, b.PropertyName, CallType.Get), pDicAngezeigt(b)) Then b.WriteValue()
        Next
    End Sub

    ' Positionieren im tbSuccAdr: nach Suchbegriff sortiert auf den ersten Eintrag
    Private Sub SetzUsrValue()
        ' Sorting the bound grid sorts the underlying list, so MoveFirst lands on the lowest
        ' Suchbegriff, for example "Adler" before "Berger".
        Me.DataGridView1.Sort(SuchbegriffDataGridViewTextBoxColumn, System.ComponentModel.ListSortDirection.Ascending)
        Me.TbSuccAdrBindingSource.MoveFirst()
    End Sub

    Private Sub UserForm_Unload(ByVal sender As System.Object, _
        ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

End Class
