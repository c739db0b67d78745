Imports System.Globalization
Imports System.Threading
Imports Xunit

Public Class TGUtilTests
    Public Sub New()
        ' xUnit builds a new instance for every test, so this resets the culture to en-US before
        ' each one, and a test that switches to th-TH or ja-JP cannot change what the next test
        ' expects.
        TGUtil.SetCurrentCulture("en-US")
    End Sub

    <Fact>
    Public Sub CultureAndDatePatternsFollowTheCurrentCulture()
        Assert.Equal("en-US", TGUtil.GetCurrentCulture())
        ' Expected to be "en" under en-US and "th" once th-TH is set below.
        Assert.Equal("en", TGUtil.GetCalendarType())
        Assert.Equal("MM/dd/yyyy", TGUtil.GetShortDateFormat())
        ' Passing True adds " HH:mm:ss" to the date pattern; the long pattern under th-TH is
        ' expected to take the same suffix.
        Assert.Equal("MM/dd/yyyy HH:mm:ss", TGUtil.GetShortDateFormat(True))

        ' True means the name was accepted, and every getter after it must already reflect the new
        ' culture.
        Assert.True(TGUtil.SetCurrentCulture("th-TH"))
        Assert.Equal("th-TH", TGUtil.GetCurrentCulture())
        Assert.Equal("th", TGUtil.GetCalendarType())
        Assert.Equal("dd/MM/yyyy", TGUtil.GetShortDateFormat())
        Assert.Equal("d MMMM yyyy", TGUtil.GetLongDateFormat())
        Assert.Equal("d MMMM yyyy HH:mm:ss", TGUtil.GetLongDateFormat(True))

        Assert.True(TGUtil.SetCurrentCulture("ja-JP"))
        Assert.Equal("yyyy/MM/dd", TGUtil.GetShortDateFormat())
        Assert.Equal("yyyy MMMM dd", TGUtil.GetLongDateFormat())

        ' Clone gives a culture whose DateTimeFormat can be changed. Its name stays "en-US", so
        ' GetLongDateFormat can only return the custom pattern by reading the thread's live
        ' culture object, not by looking the culture up by name.
        Dim monthFirst = CType(CultureInfo.CreateSpecificCulture("en-US").Clone(), CultureInfo)
        monthFirst.DateTimeFormat.LongDatePattern = "MMMM d, yyyy"
        Thread.CurrentThread.CurrentCulture = monthFirst
        Assert.Equal("MMMM d, yyyy", TGUtil.GetLongDateFormat())
    End Sub

    <Fact>
    Public Sub UnknownCultureIsRefusedAndTheCurrentOneKept()
        ' An unknown name gives False rather than an exception, and the culture set by the
        ' constructor stays in force.
        Assert.False(TGUtil.SetCurrentCulture("xx-NOWHERE"))
        Assert.Equal("en-US", TGUtil.GetCurrentCulture())
    End Sub

    <Fact>
    Public Sub DatesAreParsedOrGiveMinValue()
        Dim feb28 As New DateTime(2009, 2, 28)
        Assert.True(TGUtil.IsDate("02/28/2009"))
        ' Under en-US the text is read month first, and 28 is not a month.
        Assert.False(TGUtil.IsDate("28/02/2009"))
        Assert.Equal(feb28, TGUtil.ToDateTime("02/28/2009"))
        ' Text that cannot be parsed gives DateTime.MinValue rather than an exception, so callers
        ' test for MinValue.
        Assert.Equal(DateTime.MinValue, TGUtil.ToDateTime("not a date"))
        Assert.Equal(feb28, TGUtil.ToDateTime("28/02/2009", "dd/MM/yyyy"))
        ' With a pattern given, the text must fit that pattern; an ISO date does not fit
        ' dd/MM/yyyy.
        Assert.Equal(DateTime.MinValue, TGUtil.ToDateTime("2009-02-28", "dd/MM/yyyy"))
        ' Under th-TH the year is Buddhist: 2552 is 2009.
        Assert.Equal(feb28, TGUtil.ToDateTime("28/02/2552", "dd/MM/yyyy", "th-TH"))
        Assert.Equal(feb28, TGUtil.StrToDate("02/28/2009"))
        ' Empty text gives MinValue, the same failure value that ToDateTime gives.
        Assert.Equal(DateTime.MinValue, TGUtil.StrToDate(""))
        Assert.Equal(feb28, TGUtil.StrToDate("28/02/2009", "dd/MM/yyyy"))
        ' 31/02 fits the pattern's shape but is no real date, so it also gives MinValue.
        Assert.Equal(DateTime.MinValue, TGUtil.StrToDate("31/02/2009", "dd/MM/yyyy"))
    End Sub

    <Fact>
    Public Sub FirstAndEndOfMonth()
        Assert.Equal(New DateTime(2008, 2, 1), TGUtil.ToDateFOM("02/17/2008"))
        ' 2008 is a leap year, so the month end for 17 February is the 29th.
        Assert.Equal(New DateTime(2008, 2, 29), TGUtil.ToDateEOM("02/17/2008"))
        Assert.Equal(New DateTime(2009, 12, 31), TGUtil.ToDateEOM(New DateTime(2009, 12, 5)))
        ' Text that cannot be parsed gives MinValue instead of a month boundary.
        Assert.Equal(DateTime.MinValue, TGUtil.ToDateFOM("nonsense"))
        Assert.Equal(DateTime.MinValue, TGUtil.ToDateEOM("nonsense"))
    End Sub

    <Fact>
    Public Sub ToDateFormatWritesOnlyDates()
        Dim d As New DateTime(2009, 12, 31)
        Assert.Equal("2009-12-31", TGUtil.ToDateFormat(d, "yyyy-MM-dd"))
        Assert.Equal("31/12/2552", TGUtil.ToDateFormat(d, "dd/MM/yyyy", "th-TH"))
        ' The value is taken as an object and only a DateTime is written; a date-like string,
        ' Nothing and DBNull.Value all give "".
        Assert.Equal("", TGUtil.ToDateFormat("2009-12-31", "yyyy-MM-dd"))
        Assert.Equal("", TGUtil.ToDateFormat(Nothing, "yyyy-MM-dd"))
        Assert.Equal("", TGUtil.ToDateFormat(DBNull.Value, "yyyy-MM-dd", "th-TH"))
    End Sub

    <Fact>
    Public Sub ToDateQTQuotesAnIsoDateOrGivesNull()
        ' The text is read under the current pattern and written back as yyyy-MM-dd between quote
        ' characters, a single quote by default; text that does not parse gives the bare word
        ' Null.
        Assert.Equal("'2009-12-31'", TGUtil.ToDateQT("12/31/2009"))
        Assert.Equal("Null", TGUtil.ToDateQT("31/12/2009"))
        Assert.Equal("#2009-12-31#", TGUtil.ToDateQT("12/31/2009", "#"))
        Assert.Equal("Null", TGUtil.ToDateQT("", "#"))
        ' The Buddhist year is written back as the Christian one.
        Assert.Equal("'2009-12-31'", TGUtil.ToDateQT("31/12/2552", "'", "dd/MM/yyyy", "th-TH"))
        ' Read as dd/MM/yyyy, "12/31/2552" has month 31, so it gives Null.
        Assert.Equal("Null", TGUtil.ToDateQT("12/31/2552", "'", "dd/MM/yyyy", "th-TH"))
    End Sub

    <Fact>
    Public Sub CalcAgeGivesYearsMonthsDays()
        ' 15 Jan 2000 to 15 Feb 2010 is 10 years 1 month; February 2010 has 28 days, so 13 days to
        ' its end plus 10 into March gives 23.
        Assert.Equal(New Integer() {10, 1, 23}, TGUtil.CalcAge("01/15/2000", "03/10/2010"))
        Assert.Equal(New Integer() {0, 0, 0}, TGUtil.CalcAge("03/10/2010", "03/10/2010"))
        ' A start after the end and a start that cannot be parsed both give {-1,-1,-1}, which a
        ' caller can tell apart from the {0,0,0} of equal dates.
        Assert.Equal(New Integer() {-1, -1, -1}, TGUtil.CalcAge("03/11/2010", "03/10/2010"))
        Assert.Equal(New Integer() {-1, -1, -1}, TGUtil.CalcAge("soon", "03/10/2010"))
    End Sub

    <Fact>
    Public Sub SqlQuotingDoublesQuotesAndSearchBuildsLikeTerms()
        ' Each single quote is doubled and the whole value is wrapped in single quotes; ToDblQT is
        ' expected to give the same.
        Assert.Equal("'O''Brien'", TGUtil.SingleQT("O'Brien"))
        Assert.Equal("'O''Brien'", TGUtil.ToDblQT("O'Brien"))
        ' By default terms are split on spaces, each becomes a LIKE '%term%' test, and the tests
        ' are joined with AND.
        Assert.Equal("name LIKE '%ab%' AND name LIKE '%cd%'", TGUtil.BuildSqlSearch("name", "ab cd"))
        ' A quote inside a term is removed rather than doubled, so "o'k" searches for "ok".
        Assert.Equal("name LIKE '%ok%'", TGUtil.BuildSqlSearch("name", "o'k"))
        Assert.Equal("c LIKE '%a b%' AND c LIKE '%d%'", TGUtil.BuildSqlSearch("c", "a b,d", ","))
        ' When no term is left, the result is the always-true "(1=1)", which can still be placed
        ' in a WHERE clause.
        Assert.Equal("(1=1)", TGUtil.BuildSqlSearch("name", "''"))
    End Sub

    <Fact>
    Public Sub NumbersAreParsedOrGiveZero()
        Assert.True(TGUtil.IsNumeric("1,234.5"))
        Assert.False(TGUtil.IsNumeric("abc"))
        Assert.False(TGUtil.IsNumeric(Nothing))
        ' Surrounding spaces and the en-US thousands separator are accepted; text that cannot be
        ' parsed gives 0.
        Assert.Equal(1234.5, TGUtil.ToDouble(" 1,234.50 "))
        Assert.Equal(0.0, TGUtil.ToDouble("x"))
        Assert.Equal(1234, TGUtil.ToInteger("1,234"))
        ' A fractional text gives 0 rather than being rounded or cut to 12.
        Assert.Equal(0, TGUtil.ToInteger("12.7"))
        ' Parentheses mark a negative value; Nothing gives 0.
        Assert.Equal(-7.25, TGUtil.StrToNum("(7.25)"))
        Assert.Equal(0.0, TGUtil.StrToNum(Nothing))
    End Sub

    <Fact>
    Public Sub RoundingAndTruncating()
        ' Halves go away from zero, 2.345 to 2.35 and -2.345 to -2.35, while 2.344 goes down.
        Assert.Equal(2.35, TGUtil.RoundMe(2.345, 2))
        Assert.Equal(-2.35, TGUtil.RoundMe(-2.345, 2))
        Assert.Equal(2.34, TGUtil.RoundMe(2.344, 2))
        ' RoundUp always rounds to a whole number, whatever digit it is given.
        Assert.Equal(3.0, TGUtil.RoundUp(2.1, 2))
        ' A whole value stays as it is, -2.1 moves away from zero to -3, and 1.05 goes up to 2.
        Assert.Equal(2.0, TGUtil.RoundUp(2.0, 0))
        Assert.Equal(-3.0, TGUtil.RoundUp(-2.1, 0))
        Assert.Equal(2.0, TGUtil.RoundUp(1.05, 0))
        ' Digits past the given place are dropped toward zero, so -2.349 gives -2.34, not -2.35.
        Assert.Equal(2.34, TGUtil.TruncateMe(2.349, 2))
        Assert.Equal(-2.34, TGUtil.TruncateMe(-2.349, 2))
    End Sub

    <Fact>
    Public Sub QtyFormatPadsWholeNumbersAndBlanksZero()
        ' A whole quantity is written without decimals and with two trailing spaces; a fractional
        ' one gets two decimals and thousands separators.
        Assert.Equal("25  ", TGUtil.QtyFormat(25))
        Assert.Equal("1,234.50", TGUtil.QtyFormat(1234.5))
        ' By default zero gives ""; with the two extra arguments shown, zero is written as "0  "
        ' like any other whole number.
        Assert.Equal("", TGUtil.QtyFormat(0))
        Assert.Equal("0  ", TGUtil.QtyFormat(0, "Y", "N"))
    End Sub

    <Fact>
    Public Sub ThaiBahtReadsAmountsInThai()
        Assert.Equal("หนึ่งร้อยยี่สิบเอ็ดบาทยี่สิบห้าสตางค์", TGUtil.ThaiBaht(121.25))
        ' A whole amount ends with "ถ้วน"; a final one after a tens digit is read "เอ็ด", but
        ' after hundreds, as in 101, it stays "หนึ่ง".
        Assert.Equal("สิบเอ็ดบาทถ้วน", TGUtil.ThaiBaht(11))
        Assert.Equal("หนึ่งร้อยหนึ่งบาทถ้วน", TGUtil.ThaiBaht(101))
        ' The million group follows the same rules, and empty digit groups are skipped, as in
        ' 100,000,002.
        Assert.Equal("ยี่สิบเอ็ดล้านบาทถ้วน", TGUtil.ThaiBaht(21000000))
        Assert.Equal("หนึ่งร้อยล้านสองบาทถ้วน", TGUtil.ThaiBaht(100000002))
        ' Below one baht only satang are read; zero and negative amounts give "".
        Assert.Equal("ห้าสิบสตางค์", TGUtil.ThaiBaht(0.5))
        Assert.Equal("", TGUtil.ThaiBaht(0))
        Assert.Equal("", TGUtil.ThaiBaht(-5))
    End Sub

    <Fact>
    Public Sub EngBahtReadsAmountsInEnglish()
        ' Digits are named in groups of three; the fraction follows "And" as cents over 100, and a
        ' whole amount ends with "Only".
        Assert.Equal("One Million Two Hundred Thirty Four Thousand Five Hundred Sixty Seven And 89/100", TGUtil.EngBaht(1234567.89))
        Assert.Equal("Forty Only", TGUtil.EngBaht(40))
        Assert.Equal("Ninety Nine Only", TGUtil.EngBaht(99))
        ' Zero groups and zero tens are skipped, and 15 is read as one word.
        Assert.Equal("One Thousand Five Only", TGUtil.EngBaht(1005))
        Assert.Equal("One Hundred Fifteen Only", TGUtil.EngBaht(115))
        Assert.Equal("Two Billion Only", TGUtil.EngBaht(2000000000))
        ' Below one only the fraction is written; zero gives "".
        Assert.Equal("50/100", TGUtil.EngBaht(0.5))
        Assert.Equal("", TGUtil.EngBaht(0))
    End Sub

    <Fact>
    Public Sub EncryptRoundTripsOnlyWithItsKey()
        ' Thai and ASCII text together check that non-ASCII characters survive the round trip.
        Dim secret = TGUtil.Encrypt("สวัสดี hello", "key12345")
        Assert.NotEqual("", secret)
        Assert.NotEqual("สวัสดี hello", secret)
        Assert.Equal("สวัสดี hello", TGUtil.Decrypt(secret, "key12345"))
        ' Only the first eight characters of the key count.
        Assert.Equal("สวัสดี hello", TGUtil.Decrypt(secret, "key12345 and more"))
        ' Only inequality is checked: a different key does not give back the text.
        Assert.NotEqual("สวัสดี hello", TGUtil.Decrypt(secret, "other123"))
        ' A key that gives no eight-byte DES key fails loudly instead of giving an empty ciphertext.
        Assert.ThrowsAny(Of Exception)(Function() TGUtil.Encrypt("hello", "short"))
        ' Text that cannot be decoded gives "" rather than an exception.
        Assert.Equal("", TGUtil.Decrypt("not base64!", "key12345"))
    End Sub

    <Fact>
    Public Sub HashesAreLowercaseHex()
        ' These are the standard MD5 and SHA-1 digests of "abc", written as lowercase hex with no
        ' separators.
        Assert.Equal("900150983cd24fb0d6963f7d28e17f72", TGUtil.MD5Hash("abc"))
        Assert.Equal("a9993e364706816aba3e25717850c26c9cd0d89d", TGUtil.SHA1Hash("abc"))
        ' Thai text is hashed as UTF-8, not as question marks.
        Assert.Equal("d7c4437feb0fbc4911040a0dd26cfc25", TGUtil.MD5Hash("ก"))
        Assert.Equal("022071a77727665021d39f9b9483c8e5e68752d7", TGUtil.SHA1Hash("ก"))
    End Sub

    <Fact>
    Public Sub RandomStringsUseTheirCharacterSets()
        ' The second argument picks lowercase; the first sets the exact length.
        Assert.Matches("^[A-Z]{12}$", TGUtil.RandomAlphaString(12, False))
        Assert.Matches("^[a-z]{12}$", TGUtil.RandomAlphaString(12, True))
        ' Digits and the listed punctuation are added to the letters, the flag again picks the
        ' letter case, and length 0 gives "".
        Assert.Matches("^[0-9a-z@#$%&*+=?!.,]{40}$", TGUtil.RandomSpecialString(40, True))
        Assert.Matches("^[0-9A-Z@#$%&*+=?!.,]{40}$", TGUtil.RandomSpecialString(40, False))
        Assert.Equal("", TGUtil.RandomSpecialString(0, False))
    End Sub

    <Fact>
    Public Sub CheckPIDTestsTheThirteenthDigit()
        ' The two IDs differ only in their last digit, so that digit alone decides here; a
        ' twelve-digit string is refused.
        Assert.True(TGUtil.CheckPID("1234567890121"))
        Assert.False(TGUtil.CheckPID("1234567890122"))
        Assert.False(TGUtil.CheckPID("123456789012"))
    End Sub
End Class
