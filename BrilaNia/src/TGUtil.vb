Imports System.Text
Imports System.Security.Cryptography

Public Class TGUtil
#Region " GLOBAL "

    ''' <summary>
    ''' Returns the culture name of the calling thread, such as "th-TH". If reading the culture
    ''' throws, the result falls back to "en-US".
    ''' </summary>
    Public Shared Function GetCurrentCulture() As String
        Try
            Return Threading.Thread.CurrentThread.CurrentCulture.ToString()
        Catch ex As Exception
            Return "en-US"
        End Try
    End Function

    ''' <summary>
    ''' CreateSpecificCulture turns a neutral name such as "th" into a specific culture such as
    ''' "th-TH". The change applies only to the current thread, and every parse and format below
    ''' that uses CurrentCulture follows it. An unknown name returns False and leaves the culture
    ''' unchanged.
    ''' </summary>
    Public Shared Function SetCurrentCulture(ByVal sCultureName As String) As Boolean
        Try
            Threading.Thread.CurrentThread.CurrentCulture = Globalization.CultureInfo.CreateSpecificCulture(sCultureName)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

#End Region

    Public Shared Function GetCalendarType() As String
        'ดูจาก CultureInfo.CurrentCulture.DateTimeFormat.Calendar.ToString
        Dim sCalendar As String = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.Calendar.ToString.ToLower
        ' Calendar.ToString gives the calendar's type name, so a Thai Buddhist calendar contains
        ' "thai" and yields "th". Any other calendar, Gregorian or not, yields "en".
        If InStr(sCalendar, LCase("thai")) > 0 Then
            Return "th"
        ElseIf InStr(sCalendar, LCase("gregorian")) > 0 Then
            Return "en"
        Else
            Return "en"
        End If


    End Function
    ''' <summary>
    ''' ดูจาก CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
    ''' </summary>
    Public Shared Function GetShortDateFormat(Optional ByVal bTime As Boolean = False) As String
        'เอาจาก CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
        '.en-US>> M/d/yyyy
        '.th-TH>> d/M/yyyy

        Dim sDateFormat As String

        Try
            sDateFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortDatePattern
            ' Only the first character of the culture's pattern is checked. "M/d/yyyy" becomes
            ' "MM/dd/yyyy", "d/M/yyyy" becomes "dd/MM/yyyy", and a pattern led by "y" becomes
            ' "yyyy/MM/dd". In a .NET custom format, "/" is replaced by the culture's date
            ' separator when formatting.
            If UCase(Mid(sDateFormat, 1, 1)) = UCase("Y") Then
                sDateFormat = "yyyy/MM/dd"
            ElseIf UCase(Mid(sDateFormat, 1, 1)) = UCase("M") Then
                sDateFormat = "MM/dd/yyyy"
            Else
                sDateFormat = "dd/MM/yyyy"
            End If

            ' The 24-hour time part is appended after whichever date order was chosen. For
            ' example, "dd/MM/yyyy" becomes "dd/MM/yyyy HH:mm:ss".
            If bTime Then sDateFormat = sDateFormat & " HH:mm:ss"
            Return sDateFormat
        Catch ex As Exception
            Return "dd/MM/yyyy"
        End Try

    End Function
    ''' <summary>
    ''' ดูจาก CultureInfo.CurrentCulture.DateTimeFormat.LongDatePattern
    ''' </summary>
    Public Shared Function GetLongDateFormat(Optional ByVal bTime As Boolean = False) As String
        'เอาจาก CultureInfo.CurrentCulture.DateTimeFormat.LongDatePattern
        '.en-US>> MMMM d, yyyy 'ตัวอย่าง ประกาศวันที่ March 25, 2009
        ',th-TH >>d MMMMM yyyy
        Dim sDateFormat As String 'Get Long Date Pattern


        Try
            sDateFormat = System.Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongDatePattern

            ' Patterns that start with a weekday name ("dddd") also start with "d", so they fall
            ' into the day-first branch. The weekday is dropped from the returned format.
            If UCase(Mid(sDateFormat, 1, 1)) = UCase("Y") Then
                sDateFormat = "yyyy MMMM dd"
            ElseIf UCase(Mid(sDateFormat, 1, 1)) = UCase("M") Then
                sDateFormat = "MMMM d, yyyy"
            Else
                sDateFormat = "d MMMM yyyy"
            End If
            If bTime Then sDateFormat = sDateFormat & " HH:mm:ss"
            Return sDateFormat
        Catch ex As Exception
            Return "d MMMM yyyy"
        End Try

    End Function
