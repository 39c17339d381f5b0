''' <summary>
''' class for convert Number to String: an amount in Arabic words, as printed under an invoice
''' total ("فقط مائة وخمسة وعشرون ريال وخمسون هللة لا غير").
''' </summary>
Public Class ClassConvertNO

    Private Shared ReadOnly ones() As String = {"", "واحد", "اثنان", "ثلاثة", "أربعة", "خمسة", "ستة", "سبعة", "ثمانية", "تسعة", "عشرة",
        "أحد عشر", "اثنا عشر", "ثلاثة عشر", "أربعة عشر", "خمسة عشر", "ستة عشر", "سبعة عشر", "ثمانية عشر", "تسعة عشر"}
    Private Shared ReadOnly tens() As String = {"", "", "عشرون", "ثلاثون", "أربعون", "خمسون", "ستون", "سبعون", "ثمانون", "تسعون"}
    Private Shared ReadOnly hundreds() As String = {"", "مائة", "مائتان", "ثلاثمائة", "أربعمائة", "خمسمائة", "ستمائة", "سبعمائة", "ثمانمائة", "تسعمائة"}
    ' Per scale: the word for one, for two, for three to ten, and for eleven and above.
    Private Shared ReadOnly scales(,) As String = {{"ألف", "ألفان", "آلاف", "ألف"}, {"مليون", "مليونان", "ملايين", "مليون"}, {"مليار", "ملياران", "مليارات", "مليار"}}

    ' The amount rounded to two decimals: the whole part in words with currency, then the
    ' hundredths in words with fraction when there are any. For example 125.5 gives
    ' "فقط مائة وخمسة وعشرون ريال وخمسون هللة لا غير".
    Public Function ConvertNO(ByVal amount As Decimal, Optional ByVal currency As String = "ريال", Optional ByVal fraction As String = "هللة") As String
        amount = Math.Round(Math.Abs(amount), 2)
        Dim whole As Decimal = Math.Truncate(amount)
        Dim cents As Integer = CInt((amount - whole) * 100)
        Dim text As String = "فقط " & words(whole) & " " & currency
        If cents > 0 Then text &= " و" & words(cents) & " " & fraction
        Return text & " لا غير"
    End Function

    ' A whole number below one thousand billion in words; 0 gives "صفر".
    Private Function words(ByVal n As Decimal) As String
        If n = 0 Then Return "صفر"
        Dim parts As New List(Of String)
        For s As Integer = 2 To 0 Step -1
            Dim size As Decimal = CDec(10 ^ (3 * (s + 1)))
            Dim c As Integer = CInt(Math.Truncate(n / size) Mod 1000)
            If c = 1 Then
                parts.Add(scales(s, 0))
            ElseIf c = 2 Then
                parts.Add(scales(s, 1))
            ElseIf c >= 3 And c <= 10 Then
                parts.Add(below_1000(c) & " " & scales(s, 2))
            ElseIf c > 10 Then
                parts.Add(below_1000(c) & " " & scales(s, 3))
            End If
        Next
        If n Mod 1000 > 0 Then parts.Add(below_1000(CInt(n Mod 1000)))
        Return String.Join(" و", parts)
    End Function

    Private Function below_1000(ByVal n As Integer) As String
        Dim parts As New List(Of String)
        If n >= 100 Then parts.Add(hundreds(n \ 100))
        Dim r As Integer = n Mod 100
        If r > 0 And r < 20 Then
            parts.Add(ones(r))
        ElseIf r >= 20 Then
            parts.Add(If(r Mod 10 > 0, ones(r Mod 10) & " و" & tens(r \ 10), tens(r \ 10)))
        End If
        Return String.Join(" و", parts)
    End Function
End Class
