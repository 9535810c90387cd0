Option Explicit On

Public Class fmInfo
    Sub New()
        InitializeComponent()
        txVersion.Text = My.Application.Info.Version.ToString(2)
        txBuild.Text = My.Application.Info.Version.ToString
    End Sub

    Private Sub fmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        Me.Close()
    End Sub

    Private Sub txBuild_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txBuild.TextChanged

    End Sub
End Class
