' Tests the EnKoder helper: the trial-day check that reads a start value from a registry key,
' grouping of a licence key for display, and hex-to-decimal conversion. Each trial case uses a new
' key under a test path after OwnRegistry, so cases do not see each other's values.
Imports Microsoft.Win32
Imports EvreDex

Public Class EnKoderTests

    ' Fehlender, fehlerhafter und abgelaufener (2000-01-01) Startwert unter einem eigenen Testschluessel
    <Theory>
    <InlineData(Nothing, 1)>
    <InlineData("ZZZZZ", 1)>
    <InlineData("00065", 0)>
    Public Sub TrialDaysLeftRefusesMissingMalformedAndExpiredValues(ByVal value As String, ByVal messages As Integer)
        OwnRegistry()
        ' A new GUID per case gives an empty key path that no other run has written.
        Dim path As String = "Software\telladorTest\" & Guid.NewGuid.ToString("N"), days As Integer
        ' A Nothing value leaves the key uncreated, which is the missing case.
        If value IsNot Nothing Then Registry.LocalMachine.CreateSubKey(path).SetValue("â¶", value)
        ' Each case yields -1; the missing and the malformed value raise one message each, while
        ' the third case raises none.
        Dim texts = AnswerDialogs(DialogResult.OK, Sub() days = New EnKoder().TrialDaysLeft(path))
        Assert.Equal(-1, days)
        Assert.Equal(messages, texts.Count)
    End Sub

    <Fact>
    Public Sub DisplayKeyGroupsFiveTimesFive()
        ' 25 characters become five groups of five joined by commas.
        Assert.Equal("ABCDE,FGHIJ,KLMNO,PQRST,UVWXY", New EnKoder().DisplayKey("ABCDEFGHIJKLMNOPQRSTUVWXY"))
        ' From 35 characters only the first 25 are grouped.
        Assert.Equal("AAAAA,AAAAA,AAAAA,AAAAA,AAAAA", New EnKoder().DisplayKey(New String("A"c, 35)))
    End Sub

    <Fact>
    Public Sub HexToDecimalStopsAtANonHexCharacter()
        ' Hex 65 is 6 × 16 + 5 = 101; leading zeros add nothing.
        Assert.Equal("101", New EnKoder().HexToDecimal("00065"))
        ' Conversion stops at "G", and the result is then an empty string rather than the value of
        ' the leading "0".
        Assert.Equal("", New EnKoder().HexToDecimal("0G"))
    End Sub

End Class
