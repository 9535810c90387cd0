Option Strict Off
Option Explicit On
Partial Public Class fmNamEingabe
    Inherits System.Windows.Forms.Form
    'Speichert, wie das Formular geschlossen wurde:
    'Durch OK-Button = False (Standard) oder
    'Durch Cancel-Button = True
    'Diese Eigenschaft wird bei Form_Load auf True gesetzt
    Private booCancel As Boolean

    Private Sub fmNamEingabe_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        'Form wurde durch Cancel-Button geschlossen
        booCancel = True

        'Keine Anrede und Suffix in Combo auswählen
        cbAnrede.SelectedIndex = -1
        cbSuffix.SelectedIndex = -1

        'Textboxen der Eingabemaske mit Inhalt der Textboxen in fmAdressBearb füllen
        'bzw. Anrede- und Suffix-Combos entsprechend setzen
        cbAnrede.Text = fmAdressBearb.AnredeComboBox.Text
        tbVorname.Text = fmAdressBearb.VornameTextBox.Text
        tbWeitereVornamen.Text = fmAdressBearb.WeitereVornamenTextBox.Text
        tbNachname.Text = fmAdressBearb.NachnameTextBox.Text
        cbSuffix.Text = fmAdressBearb.SuffixComboBox.Text
    End Sub
    Private Sub fmNamEingabe_Activated(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Activated

        cbAnrede.Focus()
    End Sub
    Private Sub fmNamEingabe_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim strSuchbegriff As String
        'Via Close-Button unten rechts geschlossen oder Cancel-Button geklickt
        If booCancel = True Then
            Exit Sub
        Else
            strSuchbegriff = fmAdressBearb.SuchbegriffComboBox.Text
            If strSuchbegriff.Length = 0 And tbVorname.TextLength = 0 And tbNachname.TextLength = 0 Then
                'Suchbegriff, Vorname und Nachname sind leer
                eventArgs.Cancel = True
                MsgBox(strMsgVornameNachnameMuss)
                Exit Sub
            End If
            'fmNamEingabe geschlossen, Ergebnis komponieren und zurueckgeben:
            fmAdressBearb.AnredeComboBox.Text = cbAnrede.Text
            fmAdressBearb.VornameTextBox.Text = tbVorname.Text
            fmAdressBearb.WeitereVornamenTextBox.Text = tbWeitereVornamen.Text
            fmAdressBearb.NachnameTextBox.Text = tbNachname.Text
            fmAdressBearb.SuffixComboBox.Text = cbSuffix.Text
        End If
    End Sub
    Private Sub bnCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bnCancel.Click
        booCancel = True
        Me.Close()
    End Sub
    Private Sub bnOK_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles bnOK.Click
        booCancel = False
        Me.Close()
    End Sub
End Class

Module QsNNamenFunktionen
    Private srmax As System.IO.StreamWriter

    Public Sub SetMaxLength(ByRef formular As Form)
        SetMaxLength(formular.Controls)
    End Sub

    'MaxLength der an Tabellenspalten gebundenen Text- und Kombinationsfelder aus der Spaltenlaenge setzen
    Private Sub SetMaxLength(ByVal ctls As Control.ControlCollection)
        For Each ctl As Control In ctls
            Dim b As Binding = ctl.DataBindings("Text")
            If b IsNot Nothing AndAlso TypeOf b.DataSource Is BindingSource AndAlso TypeOf CType(b.DataSource, BindingSource).List Is DataView Then
                Dim dt As DataTable = CType(CType(b.DataSource, BindingSource).List, DataView).Table
                Dim strField As String = b.BindingMemberInfo.BindingField
                If dt.Columns.Contains(strField) AndAlso dt.Columns(strField).MaxLength > 0 Then
                    If TypeOf ctl Is TextBoxBase Then CType(ctl, TextBoxBase).MaxLength = dt.Columns(strField).MaxLength
                    If TypeOf ctl Is ComboBox Then CType(ctl, ComboBox).MaxLength = dt.Columns(strField).MaxLength
                End If
            End If
            SetMaxLength(ctl.Controls)
        Next
    End Sub
End Module
