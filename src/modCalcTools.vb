''' <summary>
''' Collects standalone helpers: sequential management numbers with a letter-and-digits suffix,
''' thousands-separator formatting, probes that report whether a string converts to Integer, Double
''' or Date, nearest-year date and month lookup, mail-header date parsing, Double-to-Long rounding
''' under a named fraction mode, uppercase hex SHA-256 and SHA-1 digests, and millimetre-to-twip
''' conversion. getFraction dispatches to the three rounding functions and getNearMonth reuses
''' getNearDate; no other function calls another, and no state is shared.
''' </summary>
Module modCalcTools

    ''' <summary>
    ''' sNowUnderNo must hold one letter followed by four digits, and the digits are converted
    ''' implicitly, so non-numeric text throws. Example: with prefix "E", "A0042" gives "EA0043",
    ''' and "A9999" rolls to "EB0001" with the counter restarting at 1, not 0. Only "Z9999" is
    ''' rejected.
    ''' </summary>
    Friend Function getNextNo4Digit(ByVal sHeadNo As String, ByVal sNowUnderNo As String) As String

        Dim cNextHeadNo As Char
        Dim sNextUnderNo As String
        Dim iNextInt As Integer

        cNextHeadNo = sNowUnderNo.Substring(0, 1)
        iNextInt = sNowUnderNo.Substring(1, 4)

        If iNextInt = 9999 Then
            If cNextHeadNo = "Z" Then
                Throw New Exception("管理Noの割当が限界を超えました。" + sHeadNo + sNowUnderNo)
            Else
                ' Moves to the next character code, so "A" becomes "B"; only "Z" is treated as the
                ' end of the series.
                cNextHeadNo = Chr(Asc(cNextHeadNo) + 1)
            End If
            iNextInt = 1
        Else
            iNextInt = iNextInt + 1
        End If

        sNextUnderNo = cNextHeadNo & iNextInt.ToString.PadLeft(4, "0")

        getNextNo4Digit = sHeadNo & sNextUnderNo

    End Function

    ''' <summary>
    ''' Same scheme with a three-digit counter: "C999" rolls over to "D001" and "Z999" throws.
    ''' </summary>
    Friend Function getNextNo3Digit(ByVal sHeadNo As String, ByVal sNowUnderNo As String) As String

        Dim cNextHeadNo As Char
        Dim sNextUnderNo As String
        Dim iNextInt As Integer

        cNextHeadNo = sNowUnderNo.Substring(0, 1)
        iNextInt = sNowUnderNo.Substring(1, 3)

        If iNextInt = 999 Then
            If cNextHeadNo = "Z" Then
                Throw New Exception("管理Noの割当が限界を超えました。" + sHeadNo + sNowUnderNo)
            Else
                cNextHeadNo = Chr(Asc(cNextHeadNo) + 1)
            End If
            iNextInt = 1
        Else
            iNextInt = iNextInt + 1
        End If

        sNextUnderNo = cNextHeadNo & iNextInt.ToString.PadLeft(3, "0")

        getNextNo3Digit = sHeadNo & sNextUnderNo

    End Function

    ''' <summary>
    ''' Peels three characters off the right on each pass and prefixes a comma. Example -1234567:
    ''' ",567" leaves "-1234", then ",234,567" leaves "-1", giving "-1,234,567".
    ''' </summary>
    Friend Function getInCommaNumber(ByVal lNumber As Long) As String

        Dim sResult As String = ""
        Dim sTemp As String = ""

        sTemp = lNumber.ToString

        Do Until sTemp.Length <= 3

            ' A remaining "-" plus three digits must not be split, otherwise -123456 would come
            ' out as "-,123,456" instead of "-123,456".
            If sTemp.Length = 4 And sTemp.Substring(0, 1) = "-" Then
                Exit Do
            End If

            sResult = sTemp.Substring(sTemp.Length - 3) & sResult
            sTemp = sTemp.Substring(0, sTemp.Length - 3)
            sResult = "," & sResult

        Loop

        sResult = sTemp & sResult

        getInCommaNumber = sResult

    End Function

    ''' <summary>
    ''' True means CInt accepts the text, which is looser than an integer literal: "1.5" passes
    ''' because CInt rounds it, while out-of-range or non-numeric text returns False.
    ''' </summary>
    Friend Function isInt32(ByVal sValue As String) As Boolean

        Try
            Dim sResult As String
            sResult = CInt(sValue)
            isInt32 = True
        Catch ex As Exception
            isInt32 = False
        End Try

    End Function
    Friend Function isDbl(ByVal sValue As String) As Boolean

        Try
            Dim sResult As String
            sResult = CDbl(sValue)
            isDbl = True
        Catch ex As Exception
            isDbl = False
        End Try

    End Function
    Friend Function isDate(ByVal sValue As String) As Boolean

        Try
            Dim datVal As Date
            datVal = CDate(sValue)
            isDate = True
        Catch ex As Exception
            isDate = False
        End Try

    End Function

    ''' <summary>
    ''' Builds the month and day in the current year and compares its whole-day distance from now
    ''' with the same date a year earlier and a year later, returning the closest as yyyy/MM/dd.
    ''' Example: on 20 December with month 1 and day 5, next year's 5 January is about 16 days away
    ''' and wins. A day that does not exist in the current year, such as 29 February in a non-leap
    ''' year, throws from CDate.
    ''' </summary>
    Friend Function getNearDate(ByVal iMonth As Integer, ByVal iDay As Integer) As String

        Dim currentPoint As Date = CDate(Year(Now()) & "/" & iMonth & "/" & iDay)
        Dim lastYear As Date = DateAdd(DateInterval.Year, -1, currentPoint)
        Dim nextYear As Date = DateAdd(DateInterval.Year, 1, currentPoint)

        Dim lastYearDif As Long = Math.Abs(DateDiff(DateInterval.Day, Now, lastYear))
        Dim currentPointDif As Long = Math.Abs(DateDiff(DateInterval.Day, Now, currentPoint))
        Dim nextYearDif As Long = Math.Abs(DateDiff(DateInterval.Day, Now, nextYear))

        Dim datePoint As Long
        Dim nearDate As Date

        ' Strict comparisons mean ties favour the current year, then last year over next year.
        If lastYearDif < currentPointDif Then
            datePoint = lastYearDif
            nearDate = lastYear
        Else
            datePoint = currentPointDif
            nearDate = currentPoint
        End If

        If nextYearDif < datePoint Then
            nearDate = nextYear
        End If

        getNearDate = Year(nearDate) & "/" & Month(nearDate).ToString.PadLeft(2, "0") & "/" & DateAndTime.Day(nearDate).ToString.PadLeft(2, "0")

    End Function

    ''' <summary>
    ''' Uses the 1st of the month as the reference day, so in November a month of 2 yields February
    ''' of the next year.
    ''' </summary>
    Friend Function getNearMonth(ByVal iMonth As Integer) As String

        Dim nearDate As String = getNearDate(iMonth, 1)

        getNearMonth = Date.Parse(nearDate).ToString("yyyy/MM")

    End Function

    ''' <summary>
    ''' Leading spaces and everything from the first "(" are dropped before Date.Parse, so a
    ''' trailing zone comment is ignored. On a parse failure the result is the default Date value.
    ''' The trimming runs outside the Try, so Nothing input throws.
    ''' </summary>
    Friend Function getMailDate(ByVal sDateString As String) As Date

        getMailDate = New Date

        While sDateString.StartsWith(" ")
            sDateString = sDateString.Substring(sDateString.IndexOf(" ") + 1)
        End While
        If sDateString.IndexOf("(") >= 0 Then
            sDateString = sDateString.Substring(0, sDateString.IndexOf("("))
        End If

        Try
            getMailDate = Date.Parse(sDateString)
        Catch ex As Exception
            getMailDate = Nothing
        End Try

    End Function

    ''' <summary>
    ''' Any mode other than the two exact labels, including empty or Nothing, falls through to
    ''' rounding half away from zero.
    ''' </summary>
    Friend Function getFraction(ByVal dValue As Double, ByVal sFractionType As String) As Long

        If sFractionType = "切り捨て" Then
            getFraction = getCutOffDoubleToLong(dValue)
        ElseIf sFractionType = "切り上げ" Then
            getFraction = getCountUpDoubleToLong(dValue)
        Else
            ' 四捨五入の場合（デフォルト)
            getFraction = getRoundingOffDoubleToLong(dValue)
        End If

    End Function

    Friend Function getRoundingOffDoubleToLong(ByVal dValue As Double) As Long

        ' Values beyond the Long range throw OverflowException here.
        Dim iResult As Long = Fix(dValue)
        ' The fractional part carries the sign of dValue, so 2.5 becomes 3 and -2.5 becomes -3,
        ' while 2.4 stays 2.
        Dim dResult As Double = dValue - iResult
        If dResult > 0 Then
            If dResult >= 0.5 Then
                iResult = iResult + 1
            End If
        Else
            If dResult <= -0.5 Then
                iResult = iResult - 1
            End If
        End If

        getRoundingOffDoubleToLong = iResult

    End Function

    Friend Function getCutOffDoubleToLong(ByVal dValue As Double) As Long

        getCutOffDoubleToLong = Fix(dValue)

    End Function
    ''' <summary>
    ''' Rounds away from zero rather than toward positive infinity: 2.1 gives 3 and -2.1 gives -3.
    ''' </summary>
    Friend Function getCountUpDoubleToLong(ByVal dValue As Double) As Long

        Dim iResult As Long = Fix(dValue)
        Dim dResult As Double = dValue - iResult

        If dResult > 0 Then
            iResult = iResult + 1
        ElseIf dResult < 0 Then
            iResult = iResult - 1
        End If

        getCountUpDoubleToLong = iResult

    End Function

    ''' <summary>
    ''' Encoding.Default depends on the machine, so non-ASCII input can hash differently where the
    ''' code page differs. Each byte becomes two uppercase hex digits, giving 64 characters.
    ''' </summary>
    Friend Function getSHA256HashCode(ByVal sKey As String) As String

        Dim hash As Byte()
        Dim b As Byte
        Dim sbHash As New String("")
        Dim bKey As Byte()

        bKey = System.Text.Encoding.Default.GetBytes(sKey)
        Dim sha256cs As New System.Security.Cryptography.SHA256Managed()
        hash = sha256cs.ComputeHash(bKey)

        For Each b In hash
            ' Padding is needed because Hex returns a single digit for bytes below 16.
            sbHash += Hex(b).ToString.PadLeft(2, "0")
        Next

        getSHA256HashCode = sbHash.ToString

    End Function

    Friend Function getSha1HashCode(ByVal sKey As String) As String

        Dim bKey As Byte()
        Dim hash As Byte()
        Dim sb As New String("")
        Dim b As Byte

        ' 文字列からバイト型配列へ変換
        bKey = System.Text.Encoding.Default.GetBytes(sKey)
        Dim md5CSP As New System.Security.Cryptography.SHA1Managed()
        ' Same encoding and hex format as getSHA256HashCode but using SHA-1, giving 40 characters.
        hash = md5CSP.ComputeHash(bKey)

        ' バイト型配列から16進文字列へ変換
        For Each b In hash
            sb += Hex(b).ToString.PadLeft(2, "0")
        Next

        getSha1HashCode = sb.ToString

    End Function

    ''' <summary>
    ''' Divides 1440 twips per inch by 25.4 mm per inch. The Double result is converted to Integer
    ''' with banker's rounding, so 10 mm gives 567.
    ''' </summary>
    Friend Function cnvMmToTwip(ByVal iMm As Integer) As Integer

        cnvMmToTwip = 1440 * iMm / 25.4

    End Function

End Module
