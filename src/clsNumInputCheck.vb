Imports System.Globalization

''' <summary>
''' Reads an entered number with '.' or ',' as decimal separator, and also what FormatNumber wrote
''' (e.g. "1,000.00" or "1.000,00"): the last separator is the decimal one, the others group
''' thousands. The result is held between Min and Max; empty or non-numeric text gives Min.
''' </summary>
Public Class clsNumInputCheck
    Public Function NumInputCheck(ByVal Wert As String, ByVal Min As String, ByVal Max As String) As Double
        Dim dblMin As Double = Double.Parse(Min, CultureInfo.InvariantCulture)
        Dim dblMax As Double = Double.Parse(Max, CultureInfo.InvariantCulture)
        Dim strWert As String = If(Wert, "").Trim()
        Dim Komma As Integer = strWert.LastIndexOfAny(New Char() {"."c, ","c})
        If Komma >= 0 Then
            strWert = strWert.Substring(0, Komma).Replace(".", "").Replace(",", "") & "." & strWert.Substring(Komma + 1)
        End If
        Dim dblWert As Double
        If Not Double.TryParse(strWert, NumberStyles.Float, CultureInfo.InvariantCulture, dblWert) Then Return dblMin
        If dblWert < dblMin Then Return dblMin
        If dblWert > dblMax Then Return dblMax
        Return dblWert
    End Function
End Class
