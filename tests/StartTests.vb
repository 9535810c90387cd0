''' <summary>
''' On fresh temp data, showing the menu with every dialog cancelled must report trial expiry, open
''' the license form and dispose the menu.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartWithoutTrialValueRunsTheExpiredPathAndEnds()
        UseTempData()
        Dim fm As New Global.tellador.fmMenu
        Dim texts = AnswerDialogs(DialogResult.Cancel, Sub() fm.Show())
        Assert.Contains(Global.a.b.c.Resources.strMsgTrialExpired, texts)
        Assert.Contains("fmLizenz", texts)
        Assert.True(fm.IsDisposed)
    End Sub

End Class
