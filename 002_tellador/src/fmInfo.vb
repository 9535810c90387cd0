' Shows the running assembly's version in two text boxes, a short form and the full number, in a
' dialog that closes on OK.
Option Explicit On

Public Class fmInfo
    Sub New()
        InitializeComponent()
        With System.Reflection.Assembly.GetExecutingAssembly.GetName.Version
            txVersion.Text = .ToString(2)
            txBuild.Text = .ToString
        End With
    End Sub

    Private Sub fmInfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub bnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bnOK.Click
        Me.Close()
    End Sub

    Private Sub txBuild_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txBuild.TextChanged

    End Sub
End Class
