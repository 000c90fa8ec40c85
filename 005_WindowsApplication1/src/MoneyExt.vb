''' <summary>
''' Writes a baht amount in Thai words, as printed on receipts: 121.50 gives
''' "หนึ่งร้อยยี่สิบเอ็ดบาทห้าสิบสตางค์", 1000000 gives "หนึ่งล้านบาทถ้วน".
''' </summary>
Public Class MoneyExt
    Private ReadOnly digits() As String = {"ศูนย์", "หนึ่ง", "สอง", "สาม", "สี่", "ห้า", "หก", "เจ็ด", "แปด", "เก้า"}
    Private ReadOnly places() As String = {"", "สิบ", "ร้อย", "พัน", "หมื่น", "แสน"}

    Public Function NumberToThaiWord(ByVal InputNumber As Double) As String
        Dim amount As Decimal = Math.Round(CDec(InputNumber), 2, MidpointRounding.AwayFromZero)
        Dim baht As Long = Decimal.Truncate(amount)
        Dim satang As Long = (amount - baht) * 100
        If baht = 0 And satang = 0 Then Return "ศูนย์บาทถ้วน"
        Dim text As String = ""
        If baht > 0 Then text = ReadNumber(baht, False) & "บาท"
        If satang = 0 Then Return text & "ถ้วน"
        Return text & ReadNumber(satang, False) & "สตางค์"
    End Function

    ' Reads n in groups of six digits; a final one is "เอ็ด" when any digit stands before it.
    Private Function ReadNumber(ByVal n As Long, ByVal hasHigher As Boolean) As String
        If n >= 1000000 Then
            Return ReadNumber(n \ 1000000, hasHigher) & "ล้าน" & ReadNumber(n Mod 1000000, True)
        End If
        Dim text As String = ""
        Dim s As String = n.ToString
        For i As Integer = 0 To s.Length - 1
            Dim d As Integer = Val(s(i))
            Dim place As Integer = s.Length - 1 - i
            If d = 0 Then Continue For
            If place = 1 And d = 1 Then
                text &= "สิบ"
            ElseIf place = 1 And d = 2 Then
                text &= "ยี่สิบ"
            ElseIf place = 0 And d = 1 And (n > 1 Or hasHigher) Then
                text &= "เอ็ด"
            Else
                text &= digits(d) & places(place)
            End If
        Next
        Return text
    End Function
End Class