#Region " DATE & TIME"
    ''' <summary>
    ''' Parsing follows the current culture, so "28/02/2009" passes under a day-first culture but
    ''' fails under "en-US". A Nothing argument throws on ToString, which is caught, so the result
    ''' is False.
    ''' </summary>
    Public Shared Function IsDate(ByVal dt As Object) As Boolean
        Try
            DateTime.Parse(dt.ToString())

            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function
    ''' <summary>
    ''' The time of day is dropped, and the date is set to day 1 of the parsed month. Unparseable
    ''' input returns Nothing, which for a DateTime is DateTime.MinValue.
    ''' </summary>
    Public Shared Function ToDateFOM(ByVal dt As Object) As DateTime
        'First Of Month
        Try
            Dim d = DateTime.Parse(dt.ToString())

            Return DateSerial(Year(d), Month(d), 1)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    Public Shared Function ToDateEOM(ByVal dt As Object) As DateTime
        'End Of Month 
        Try
            Dim d = DateTime.Parse(dt.ToString())

            ' DateSerial rolls month 13 into January of the next year. For a date in December
            ' 2009, DateSerial(2009, 13, 1) is 2010-01-01, and one day less is 2009-12-31. Leap
            ' years come out right the same way (February 2024 gives the 29th).
            Return DateSerial(Year(d), Month(d) + 1, 1).AddDays(-1)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Any parse failure, including Nothing input, returns DateTime.MinValue instead of throwing.
    ''' Callers must compare against MinValue to detect a bad date.
    ''' </summary>
    Public Shared Function ToDateTime(ByVal sDateIn As String) As DateTime
        'maybe 
        '28/02/2009
        '02/28/2009

        Try
            Dim dt As DateTime
            dt = DateTime.Parse(sDateIn.ToString)

            Return dt
        Catch ex As Exception
            Dim dt As DateTime = DateTime.MinValue
            Return dt
        End Try
    End Function
    Public Shared Function ToDateTime(ByVal sDateIn As String, ByVal sFormat As String) As DateTime
        Dim oCultureInfo As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentCulture


        Try

            Dim dt As DateTime

            ' The input must match sFormat exactly under the current culture, apart from extra
            ' whitespace allowed by AllowWhiteSpaces. Any mismatch returns MinValue.
            dt = DateTime.ParseExact(sDateIn, sFormat, oCultureInfo, Globalization.DateTimeStyles.AllowWhiteSpaces)
            Return dt
        Catch ex As Exception
            Dim dt As DateTime = DateTime.MinValue
            Return dt
        End Try

    End Function

    Public Shared Function ToDateTime(ByVal sDateIn As String, ByVal sFormat As String, ByVal sCultureName As String) As DateTime
        ' The culture is built before the Try block. An unknown culture name therefore throws to
        ' the caller instead of returning MinValue.
        Dim oCultureInfo As New System.Globalization.CultureInfo(sCultureName)


        Try

            Dim dt As DateTime

            dt = DateTime.ParseExact(sDateIn, sFormat, oCultureInfo, Globalization.DateTimeStyles.AllowWhiteSpaces)
            Return dt
        Catch ex As Exception
            Dim dt As DateTime = DateTime.MinValue
            Return dt
        End Try

    End Function
#Region " DATEFORMAT"
    Public Shared Function ToDateFormat(ByVal oDateIn As Object, ByVal sFormat As String) As String
        Dim result As String = ""
        ' Or evaluates both sides, which is harmless here because IsDBNull(Nothing) is False.
        ' Nothing and DBNull both give an empty string.
        If oDateIn Is Nothing Or IsDBNull(oDateIn) Then Return result
        Try
            ' Only a boxed DateTime is formatted. A date held as a string or any other type
            ' returns "". An invalid format string is caught and also returns "".
            If TypeOf oDateIn Is DateTime Then
                result = CType(oDateIn, DateTime).ToString(sFormat)

            End If
            Return result
        Catch ex As Exception
            Return result
        End Try
    End Function
    Public Shared Function ToDateFormat(ByVal oDateIn As Object, ByVal sFormat As String, ByVal sCultureName As String) As String
        Dim result As String = ""
        If oDateIn Is Nothing Or IsDBNull(oDateIn) Then Return result
        Try
            If TypeOf oDateIn Is DateTime Then
                ' Here the culture is built inside the Try block, so an unknown culture name
                ' yields "" rather than an exception.
                Dim oCultureInfo As New System.Globalization.CultureInfo(sCultureName)
                result = CType(oDateIn, DateTime).ToString(sFormat, oCultureInfo)

            End If
            Return result
        Catch ex As Exception
            Return result
        End Try
    End Function
#End Region

#Region " DATEQT"
    ''' <summary>
    ''' Builds a SQL date literal. For example, "28/02/2009" under a day-first culture becomes
    ''' '2009-02-28' with single quotes. Input that fails to parse yields the bare word Null, so the
    ''' result can be placed into SQL text either way.
    ''' </summary>
    Public Shared Function ToDateQT(ByVal sDateIn As String) As String
        'ใส่ single qoute กับ convert เป็นค่า เพื่อนำไป update ลง database
        'ให้ได้ Q กรอบ คือ ‘2009-12-31'
        'maybe 
        '28/02/2009
        '02/28/2009

        Dim sSQLDate As String = "'"

        Dim dt As DateTime
        Dim result As String = ""

        ' Formatting with "en-US" keeps the Gregorian year in the literal even when the current
        ' culture uses a Buddhist calendar. Parsing still follows the current culture.
        Dim culture As New System.Globalization.CultureInfo("en-US")
        Try
            dt = DateTime.Parse(sDateIn.ToString)

            result = sSQLDate & dt.ToString("yyyy-MM-dd", culture) & sSQLDate
            Return result
        Catch ex As Exception
            result = "Null"
            Return result
        End Try
    End Function
    Public Shared Function ToDateQT(ByVal sDateIn As String, ByVal sQT As String) As String
        'ใส่ single qoute กับ convert เป็นค่า เพื่อนำไป update ลง database
        'ให้ได้ Q กรอบ คือ '2009-12-31'
        'maybe 
        '28/02/2009
        '02/28/2009

        Dim dt As DateTime
        Dim result As String = ""

        Dim culture As New System.Globalization.CultureInfo("en-US")
        Try
            dt = DateTime.Parse(sDateIn.ToString)

            result = sQT & dt.ToString("yyyy-MM-dd", culture) & sQT
            Return result
        Catch ex As Exception
            ' On failure the quote string is not applied, so the caller always gets the unquoted
            ' word Null.
            result = "Null"
            Return result
        End Try
    End Function


    Public Shared Function ToDateQT(ByVal sDateIn As String, ByVal sQT As String, ByVal sFormat As String, ByVal sCultureName As String) As String
        'ใส่ single qoute กับ convert เป็นค่า เพื่อนำไป update ลง database
        'ให้ได้ Q กรอบ คือ ‘2009-12-31'
        'maybe 
        '28/02/2009
        '02/28/2009


        Dim result As String = ""
        Dim dt As DateTime
        ' Both cultures are created before the Try block. An unknown sCultureName therefore throws
        ' instead of returning "Null".
        Dim oCultureInfo As New System.Globalization.CultureInfo(sCultureName)

        Dim culture As New System.Globalization.CultureInfo("en-US")
        Try

            ' The input is read with the caller's format and culture, but the output is always
            ' written as yyyy-MM-dd in the Gregorian calendar.
            dt = DateTime.ParseExact(sDateIn, sFormat, oCultureInfo, Globalization.DateTimeStyles.AllowWhiteSpaces)

            result = sQT & dt.ToString("yyyy-MM-dd", culture) & sQT
            Return result
        Catch ex As Exception
            result = "Null"
            Return result
        End Try
    End Function

