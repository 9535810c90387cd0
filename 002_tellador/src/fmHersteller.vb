''' <summary>
''' Lets the user pick a tbHersteller entry and writes its value to My.Settings.HerstellerNr as the
''' selection changes after loading, while Cancel puts back the value saved at load.
''' </summary>
Public Class fmHersteller
    Dim bLoad As Boolean
    Dim sHerstellerNr As String


    Private Sub fmHersteller_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Set before Fill so that selection events raised while filling and preselecting the list
        ' leave the setting untouched.
        bLoad = True
        sHerstellerNr = My.Settings.HerstellerNr
        Me.TbHerstellerTableAdapter.Fill(Me.GarrimexDataSet.tbHersteller)
        Me.liHersteller.Focus()
        Try
            ' An empty setting or a failed SelectedValue assignment leaves the list with nothing
            ' selected.
            If My.Settings.HerstellerNr.Length = 0 Then Me.liHersteller.SelectedIndex = -1 : Exit Try
            Me.liHersteller.SelectedValue = My.Settings.HerstellerNr
        Catch ex As Exception
            Me.liHersteller.SelectedIndex = -1
        Finally
            bLoad = False
        End Try

    End Sub

    Private Sub liHersteller_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles liHersteller.SelectedIndexChanged
        If Not bLoad And Me.liHersteller.SelectedValue IsNot Nothing Then
            My.Settings.HerstellerNr = Me.liHersteller.SelectedValue
        End If
    End Sub

    Private Sub bnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnClose.Click
        Me.Close()
    End Sub

    Private Sub bnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnCancel.Click
        ' Undoes the changes the selection handler has already written.
        My.Settings.HerstellerNr = sHerstellerNr
        Me.Close()
    End Sub


End Class
