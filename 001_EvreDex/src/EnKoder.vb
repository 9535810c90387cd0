' Derives key strings from a password and works out the remaining trial days from a start value
' stored in the registry. EnKode hashes the input through MD5StringHash and keeps a fixed
' 25-character slice, and DisplayKey formats such a key into comma-separated groups of five, using
' MinValue to shorten the last group. TrialDaysLeft reads a value under HKLM, removes marker
' substrings and converts the rest with HexToDecimal. It then reads the number either as a packed
' date or as a day count from the base date, and returns the days left in a 30-day window or -1.
' Apart from the constants, the class keeps no state between calls.
Imports System.Security.Cryptography
Imports System.Text

Public Class EnKoder

    Public Const RegPathHKLM As String = "Software\Tellador\Tellador 3.0"
    Public Const RegKeyExpd As String = "Expd"
    Public Const RegValExpdPrefix As String = "F0B7"
    Public Const RegValExpdSufx As String = "D3E1"
    Public Const BasisDat As Date = #12/31/1899#

    ''' <summary>
    ''' Takes characters 3 to 27 of the 32-character hex hash, so the key is always 25 characters
    ''' long.
    ''' </summary>
    Public Function EnKode(ByVal Pwd As String) As String
        Dim Key As String = ""
        Key = MD5StringHash(Pwd)
        Return Key.Substring(3, 25)
    End Function

    ''' <summary>
    ''' Upper-cases the password, trims its spaces and repeats it to exactly 25 characters. It then
    ''' maps each character through the table and a copy of the table rotated left by two.
    ''' </summary>
    Public Function EnKode_Old(ByVal Pwd As String) As String
        Dim ZeichenCode As String
        Dim TmpPwd As String = ""
        Dim ZeichenTmp As String
        Dim Tmp As StringBuilder
        Dim PwdTmpBase As String
        Dim TmpPwdMaxLen As Byte = 25
        Tmp = New StringBuilder
        Tmp.Append("L¤²ôh")
        Tmp.Append("6£³õi")
        Tmp.Append("7¤´ôj")
        Tmp.Append("Aép¸")
        Tmp.Append("E¿÷÷l")
        Tmp.Append("^ñ¹ò°")
        Tmp.Append("PÊú÷º")
        Tmp.Append("TÀñ÷")

        PwdTmpBase = Tmp.ToString
        ' The rotation means a character found at index n in PwdTmpBase is replaced by the
        ' character two positions further on, wrapping at the end.
        ZeichenTmp = PwdTmpBase.Substring(2, PwdTmpBase.Length - 2)
        ZeichenTmp &= PwdTmpBase.Substring(0, 2)

        If Pwd.Length = 0 Then
            Pwd = ""
        End If
        Pwd = Pwd.ToUpper.Trim(CType(" ", Char()))
        ' Doubles and cuts the password until it holds 25 characters, so a 10-character input
        ' becomes its first 25 characters repeated.
        Do While Pwd.Length < TmpPwdMaxLen
            Pwd = Pwd + Pwd
            Pwd = Left(Pwd, 25)
        Loop
        Dim i As Int16
        Dim startwert As Int16
        Dim Zeichen As String
        Dim zeichenkette As StringBuilder
        zeichenkette = New StringBuilder
        For i = 0 To Pwd.Length - 1
            Zeichen = Pwd.Substring(i, 1)
            startwert = CShort(PwdTmpBase.IndexOf(Zeichen))
            If startwert < 0 Then
                ' A character not in the table gets an index from its position instead: for i = 0
                ' that is 225 modulo one less than the table length.
                startwert = CShort(Math.Pow((i + 15), 2) Mod (ZeichenTmp.Length - 1))
                zeichenkette.Append(ZeichenTmp.Substring(startwert, 1))
            Else
                zeichenkette.Append(ZeichenTmp.Substring(startwert, 1))
            End If
        Next
        ZeichenCode = zeichenkette.ToString
        EnKode_Old = Right(ZeichenCode, TmpPwdMaxLen)
    End Function

    Public Function MD5StringHash(ByVal Pwd As String) As String
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider
        Dim dataPwd As Byte()
        Dim result As String = ""
        Dim countv As String = ""
        ' The password is encoded as ASCII before hashing, so the result depends only on those
        ' bytes.
        dataPwd = System.Text.Encoding.ASCII.GetBytes(Pwd)
        Dim hash As Byte() = md5.ComputeHash(dataPwd)

        ' Each of the 16 hash bytes adds two hex characters.
        For counth As Integer = 0 To hash.Length - 1
            countv = Conversion.Hex(hash(counth))
            If Len(countv) = 1 Then countv = "1" + countv
            result += countv
        Next

        Return result
    End Function

    Public Function DisplayKey(ByVal Key As String) As String
        Dim ReturnString As String = ""
        Dim ShortCounter As Int16
        Dim i As Int16
        Dim intUBound As Int16
        Dim tmpString As String = ""
        tmpString = ""
        ' Only the first 25 characters can be shown, because the loop builds at most five groups
        ' of five.
        If Key.Length > 30 Then
            Key = Key.Substring(0, 30)
        End If
        For ShortCounter = 0 To 4
            i = ShortCounter * 5
            ' A comma follows each group before the fifth. For a 12-character key the result is
            ' "AAAAA,BBBBB,CC,".
            If i >= Key.Length Then Exit For
            intUBound = (Key.Length - i)
            tmpString &= Key.Substring(i, MinValue(5, intUBound))
            If ShortCounter < 4 Then
                tmpString &= ","
            End If
        Next
        Return tmpString
    End Function

    Public Function MinValue(ByVal Wert As Double, ByVal Max As Double) As Double
        Try
            If Wert < Max Then
                MinValue = Wert
            Else : MinValue = Max
            End If
        Catch ex As Exception
            MsgBox("" & CStr(Err.Number) & vbCrLf & Err.Description)
        End Try
    End Function

    ''' <summary>
    ''' Reads the string as uppercase hex. For example, "1A" gives 1*16 + 10 = 26. Any other
    ''' character returns "", and an empty input returns "0".
    ''' </summary>
    Public Function HexToDecimal(ByVal HexString As String) As String
        Dim ReturnString As String = ""
        Dim DecVal As Integer = 0
        Dim ShortVal As Short
        Dim i As Int16
        For i = 0 To HexString.Length - 1
            ShortVal = CShort("0123456789ABCDEF".IndexOf(HexString.Substring(i, 1)))
            If ShortVal < 0 Then
                Return ReturnString
            End If
            DecVal += ShortVal * (16 ^ (HexString.Length - 1 - i))
        Next
        Return DecVal.ToString
    End Function

    Public Function TrialDaysLeft(ByVal Expd As String) As Integer
        Dim strStartDat As String = Nothing
        Dim AuthDat As String
        Dim StartDat As Date
        Dim decStartDat As Integer
        Dim strDecStartDat As String
        Dim IsHex As Boolean = False
        Dim DaysLeft As Integer

        Dim ExpdKey As Microsoft.Win32.RegistryKey = My.Computer.Registry.LocalMachine.OpenSubKey(Expd)
        If ExpdKey IsNot Nothing Then
            strStartDat = CStr(ExpdKey.GetValue("â¶", ""))
        End If
        ' In VB, Nothing compares equal to "", so a missing key or value becomes an empty string
        ' before the length test.
        Select Case strStartDat
            Case Is = ""
                strStartDat = ""
                Exit Select
        End Select
        Select Case strStartDat.Length
            Case Is = 0
                MsgBox("Kein gültiger Startwert gefunden!", vbCritical)
                Return -1
        End Select
        ' After the markers are removed, a 5-character remainder selects the packed-date form; any
        ' other length is read as a day count.
        AuthDat = strStartDat.Replace("Bij", "").Replace("@i°", "")
        Select Case AuthDat.Length
            Case Is = 5
                IsHex = True
            Case Else : IsHex = False

        End Select
        strDecStartDat = HexToDecimal(AuthDat)
        If IsHex = True Then
            ' Five hex digits can reach 1048575, so seven-digit results are rejected; the
            ' day-count form allows at most five digits.
            Select Case strDecStartDat.Length
                Case Is > 6
                    MsgBox("Sie haben eine ungültige Lizenzdatei, bitte wenden Sie sich mit dieser und Ihrer Anmeldenummer (unter Hilfe/Anmeldenummer) an Tellador, um eine neue Lizenzdatei zu erhalten.", vbCritical)
                    Return -1
            End Select
        Else
            Select Case strDecStartDat.Length
                Case Is > 5
                    MsgBox("Sie haben eine ungültige Lizenzdatei, bitte wenden Sie sich mit dieser und Ihrer Anmeldenummer (unter Hilfe/Anmeldenummer) an Tellador, um eine neue Lizenzdatei zu erhalten.", vbCritical)
                    Return -1
            End Select
        End If
        Select Case strDecStartDat.Length
            Case Is > 0
                decStartDat = CInt(strDecStartDat)
            Case Else
                MsgBox("Sie haben eine ungültige Lizenzdatei, bitte wenden Sie sich mit dieser und Ihrer Anmeldenummer (unter Hilfe/Anmeldenummer) an Tellador, um eine neue Lizenzdatei zu erhalten.", vbCritical)
                Return -1
        End Select

        If IsHex = True Then
            Try
                Dim YearVal As Short
                Dim MonthVal As Short
                Dim DayVal As Short
                Dim Start As Int32
                ' Adding 20000000 turns yyMMdd into yyyyMMdd. For example, hex 3D103 is 250115,
                ' which becomes 20250115 and then 15 January 2025.
                Start = decStartDat + 20000000
                With Start.ToString
                    YearVal = CShort(.Substring(0, 4))
                    MonthVal = CShort(.Substring(4, 2))
                    DayVal = CShort(.Substring(6, 2))
                End With
                StartDat = DateSerial(YearVal, MonthVal, DayVal)
            Catch ex As Exception
                MsgBox("Sie haben eine ungültige Lizenzdatei, bitte wenden Sie sich mit dieser und Ihrer Anmeldenummer (unter Hilfe/Anmeldenummer) an Tellador, um eine neue Lizenzdatei zu erhalten.", vbCritical)
                Return -1
            End Try
        Else
            ' The non-hex form counts days from 31 December 1899, the same date as BasisDat.
            StartDat = DateAdd(DateInterval.Day, CDbl(decStartDat), #12/31/1899#)
        End If
        ' The end of the window is the start date plus 30 days. A start of today gives 30, and a
        ' start 31 days ago gives -1, which the range check then rejects.
        DaysLeft = DateDiff(DateInterval.Day, Now.Date, (DateAdd(DateInterval.Day, 30, StartDat)), FirstDayOfWeek.Sunday)
        If DaysLeft >= 0 And DaysLeft <= 30 Then
            Return DaysLeft
        End If
        Return -1
    End Function

End Class