#End Region

    ''' <summary>
    ''' Returns {years, months, days} between two dates. It counts whole years first, moves the
    ''' start date forward by them, then does the same for whole months and finally days.
    ''' Unparseable input, or a start date later than the end date, returns {-1, -1, -1}.
    ''' </summary>
    Public Shared Function CalcAge(ByVal oBeginDate As Object, ByVal oEndDate As Object) As Integer()
        Dim d1 As DateTime
        Dim d2 As DateTime

        Dim MaxPeriod As Integer
        Dim iMM As Integer
        Dim iDD As Integer

        Try
            d1 = DateTime.Parse(oBeginDate.ToString)
            d2 = DateTime.Parse(oEndDate.ToString)


        Catch ex As Exception
            Return {-1, -1, -1}
        End Try
        'ถ้าวันที่ BeginDate มากกว่า EndDate ไม่ต้องคิด

        'เอาจำนวนปีมาก่อน

        '   เพิ่ม error handling
        If d1 > d2 Then
            Return {-1, -1, -1}
        End If

        Try
            ' The difference in years can be one too many when the anniversary has not yet come in
            ' the end year. The check below removes that extra year.
            MaxPeriod = d2.Year - d1.Year
            'งั้นลอง เริ่มจาก BeginDate บวก MaxPeriod
            If DateAdd(DateInterval.Year, MaxPeriod, d1) > d2 Then
                'กรณีนี้วันที่ DayDate เกิน EndDate แล้ว ให้ลบจำนวนปีออก 1 (อายุยังไม่ถึง)
                MaxPeriod = MaxPeriod - 1
            End If

            'ทด
            d1 = DateAdd(DateInterval.Year, MaxPeriod, d1)

            'เอา เดือน บวกเข้าไป จน
            iMM = DateDiff(DateInterval.Month, d1, d2)

            ' DateDiff by month counts month boundaries crossed, not whole months. If adding that
            ' count overshoots the end date, one month is taken off. DateAdd clamps to the month's
            ' last day, so the 31st plus one month lands on February 28 or 29.
            If DateAdd(DateInterval.Month, iMM, d1) > d2 Then
                iMM = iMM - 1 'หาเกิน 1 เดือน ให้ -1 ออก
            End If

            'ทด
            d1 = DateAdd(DateInterval.Month, iMM, d1)

            ' After the year and month steps, at most a month remains, so this is the leftover day
            ' count.
            iDD = DateDiff(DateInterval.Day, d1, d2)


            If DateAdd(DateInterval.Day, iDD, d1) > d2 Then
                iDD = iDD - 1 ' หาเกิน 1 วัน ให้ -1

            End If

            ' Example: begin 2000-03-15, end 2024-02-10. The year step gives 24, trimmed to 23,
            ' and the start moves to 2023-03-15. The month step gives 11, trimmed to 10, and the
            ' start moves to 2024-01-15. Days come to 26, so the result is {23, 10, 26}.
            Return {MaxPeriod, iMM, iDD}
        Catch ex As Exception
            'error ให้ return ค่าผิดพลาด -1
            Return {-1, -1, -1}
        End Try


    End Function
#End Region

    ''' <summary>
    ''' Wraps the text in single quotes and doubles every embedded single quote, so O'Neil becomes
    ''' 'O''Neil'. It produces the same output as SingleQT.
    ''' </summary>
    Public Shared Function ToDblQT(ByVal sText As String) As String
        Dim sDblQT As String = "'"

        Return sDblQT & Replace(sText, sDblQT, sDblQT & sDblQT) & sDblQT

    End Function

    Public Shared Function SingleQT(ByVal sText As String) As String
        Dim sSingleQT As String = "'"

        Return sSingleQT & Replace(sText, sSingleQT, sSingleQT & sSingleQT) & sSingleQT

    End Function


    ''' <summary>
    ''' NumberStyles.Any accepts the current culture's currency symbol, group separators,
    ''' parentheses, a sign and an exponent. A Nothing value throws on ToString and returns False.
    ''' </summary>
    Public Shared Function IsNumeric(ByVal oValue As Object) As Boolean

        ' 250153 เพิ่ม isNumeric
        Try
            Double.Parse(oValue.ToString, Globalization.NumberStyles.Any)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' The input is trimmed and parsed with the same rules as IsNumeric. Anything unparseable,
    ''' including Nothing, returns 0.
    ''' </summary>
    Public Shared Function ToDouble(ByVal sNumber As String) As Double
        Try
            Return Double.Parse(sNumber.Trim, Globalization.NumberStyles.Any)
        Catch ex As Exception
            Return 0.0
        End Try
    End Function

    ''' <summary>
    ''' Integer.Parse allows a decimal point only if every digit after it is zero. "12.00" gives 12,
    ''' but "12.5" and values out of the Integer range fail and return 0.
    ''' </summary>
    Public Shared Function ToInteger(ByVal sNumber As String) As Integer

        Try
            Return Integer.Parse(sNumber.Trim, Globalization.NumberStyles.Any)
        Catch ex As Exception
            Return 0
        End Try

    End Function
    ''' <summary>
    ''' Rounds half away from zero to pDigit decimals without the Round function. Str and Val always
    ''' use "." regardless of locale, which is why the text step works in any culture.
    ''' </summary>
    Public Shared Function RoundMe(ByVal pNumber As Double, ByVal pDigit As Integer) As Double
        'Purpose: Rounds Number to specified number of decimal places


        Dim lNumberOfLeadingZeros As Double = 0
        Dim lMultipler As Double = 0
        Dim lTempNumber As Double = 0
        Dim lTextNumber As String = ""

        lMultipler = 10 ^ pDigit

        ' Half a unit of the last kept digit is added with the number's own sign. For example,
        ' 2.346 with 2 digits becomes 2.351, which times 100 is 235.1. Likewise -2.346 becomes
        ' -235.1.
        If pNumber < 0 Then
            lNumberOfLeadingZeros = (-0.5 / lMultipler)
        Else
            lNumberOfLeadingZeros = (0.5 / lMultipler)
        End If

        'First increment the number by .005 then multiple it by 100
        'so there is no need to worry about using the Round() VBA function
        lTempNumber = (pNumber + lNumberOfLeadingZeros) * lMultipler

        'Chop off decimal points by converting the
        'number to string and back using Val()
        lTextNumber = Trim(Str(lTempNumber))

        ' Cutting the string at the decimal point truncates toward zero. So "235.1" becomes "235"
        ' and "-235.1" becomes "-235", which divided back gives 2.35 and -2.35.
        If InStr(lTextNumber, ".") > 0 Then
            lTextNumber = Mid(lTextNumber, 1, InStr(lTextNumber, ".") - 1)
        End If

        lTempNumber = Val(lTextNumber)

        'Finally divide the number by 100 to get
        'the original number with 2 decimal places
        RoundMe = lTempNumber / lMultipler
    End Function
    ''' <summary>
    ''' pDigit is reset to 0 before use, so the result is always a whole number whatever digit count
    ''' is passed.
    ''' </summary>
    Public Shared Function RoundUp(ByVal pNumber As Double, ByVal pDigit As Integer) As Double
        'Purpose: Rounds Number up, away from zero, to the next whole number.

        Dim lMultipler As Double = 0
        Dim lTempNumber As Double = 0
        Dim lTextNumber As String = ""

        'กำหนดทศนิยม = 0 เพื่อปัดรวม
        pDigit = 0

        lMultipler = 10 ^ pDigit

        If pNumber < 0 Then
            ' Floor for negatives and Ceiling for positives both move away from zero. For example,
            ' 2.1 gives 3 and -2.1 gives -3.
            lTempNumber = Math.Floor(pNumber * lMultipler)
        Else
            lTempNumber = Math.Ceiling(pNumber * lMultipler)
        End If

        'Chop off decimal points by converting the
        'number to string and back using Val()
        lTextNumber = Trim(Str(lTempNumber))

        If InStr(lTextNumber, ".") > 0 Then
            lTextNumber = Mid(lTextNumber, 1, InStr(lTextNumber, ".") - 1)
        End If

        lTempNumber = Val(lTextNumber)

        RoundUp = lTempNumber / lMultipler
    End Function
    ''' <summary>
    ''' Multiplies by 10^pDigit, cuts the decimal text and divides back, which truncates toward
    ''' zero. For example, 2.349 with 2 digits gives 2.34, and -2.349 gives -2.34.
    ''' </summary>
    Public Shared Function TruncateMe(ByVal pNumber As Double, ByVal pDigit As Integer) As Double
        'Purpose: Truncates Number to pDigit decimal places in any locale

        Dim lMultipler As Double = 0
        Dim lTempNumber As Double = 0
        Dim lTextNumber As String = ""

        lMultipler = 10 ^ pDigit
        lTempNumber = pNumber * lMultipler

        'Chop off decimal points by converting the
        'number to string and back using Val()
        lTextNumber = Trim(Str(lTempNumber))
        If InStr(lTextNumber, ".") > 0 Then
            lTextNumber = Mid(lTextNumber, 1, InStr(lTextNumber, ".") - 1)
        End If
        lTempNumber = Val(lTextNumber)

        TruncateMe = lTempNumber / lMultipler
    End Function
    Public Shared Function QtyFormat(ByVal pQty As Double, Optional ByVal pTrimBlank As String = "Y", Optional ByVal pZeroBlank As String = "Y") As String
        'Purpose:  format qty to string  (if qty =  25.00  will display to string = > "25 " 
        'pTrimBlank : ต้องการ remove blank หรือไม่ เพื่อให้ display สวยงาม Y / N
        'pZeroBlank : ถ้า qty =  0  ต้องการ display blank หรือไม่  Y / N
        Dim lIntPos As Long = 0
        Dim lIntVal As Long = 0

        'ถ้าจะ blank เลขศูนย์ และคำนวณได้ 0 ให้ เซ็ท พัมป์ เป็น "" (blank)
        If pZeroBlank = "Y" And pQty = 0 Then
            ' With pZeroBlank "Y", zero prints as an empty string. With any other value, zero
            ' falls through and prints "0" followed by two spaces.
            Return ""
        End If

        'หาตำแหน่งของ จุดทศนิยม (มันเป็นตำแหน่งที่ built-in mid สามารถเก็บค่าได้)
        lIntPos = InStr("" & pQty, ".")

        ' The decimal point is looked for in the number's default string form. A whole value such
        ' as 25 has none and prints as "25" with two trailing spaces. Larger whole values get
        ' grouping, so 1234 prints as "1,234" with two trailing spaces.
        If lIntPos = 0 Then
            Return Format(pQty, "#,##0") & "  "
        Else
            'เอาค่าจำนวนเต็ม มาก่อน
            lIntVal = CInt(Mid("" & pQty, 1, lIntPos - 1))

            'ถ้าปริมาณ = จำนวนเต็มเฉยๆ empty qty ให้ print คั่น 2 cols เพื่อประหยัดที่ ในหน้ากระดาษ
            'ด้วย blank 2 ช่อง ต่อท้าย
            'ถ้าเป็นเศษ print 2 ตำแหน่ง
            If pQty - lIntVal = 0 Then
                Return Format(pQty, "#,##0") & "  "
            End If

            ' Fractional quantities print with exactly two decimals and no trailing blanks. For
            ' example, 25.5 prints as "25.50" and 25.126 as "25.13".
            Return Format(pQty, "#,##0.00")
        End If


    End Function
    ''' <summary>
    ''' Spells a positive amount in Thai words. Integer-part words go into aBath slots from 1
    ''' upward, satang words into slots 11 and 12, and the closing word into slot 13. All slots are
    ''' then joined in order.
    ''' </summary>
    Public Shared Function ThaiBaht(ByVal pamt As Double) As String
        Dim lAmt As String = ""
        Dim lIntLen As Integer = 0
        Dim lVal As Integer = 0
        Dim lPos As Integer = 0
        Dim i As Integer = 0
        Dim aNumber() As String = New String(10) {}
        Dim aDecimal() As String = New String(10) {}
        Dim aDecStr() As String = New String(5) {}
        Dim aBath() As String = New String(20) {}


        Try
            ' Zero or a negative amount returns an empty string, so the closing-word logic below
            ' only ever sees positive amounts.
            If pamt <= 0 Then
                Return ""
            End If
            ' The amount is fixed to two decimals. lIntLen is the count of integer digits, being
            ' the length minus the point and two decimals.
            lAmt = Trim(Format(pamt, "##########0.00"))
            lIntLen = Len(lAmt) - 3
            For i = 1 To 20
                aBath(i) = ""
            Next

            aNumber(1) = "หนึ่ง"
            aNumber(2) = "สอง"
            aNumber(3) = "สาม"
            aNumber(4) = "สี่"
            aNumber(5) = "ห้า"
            aNumber(6) = "หก"
            aNumber(7) = "เจ็ด"
            aNumber(8) = "แปด"
            aNumber(9) = "เก้า"

            aDecimal(1) = "บาท"
            aDecimal(2) = "สิบ"
            aDecimal(3) = "ร้อย"
            aDecimal(4) = "พัน"
            aDecimal(5) = "หมื่น"
            aDecimal(6) = "แสน"
            aDecimal(7) = "ล้าน"

            aDecStr(1) = "สตางค์"
            aDecStr(2) = "เอ็ด"
            aDecStr(3) = "ยี่"
            aDecStr(4) = "ถ้วน"

            ' Each integer digit is mapped by its place p, counted from the right. For p of 7 or
            ' less, the place word is aDecimal(p). A zero digit adds nothing except at p = 7,
            ' which still emits the million word.
            For i = 1 To lIntLen
                lVal = CInt(Mid(lAmt, i, 1))
                If lVal = 0 Then
                    aBath(i) = ""
                    If lIntLen - i + 1 = 7 Then
                        aBath(i) = aDecimal(7)
                    End If
                Else
                    ' Places above a million reuse the tens and hundreds words by subtracting 6.
                    ' Place 8 maps to 2 and place 9 maps to 3, and the million word at place 7
                    ' joins the two halves.
                    If lIntLen - i + 1 > 7 Then
                        lPos = lIntLen - i - 5
                    Else
                        lPos = lIntLen - i + 1
                    End If


                    aBath(i) = aNumber(lVal) & aDecimal(lPos)
                    ' In the tens place, a one is spoken as the tens word alone, and a two uses
                    ' the special prefix held in aDecStr(3).
                    If lVal = 1 And lPos = 2 Then    'หนึ่งใน หลัก สิบ ลด เป็นสิบ
                        aBath(i) = aDecimal(2)
                    End If
                    If lVal = 2 And lPos = 2 Then   ' สอง ในหลักสิบ
                        aBath(i) = aDecStr(3) & aDecimal(lPos)
                    End If

                    ' In the units place, only the digit word is used. A one after a non-zero tens
                    ' digit takes the alternate form in aDecStr(2), as in 21 or 31.
                    If lPos = 1 Then
                        aBath(i) = aNumber(lVal)
                        If lVal = 1 And lIntLen > 1 Then 'เอ็ด
                            If Mid(lAmt, i - 1, 1) <> "0" Then
                                aBath(i) = aDecStr(2)
                            End If

                        End If
                    End If

                    ' The million place is handled like the units place: a one after a non-zero
                    ' digit above it takes the same alternate form, followed by the million word.
                    If lPos = 7 Then
                        aBath(i) = aNumber(lVal) & aDecimal(lPos)
                        If lVal = 1 And lIntLen > 7 Then 'เอ็ด
                            If Mid(lAmt, i - 1, 1) <> "0" Then
                                aBath(i) = aDecStr(2) & aDecimal(lPos)
                            End If
                        End If
                    End If
                End If

            Next

            ' The baht word is added to the last integer slot only when the integer part is
            ' non-zero. So 0.50 has no baht word.
            If Int(pamt) > 0 Then aBath(lIntLen) = aBath(lIntLen) & aDecimal(1)

            ' The two decimal digits are spelled with the same tens and units rules into slots 11
            ' and 12. Example: 21.50 gives the words for twenty, the alternate one, baht, fifty
            ' and satang.
            lAmt = Mid(lAmt, lIntLen + 2, 2)
            lIntLen = Len(lAmt)
            For i = 1 To lIntLen
                lVal = CInt(Mid(lAmt, i, 1))
                If lVal = 0 Then
                    aBath(i + 10) = ""
                Else
                    lPos = lIntLen - i + 1
                    aBath(i + 10) = aNumber(lVal) & aDecimal(lPos)

                    If (lVal = 1) And (lPos = 2) Then
                        aBath(i + 10) = aDecimal(2)
                    End If

                    If (lVal = 2) And (lPos = 2) Then
                        aBath(i + 10) = aDecStr(3) & aDecimal(lPos)
                    End If
                    If lPos = 1 Then
                        If (lVal = 1) And (Int(Val(Mid(lAmt, i - 1, 1))) <> 0) Then
                            aBath(i + 10) = aDecStr(2)
                        Else
                            aBath(i + 10) = aNumber(lVal)
                        End If
                    End If

                End If
            Next

            ' Slot 13 takes one of two closing words: aDecStr(4) when the satang part is 00, and
            ' aDecStr(1) otherwise.
            If pamt <> 0 Then
                If Val(lAmt) = 0 Then
                    aBath(13) = aDecStr(4)
                Else
                    aBath(13) = aDecStr(1)
                End If
            End If

            lAmt = ""
            For i = 1 To 20
                lAmt = lAmt & aBath(i)
            Next
            Return lAmt
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Spells a positive amount in English, reading the integer digits in groups of three from the
    ''' left. Cents are appended as "And nn/100", or "Only" when there are none.
    ''' </summary>
    Public Shared Function EngBaht(ByVal pamt As Double) As String
        Dim lAmt As String = ""
        Dim lIntLen As Integer = 0
        Dim lVal As Integer = 0
        Dim lPos As Integer = 0
        Dim i As Integer = 0
        Dim lTemp As String = ""
        Dim aNumber() As String = New String(30) {}
        Dim aDecimal() As String = New String(10) {}
        Dim aDecStr() As String = New String(5) {}
        Dim aBath() As String = New String(20) {}
        Dim aBath2() As String = New String(5) {}



        Try
            If pamt <= 0 Then
                Return ""
            End If

            ' The amount is fixed to two decimals. The format allows up to ten integer digits, and
            ' "Billion" is the largest group word defined.
            lAmt = Trim(Format(pamt, "#########0.00"))
            lIntLen = Len(lAmt) - 3
            For i = 1 To 20
                aBath(i) = ""
            Next

            aNumber(1) = "One "
            aNumber(2) = "Two "
            aNumber(3) = "Three "
            aNumber(4) = "Four "
            aNumber(5) = "Five "
            aNumber(6) = "Six "
            aNumber(7) = "Seven "
            aNumber(8) = "Eight "
            aNumber(9) = "Nine "
            aNumber(10) = "Ten "
            aNumber(11) = "Eleven "
            aNumber(12) = "Twelve "
            aNumber(13) = "Thirteen "
            aNumber(14) = "Fourteen "
            aNumber(15) = "Fifteen "
            aNumber(16) = "Sixteen "
            aNumber(17) = "Seventeen "
            aNumber(18) = "Eighteen "
            aNumber(19) = "Nineteen "
            ' Tens words are stored at 20 plus the tens digit, so "Twenty" is at 22. Indexes 20
            ' and 21 stay empty, and 10 to 19 hold the teens that are looked up directly by value.
            aNumber(22) = "Twenty "
            aNumber(23) = "Thirty "
            aNumber(24) = "Forty "
            aNumber(25) = "Fifty "
            aNumber(26) = "Sixty "
            aNumber(27) = "Seventy "
            aNumber(28) = "Eighty "
            aNumber(29) = "Ninety "


            aDecimal(1) = "Hundred "
            aDecimal(2) = "Thousand "
            aDecimal(3) = "Million "
            aDecimal(4) = "Billion "

            aBath2(1) = "And "
            aBath2(2) = "/100"
            aBath2(3) = "Only"

            i = 1

            While i <= lIntLen
                lVal = CInt(Mid(lAmt, i, 1))
                ' lPos gives the position inside a three-digit group. A value of 0 is a hundreds
                ' digit, 2 a tens digit and 1 a units digit.
                lPos = (lIntLen - i + 1) Mod 3 'ตำแหน่งเลขหลัก
                If lPos = 1 AndAlso lVal <> 0 Then
                    aBath(i) = aNumber(lVal)
                End If

                If lPos = 0 Then
                    ' A group of "000" is skipped whole, so it gets no group word. For example,
                    ' 1000000 reads "One Million Only".
                    If Int(Val(Mid(lAmt, i, 3))) = 0 Then
                        i = i + 3
                        Continue While
                    Else
                        If lVal = 0 Then
                            i = i + 1
                            Continue While
                        Else
                            aBath(i) = aNumber(lVal) & aDecimal(1)
                            lPos = 2
                            i = i + 1
                        End If
                    End If
                End If

                If lPos = 2 Then
                    lVal = CInt(Mid(lAmt, i, 2))
                    If lVal <> 0 Then
                        If lVal < 20 Then
                            aBath(i) = aNumber(lVal)
                        Else
                            ' A two-digit value of 20 or more becomes a tens word plus an optional
                            ' unit word. For example, 34 gives aNumber(23) plus aNumber(4), that
                            ' is "Thirty Four ".
                            lPos = Fix(lVal / 10)
                            aBath(i) = aNumber(20 + lPos)
                            lVal = CInt(Mid(lAmt, i + 1, 1))
                            If lVal <> 0 Then aBath(i) = aBath(i) & aNumber(lVal)

                        End If

                    End If

                    lPos = 1
                    i = i + 1

                End If

                If lIntLen - i + 1 = 1 Then
                    aBath(i) = aBath(i) & ""
                End If

                ' A group word is added when the remaining digit count is 4, 7 or 10. Example:
                ' 1234.05 gives "One Thousand Two Hundred Thirty Four And 05/100".
                If lIntLen - i + 1 = 4 Then
                    aBath(i) = aBath(i) & aDecimal(2)
                End If

                If lIntLen - i + 1 = 7 Then
                    aBath(i) = aBath(i) & aDecimal(3)
                End If

                If lIntLen - i + 1 = 10 Then
                    aBath(i) = aBath(i) & aDecimal(4)
                End If
                If lPos = 1 Then i = i + 1
            End While

            lAmt = Mid(lAmt, lIntLen + 2, 2)

            ' With a zero integer part the fraction stands alone as "nn/100" in slot 13. Otherwise
            ' it goes into slot 12 prefixed by "And ".
            If Int(Val(lAmt)) = 0 Then
                aBath(13) = aBath2(3)
            Else
                If Fix(pamt) = 0 Then 'เศษกับเศษ 2 หลัก
                    aBath(13) = lAmt & aBath2(2)
                Else
                    aBath(12) = aBath2(1) & lAmt & aBath2(2)
                End If

            End If

            lTemp = ""

            For i = 1 To 13
                lTemp = lTemp & aBath(i)
            Next
            Return lTemp
        Catch ex As Exception
            Return ""
        End Try

    End Function

    ''' <summary>
    ''' Encrypts UTF-8 text with DES and returns it as Base64. The key is the first 8 characters of
    ''' sKey8, which must encode to exactly 8 bytes or the encryptor throws. The IV is fixed and
    ''' must match the one in Decrypt.
    ''' </summary>
    Public Shared Function Encrypt(ByVal sText As String, ByVal sKey8 As String) As String

        Dim myIV() As Byte = New Byte() {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        Dim bytKey() As Byte = New Byte(-1) {}


        Try
            ' Convert the string into a byte array.


            bytKey = System.Text.Encoding.UTF8.GetBytes(Left(sKey8, 8))
            ' DESCryptoServiceProvider defaults to CBC mode with PKCS7 padding, so the output is
            ' always a whole number of 8-byte blocks.
            Dim des As New DESCryptoServiceProvider()
            Dim inputByteArray As Byte() = Encoding.UTF8.GetBytes(sText)

            '2. write the byte array into a memory stream and create a Cryptostream 
            'that is tied to the memory stream. The Cryptostream will encrypt 
            'Return d byte array into the memory stream

            'Write the stream into a memory stream
            Dim ms As New System.IO.MemoryStream
            Dim cs As New System.Security.Cryptography.CryptoStream(ms, des.CreateEncryptor(bytKey, myIV), System.Security.Cryptography.CryptoStreamMode.Write)
            'Encrypt it 
            cs.Write(inputByteArray, 0, inputByteArray.Length)
            ' FlushFinalBlock writes the padded last block. Without it the final partial block
            ' would be missing from the stream.
            cs.FlushFinalBlock()

            'Set the return value Then to Base64String

            Return Convert.ToBase64String(ms.ToArray)
        Catch ex As Exception
            ' Unlike Decrypt, any failure here is rethrown to the caller.
            Throw
        End Try
    End Function

    ''' <summary>
    ''' Reverses Encrypt using the same key rule and IV. Any failure returns an empty string,
    ''' including bad Base64, a wrong key or bad padding.
    ''' </summary>
    Public Shared Function Decrypt(ByVal sText As String, ByVal sKey8 As String) As String

        Dim myIV() As Byte = New Byte() {&H12, &H34, &H56, &H78, &H90, &HAB, &HCD, &HEF}
        Dim bytKey() As Byte = New Byte(-1) {}

        ' sText is read before the Try block, so Nothing input throws instead of returning "". The
        ' array is replaced by the decoded bytes below.
        Dim inputByteArray(sText.Length) As Byte
        Try
            bytKey = System.Text.Encoding.UTF8.GetBytes(Left(sKey8, 8))
            Dim des As New DESCryptoServiceProvider()

            'Write the stream into a memory stream
            inputByteArray = Convert.FromBase64String(sText)
            Dim ms As New System.IO.MemoryStream
            Dim cs As New System.Security.Cryptography.CryptoStream(ms, des.CreateDecryptor(bytKey, myIV), System.Security.Cryptography.CryptoStreamMode.Write)
            cs.Write(inputByteArray, 0, inputByteArray.Length)
            cs.FlushFinalBlock()

            Dim result As String = System.Text.Encoding.UTF8.GetString(ms.ToArray)
            Return result
        Catch ex As Exception
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Returns the MD5 digest of the UTF-8 bytes as 32 lowercase hex characters, two per byte from
    ''' "x2".
    ''' </summary>
    Public Shared Function MD5Hash(ByVal strToHash As String) As String
        Dim md5Obj As New Security.Cryptography.MD5CryptoServiceProvider
        Dim bytesToHash() As Byte = System.Text.Encoding.UTF8.GetBytes(strToHash)

        bytesToHash = md5Obj.ComputeHash(bytesToHash)

        Dim strResult As String = ""

        For Each b As Byte In bytesToHash
            strResult &= b.ToString("x2")
        Next

        Return strResult

    End Function

    ''' <summary>
    ''' Returns the SHA-1 digest of the UTF-8 bytes as 40 lowercase hex characters.
    ''' </summary>
    Public Shared Function SHA1Hash(ByVal strToHash As String) As String
        Dim sha1Obj As New Security.Cryptography.SHA1CryptoServiceProvider
        Dim bytesToHash() As Byte = System.Text.Encoding.UTF8.GetBytes(strToHash)

        bytesToHash = sha1Obj.ComputeHash(bytesToHash)

        Dim strResult As String = ""

        For Each b As Byte In bytesToHash
            strResult &= b.ToString("x2")
        Next

        Return strResult

    End Function

    ''' <summary>
    ''' Returns an unbiased value in 0 to maxValue-1 from a cryptographic generator. maxValue must
    ''' be positive, since zero fails in the Mod.
    ''' </summary>
    Private Shared Function SecureNext(ByVal maxValue As Integer) As Integer
        Dim buffer(3) As Byte
        ' limit is the largest multiple of maxValue that fits in a UInteger. For maxValue 26, the
        ' remainder is 21, so limit is 4294967274, which is exactly 26 × 165191049.
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod CUInt(maxValue))
        Dim value As UInteger
        Using rng As New RNGCryptoServiceProvider
            ' Draws at or above limit are thrown away. Every residue then covers the same number
            ' of values, so each result is equally likely.
            Do
                rng.GetBytes(buffer)
                value = BitConverter.ToUInt32(buffer, 0)
            Loop While value >= limit
        End Using
        Return CInt(value Mod CUInt(maxValue))
    End Function

    Public Shared Function RandomAlphaString(ByVal Length As Integer, ByVal Lowercase As Boolean) As String
        Dim builder As New StringBuilder
        Dim ch As Char
        For i As Integer = 0 To Length - 1
            ' Adds 0 to 25 to character code 65, giving "A" to "Z". A Length of 0 or less returns
            ' an empty string.
            ch = Convert.ToChar(65 + SecureNext(26))
            builder.Append(ch)
        Next
        If Lowercase = True Then Return builder.ToString.ToLower
        Return builder.ToString
    End Function

    Public Shared Function RandomSpecialString(ByVal Length As Integer, ByVal Lowercase As Boolean) As String
        Dim numbers() As String = {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9"}
        Dim smallCaps() As String = {"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z"}
        Dim largeCaps() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}
        Dim specialChars() As String = {"@", "#", "$", "%", "&", "*", "+", "=", "?", "!", ".", ","}
        ' The pool is 10 digits, 26 letters in one case and 12 symbols, 48 entries in all. Each
        ' output character is drawn from it independently.
        Dim totalSet As New List(Of String)(numbers)
        If Lowercase = True Then
            totalSet.AddRange(smallCaps)
        Else
            totalSet.AddRange(largeCaps)
        End If
        totalSet.AddRange(specialChars)
        Dim result As String = String.Empty
        Dim str As Integer = SecureNext(totalSet.Count)
        For i As Integer = 0 To Length - 1
            str = SecureNext(totalSet.Count)
            result &= totalSet.Item(str).ToString
        Next
        Return result
    End Function

    ''' <summary>
    ''' Checks a 13-character Thai ID number. It multiplies digits 1 to 12 by weights 13 down to 2,
    ''' then compares (11 - sum Mod 11) Mod 10 with the last digit. Mod binds tighter than
    ''' subtraction in VB.
    ''' </summary>
    Public Shared Function CheckPID(ByVal sPID As String) As Boolean
        'ตรวจสอบรหัสบัตรประชาชน
        'ใส่พาร์ม เป็นบัตร เลข 13 หลัก
        '1-2345-67890-12-3

        Dim i As Integer
        Dim j As Integer

        ' Only the length is tested. Val turns a non-digit character into 0, so such characters
        ' take part in the sum as zero.
        If sPID.Length <> 13 Then Return False

        j = 0
        For i = 1 To 12
            j = j + Val(Mid(sPID, i, 1)) * (14 - i)
        Next

        ' Example: "1234567890123" sums to 352. 352 Mod 11 is 0, and 11 Mod 10 is 1, which does
        ' not match the last digit 3, so the result is False.
        If Val(Mid(sPID, sPID.Length, 1)) <> ((11 - j Mod 11) Mod 10) Then
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' Builds a WHERE fragment that requires every word to appear in pField. For example, "ab cd"
    ''' on Name gives Name LIKE '%ab%' AND Name LIKE '%cd%'.
    ''' </summary>
    Public Shared Function BuildSqlSearch(ByVal pField As String, ByVal pStr As String, Optional ByVal pDelim As String = " ") As String
        'แยกคำ ( pStr ) โดยใช้ pDelim (ค่าเริ่มต้น ด้วย blank) แล้วสร้างเงื่อนไข like (ใส่ เปอร์เซน ทั้งซ้าย และขวา ของ like)
        Dim lStr As String = ""
        Dim k As Integer = 0
        Dim aQuery As String = ""

        lStr = Replace(pStr, "'", "")
        ' Single quotes are removed first. If nothing is left, "(1=1)" is returned so the fragment
        ' can still be joined into a WHERE clause.
        If Len(lStr) = 0 Then
            Return "(1=1)"
        End If

        ' Consecutive delimiters produce empty words, which become LIKE '%%'. The terms are not
        ' wrapped in parentheses, so a caller mixing them with OR must add its own.
        Dim sArray() As String = Split(lStr, pDelim)
        aQuery = ""
        For k = 0 To UBound(sArray)
            If aQuery = "" Then
                aQuery = pField & " LIKE '%" & sArray(k) & "%'"
            Else
                aQuery = aQuery & " AND " & pField & " LIKE '%" & sArray(k) & "%'"
            End If
        Next

        Return aQuery
    End Function

#Region " DATE & TIME "
    ''' <summary>
    ''' Behaves the same as the one-argument ToDateTime: current-culture parse, with MinValue
    ''' returned on failure.
    ''' </summary>
    Public Shared Function StrToDate(ByVal sDateIn As String) As DateTime
        Try
            Dim dt As DateTime
            dt = DateTime.Parse(sDateIn.ToString)

            Return dt
        Catch ex As Exception
            Dim dt As DateTime = DateTime.MinValue
            Return dt
        End Try
    End Function
    ''' <summary>
    ''' Behaves the same as the two-argument ToDateTime: an exact match in the current culture, with
    ''' MinValue returned on failure.
    ''' </summary>
    Public Shared Function StrToDate(ByVal sDateIn As String, ByVal sFormat As String) As DateTime
        Dim oCultureInfo As System.Globalization.CultureInfo = System.Globalization.CultureInfo.CurrentCulture


        Try

            Dim dt As DateTime

            dt = DateTime.ParseExact(sDateIn, sFormat, oCultureInfo, Globalization.DateTimeStyles.AllowWhiteSpaces)
            Return dt
        Catch ex As Exception
            Dim dt As DateTime = DateTime.MinValue
            Return dt
        End Try

    End Function

#End Region

    Public Shared Function StrToNum(ByVal sNumber As String) As Double
        Try
            Return Double.Parse(sNumber.Trim, Globalization.NumberStyles.Any)
        Catch ex As Exception
            Return 0.0
        End Try
    End Function

End Class
