Imports Xunit

Public Class TGPDFTests
    <Fact>
    Public Sub SaraAmIsSplitIntoNikhahitAndSaraAa()
        Assert.Equal(ChrW(&HE17) & ChrW(&HE4D) & ChrW(&HE32), TGPDF.ThaiPrint("ทำ"))
        ' A tone mark before SARA AM goes after the NIKHAHIT.
        Assert.Equal(ChrW(&HE19) & ChrW(&HE4D) & ChrW(&HE49) & ChrW(&HE32), TGPDF.ThaiPrint("น้ำ"))
        Assert.Equal("", TGPDF.ThaiPrint(""))
    End Sub

    <Fact>
    Public Sub UpperMarksShiftLeftAfterATallConsonant()
        Assert.Equal(ChrW(&HE1B) & ChrW(&HF702), TGPDF.ThaiPrint("ปี"))
        Assert.Equal(ChrW(&HE1B) & ChrW(&HF705) & ChrW(&HE32), TGPDF.ThaiPrint("ป่า"))
        ' Past a lower vowel, the tone mark is judged by the consonant two places back.
        Assert.Equal(ChrW(&HE1B) & ChrW(&HE38) & ChrW(&HF705), TGPDF.ThaiPrint("ปุ่"))
    End Sub

    <Fact>
    Public Sub ToneMarksArePulledDownWithoutAnUpperVowel()
        Assert.Equal(ChrW(&HE01) & ChrW(&HF70A) & ChrW(&HE32), TGPDF.ThaiPrint("ก่า"))
        Assert.Equal(ChrW(&HE01) & ChrW(&HE38) & ChrW(&HF70A), TGPDF.ThaiPrint("กุ่"))
        ' Over an upper vowel the tone mark stays where it is.
        Assert.Equal("กี่", TGPDF.ThaiPrint("กี่"))
    End Sub

    <Fact>
    Public Sub TailsAreCutOrLowerVowelsPulledDown()
        Assert.Equal(ChrW(&HF70F) & ChrW(&HE38), TGPDF.ThaiPrint("ญุ"))
        Assert.Equal(ChrW(&HF700) & ChrW(&HE39), TGPDF.ThaiPrint("ฐู"))
        Assert.Equal(ChrW(&HE0E) & ChrW(&HF718), TGPDF.ThaiPrint("ฎุ"))
    End Sub
End Class
