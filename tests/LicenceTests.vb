' Tests the licence form and the info form. The constructor calls OwnRegistry, and since xUnit
' constructs the class once per test it runs before every test. Covered are an empty and a
' malformed e-mail, cancelling, a wrong key with its delay, the unchecked empty licence, and the
' versions shown in the info form.
Imports tellador

Public Class LicenceTests

    Sub New()
        OwnRegistry()
    End Sub

    <Fact>
    Public Sub RegisterRefusesAnEmptyAndAMalformedEMailAndCancelCloses()
        Dim fm As New fmLizenz, ok As Boolean
        fm.Show()
        ' With an empty e-mail, Register writes its message to the status label instead of showing
        ' a dialog.
        fm.bnRegister.PerformClick()
        Assert.Equal(Global.a.b.c.Resources.StrMsgEMailLessThan5, fm.lbStatus.Text)
        fm.tbUsrDat.Text = "keine Adresse"
        ' ValidateChildren runs the e-mail box's Validating handler, which shows one message and
        ' reports failure.
        Assert.Single(AnswerDialogs(DialogResult.OK, Sub() ok = fm.ValidateChildren()))
        Assert.False(ok)
        AnswerDialogs(DialogResult.OK, Sub() fm.bnCancel.PerformClick())
        Assert.True(fm.IsDisposed)
    End Sub

    <Fact>
    Public Sub RegisterRefusesAWrongKeyAndLocksForTwoSeconds()
        Dim fm As New fmLizenz, watch = Diagnostics.Stopwatch.StartNew()
        fm.Show()
        fm.tbUsrDat.Text = "kunde@example.com"
        ' A wrong key with comma and space separators must set the failure status.
        fm.tbUsrLic.Text = "abcde,fghij klmno,pqrst,uvwxy"
        fm.bnRegister.PerformClick()
        Assert.Equal(Global.a.b.c.Resources.StrMsgLicenseFail, fm.lbStatus.Text)
        ' PerformClick returns only after the lock, so at least 2000 ms have passed and the button
        ' is enabled again.
        Assert.True(watch.ElapsedMilliseconds >= 2000 And fm.bnRegister.Enabled)
        Assert.False(fcCheckLicense("", ""))
        fm.Close()
    End Sub

    <Fact>
    Public Sub InfoShowsTheAssemblyVersionAndClosesWithOK()
        Dim fm As New fmInfo
        fm.Show()
        ' The version box shows major and minor, the build box all four parts of the assembly
        ' version.
        Assert.Equal("3.0", fm.txVersion.Text)
        Assert.Equal("3.0.0.0", fm.txBuild.Text)
        fm.bnOK.PerformClick()
        Assert.True(fm.IsDisposed)
    End Sub

End Class
