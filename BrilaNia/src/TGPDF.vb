' Rewrites Thai text so that stacked marks use alternate code points for lowered, left-shifted or
' tail-cut forms. ThaiPrint runs two passes over a StringBuilder. The first splits each SARA AM
' into NIKHAHIT plus SARA AA. The second walks the result while remembering the previous original
' character, and uses the class predicates (isUpTail, isDownTail, isUpperLevel1/2, isLowerLevel)
' to choose a replacement. It calls shiftLeft, pullDown or cutTail to make it. All tables are
' shared fields and the class keeps no other state.
Option Explicit On
Option Strict On
Imports System.Text
Public Class TGPDF
    ''' <summary>
    ''' Code points in the Thai block (U+0E00 range) are paired below with private-use code points
    ''' (U+F700 range) that name the lowered, left-shifted or cut-tail variants returned by
    ''' pullDown, shiftLeft and cutTail.
    ''' </summary>
    Private Shared SARA_U As Char = ChrW(&HE38)
    Private Shared SARA_UU As Char = ChrW(&HE39)
    Private Shared PHINTHU As Char = ChrW(&HE3A)
    Private Shared SARA_U_DOWN As Char = ChrW(&HF718)
    Private Shared SARA_UU_DOWN As Char = ChrW(&HF719)
    Private Shared PHINTHU_DOWN As Char = ChrW(&HF71A)
    Private Shared MAI_HAN_AKAT As Char = ChrW(&HE31)
    Private Shared SARA_AM As Char = ChrW(&HE33)
    Private Shared SARA_I As Char = ChrW(&HE34)
    Private Shared SARA_Ii As Char = ChrW(&HE35)
    Private Shared SARA_Ue As Char = ChrW(&HE36)
    Private Shared SARA_Uee As Char = ChrW(&HE37)
    Private Shared MAI_TAI_KHU As Char = ChrW(&HE47)
    Private Shared MAI_HAN_AKAT_LEFT_SHIFT As Char = ChrW(&HF710)
    Private Shared SARA_I_LEFT_SHIFT As Char = ChrW(&HF701)
    Private Shared SARA_Ii_LEFT_SHIFT As Char = ChrW(&HF702)
    Private Shared SARA_Ue_LEFT_SHIFT As Char = ChrW(&HF703)
    Private Shared SARA_Uee_LEFT_SHIFT As Char = ChrW(&HF704)
    Private Shared MAI_TAI_KHU_LEFT_SHIFT As Char = ChrW(&HF712)
    Private Shared MAI_EK As Char = ChrW(&HE48)
    Private Shared MAI_THO As Char = ChrW(&HE49)
    Private Shared MAI_TRI As Char = ChrW(&HE4A)
    Private Shared MAI_CHATTAWA As Char = ChrW(&HE4B)
    Private Shared THANTHAKHAT As Char = ChrW(&HE4C)
    Private Shared NIKHAHIT As Char = ChrW(&HE4D)
    Private Shared MAI_EK_DOWN As Char = ChrW(&HF70A)
    Private Shared MAI_THO_DOWN As Char = ChrW(&HF70B)
    Private Shared MAI_TRI_DOWN As Char = ChrW(&HF70C)
    Private Shared MAI_CHATTAWA_DOWN As Char = ChrW(&HF70D)
    Private Shared THANTHAKHAT_DOWN As Char = ChrW(&HF70E)
    Private Shared MAI_EK_LEFT_SHIFT As Char = ChrW(&HF705)
    Private Shared MAI_THO_LEFT_SHIFT As Char = ChrW(&HF706)
    Private Shared MAI_TRI_LEFT_SHIFT As Char = ChrW(&HF707)
    Private Shared MAI_CHATTAWA_LEFT_SHIFT As Char = ChrW(&HF708)
    Private Shared THANTHAKHAT_LEFT_SHIFT As Char = ChrW(&HF709)
    Private Shared NIKHAHIT_LEFT_SHIFT As Char = ChrW(&HF711)
    Private Shared PO_PLA As Char = ChrW(&HE1B)
    Private Shared FO_FA As Char = ChrW(&HE1D)
    Private Shared FO_FAN As Char = ChrW(&HE1F)
    Private Shared THO_THAN As Char = ChrW(&HE10)
    Private Shared YO_YING As Char = ChrW(&HE0D)
    Private Shared DO_CHADA As Char = ChrW(&HE0E)
    Private Shared TO_PATAK As Char = ChrW(&HE0F)
    Private Shared RU As Char = ChrW(&HE24)
    Private Shared LU As Char = ChrW(&HE26)
    Private Shared THO_THAN_CUT_TAIL As Char = ChrW(&HF700)
    Private Shared YO_YING_CUT_TAIL As Char = ChrW(&HF70F)
    Private Shared SARA_AA As Char = ChrW(&HE32)
    ''' <summary>
    ''' Returns a new string and leaves value unchanged; an empty string gives an empty result
    ''' because both loops run zero times.
    ''' </summary>
    Public Shared Function ThaiPrint(ByVal value As String) As String
        Dim last As Integer
        Dim ch As Char
        Dim i, index As Integer
        Dim work As Char
        Dim ch2, ch3 As Char
        Dim builder As New StringBuilder()
        'Fix SARA AM
        last = value.Length - 1
        builder.Length = 0
        index = 0
        For i = 0 To last
            ch = value.Chars(i)
            If (i < last AndAlso value.Chars(i + 1) = SARA_AM) Then
                ' A tone mark must sit above the NIKHAHIT, so NIKHAHIT goes before it. For
                ' consonant, MAI_THO, SARA_AM the output is consonant, NIKHAHIT, MAI_THO, SARA_AA.
                If isUpperLevel2(ch) Then
                    builder.Append(NIKHAHIT)
                    builder.Append(ch)
                Else
                    builder.Append(ch)
                    builder.Append(NIKHAHIT)
                End If
            ElseIf ch = SARA_AM Then
                builder.Append(SARA_AA)
            Else
                builder.Append(ch)
            End If
        Next i
        ' The bound is recomputed because the first pass may have lengthened the text.
        last = builder.Length - 1
        ' A hyphen seeds the previous character with a value that matches none of the classes, so
        ' the first character is never treated as following a tail consonant.
        ch2 = ChrW(45)
        For i = 0 To last
            work = builder.Chars(i)
            ' An upper vowel only moves left, and only when it follows a consonant whose tail
            ' rises.
            If isUpperLevel1(work) Then
                If isUpTail(ch2) Then
                    builder.Chars(i) = shiftLeft(work)
                End If
            ElseIf isUpperLevel2(work) Then
                ' A lower vowel sits between the consonant and the tone mark, so the check moves
                ' to the character two places back.
                If isLowerLevel(ch2) Then
                    ch2 = builder.Chars(i - 2)
                End If
                If isUpTail(ch2) Then
                    builder.Chars(i) = shiftLeft(work)
                ElseIf Not isUpperLevel1(ch2) Then
                    builder.Chars(i) = pullDown(work)
                End If
            ElseIf isLowerLevel(work) Then
                ' When the consonant has a descending tail, the code tries to cut the tail off the
                ' consonant at i - 1. If cutTail returns it unchanged, it lowers the vowel
                ' instead.
                If isDownTail(ch2) Then
                    ch3 = cutTail(ch2)
                    If ch2 <> ch3 Then
                        builder.Chars(i - 1) = ch3
                    Else
                        builder.Chars(i) = pullDown(work)
                    End If
                End If
            End If
            ' The original character is kept, not its replacement, so the class tests on the next
            ' step still see Thai-block code points.
            ch2 = work
        Next i
        Return builder.ToString
    End Function
    ''' <summary>
    ''' Consonants whose tail rises above the line, which forces upper marks to shift left.
    ''' </summary>
    Private Shared Function isUpTail(ByVal ch As Char) As Boolean
        Select Case ch
            Case PO_PLA, FO_FA, FO_FAN
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Consonants with a tail below the baseline, which clash with lower vowels.
    ''' </summary>
    Private Shared Function isDownTail(ByVal ch As Char) As Boolean
        Select Case ch
            Case THO_THAN, YO_YING, DO_CHADA, TO_PATAK, RU, LU
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Upper vowels and NIKHAHIT, which sit directly above the consonant.
    ''' </summary>
    Private Shared Function isUpperLevel1(ByVal ch As Char) As Boolean
        Select Case ch
            Case MAI_HAN_AKAT, SARA_I, SARA_Ii, SARA_Ue, SARA_Uee, MAI_TAI_KHU, NIKHAHIT
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Tone marks and THANTHAKHAT, which stack above any upper vowel.
    ''' </summary>
    Private Shared Function isUpperLevel2(ByVal ch As Char) As Boolean
        Select Case ch
            Case MAI_EK, MAI_THO, MAI_TRI, MAI_CHATTAWA, THANTHAKHAT
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Vowels and PHINTHU written below the consonant.
    ''' </summary>
    Private Shared Function isLowerLevel(ByVal ch As Char) As Boolean
        Select Case ch
            Case SARA_U, SARA_UU, PHINTHU
                Return True
            Case Else
                Return False
        End Select
    End Function
    ''' <summary>
    ''' Maps upper marks to their left-shifted forms and returns any other character as it is.
    ''' </summary>
    Private Shared Function shiftLeft(ByVal ch As Char) As Char
        Select Case ch
            Case MAI_EK
                Return MAI_EK_LEFT_SHIFT
            Case MAI_THO
                Return MAI_THO_LEFT_SHIFT
            Case MAI_TRI
                Return MAI_TRI_LEFT_SHIFT
            Case MAI_CHATTAWA
                Return MAI_CHATTAWA_LEFT_SHIFT
            Case MAI_HAN_AKAT
                Return MAI_HAN_AKAT_LEFT_SHIFT
            Case SARA_I
                Return SARA_I_LEFT_SHIFT
            Case SARA_Ii
                Return SARA_Ii_LEFT_SHIFT
            Case SARA_Ue
                Return SARA_Ue_LEFT_SHIFT
            Case SARA_Uee
                Return SARA_Uee_LEFT_SHIFT
            Case MAI_TAI_KHU
                Return MAI_TAI_KHU_LEFT_SHIFT
            Case THANTHAKHAT
                Return THANTHAKHAT_LEFT_SHIFT
            Case NIKHAHIT
                Return NIKHAHIT_LEFT_SHIFT
            Case Else
                Return ch
        End Select
    End Function
    ''' <summary>
    ''' Only tone marks, THANTHAKHAT and lower vowels have lowered forms. Other characters come back
    ''' unchanged.
    ''' </summary>
    Private Shared Function pullDown(ByVal ch As Char) As Char
        Select Case ch
            Case MAI_EK
                Return MAI_EK_DOWN
            Case MAI_THO
                Return MAI_THO_DOWN
            Case MAI_TRI
                Return MAI_TRI_DOWN
            Case MAI_CHATTAWA
                Return MAI_CHATTAWA_DOWN
            Case THANTHAKHAT
                Return THANTHAKHAT_DOWN
            Case SARA_U
                Return SARA_U_DOWN
            Case SARA_UU
                Return SARA_UU_DOWN
            Case PHINTHU
                Return PHINTHU_DOWN
            Case Else
                Return ch
        End Select
    End Function
    ''' <summary>
    ''' Only THO_THAN and YO_YING have tail-less forms. ThaiPrint compares the result with its
    ''' argument to detect the other tailed consonants.
    ''' </summary>
    Private Shared Function cutTail(ByVal ch As Char) As Char
        Select Case ch
            Case THO_THAN
                Return THO_THAN_CUT_TAIL
            Case YO_YING
                Return YO_YING_CUT_TAIL
            Case Else
                Return ch
        End Select
    End Function
End Class
