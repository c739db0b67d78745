' Prints what BrilaNia makes of an amount and a date (month/day/year) given on the command line.
Module Program
    Sub Main(ByVal args As String())
        Console.OutputEncoding = New System.Text.UTF8Encoding(False)
        ' Set before any parsing: the tests show date reading following the current culture, so
        ' the default "12/31/2009" is read month first.
        TGUtil.SetCurrentCulture("en-US")
        Dim amount As Double = TGUtil.ToDouble(If(args.Length > 0, args(0), "121.25"))
        Dim dateText As String = If(args.Length > 1, args(1), "12/31/2009")
        Console.WriteLine("ThaiBaht:  " & TGUtil.ThaiBaht(amount))
        Console.WriteLine("EngBaht:   " & TGUtil.EngBaht(amount))
        Console.WriteLine("RoundMe:   " & TGUtil.RoundMe(amount, 1))
        Console.WriteLine("ToDateQT:  " & TGUtil.ToDateQT(dateText))
        ' Formatting under th-TH writes the Buddhist year, so the default date prints as
        ' 31/12/2552.
        Console.WriteLine("Thai date: " & TGUtil.ToDateFormat(TGUtil.ToDateTime(dateText), "dd/MM/yyyy", "th-TH"))
        Console.WriteLine("End month: " & TGUtil.ToDateFormat(TGUtil.ToDateEOM(dateText), "yyyy-MM-dd"))
    End Sub
End Module
