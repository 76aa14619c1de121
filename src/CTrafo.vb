''' <summary>
''' Holds transformer data where short-circuit losses and the resistive voltage drop are tied by Pk
''' = SnT · uR · 10. Setting either one derives the other, but only while the apparent power is
''' nonzero, so Scheinleistung has to be set first. Setting it later updates neither value.
''' </summary>
Public Class CTrafo
    Private cNIC As New clsNumInputCheck
    Private SnT, uR, Pk As Double

    Public Property Spannungsfall() As String
        Get
            Return FormatNumber(uR, 2)
        End Get
        Set(ByVal Wert As String)
            If Not Wert = "" Then
                uR = cNIC.NumInputCheck(Wert, "0.2", "10")
                If Not SnT = 0 Then
                    ' For example, SnT = 10 and uR = 2 give Pk = 200, and the Kurzschlussverluste
                    ' setter turns that back into 2.
                    Pk = SnT * uR * 10
                End If
            Else
                uR = 0
            End If
        End Set
    End Property

    Public Property Kurzschlussverluste() As String
        Get
            Return FormatNumber(Pk, 2)
        End Get
        Set(ByVal Wert As String)
            If Not Wert = "" Then
                Pk = cNIC.NumInputCheck(Wert, "0.1", "500")
                If Not SnT = 0 Then
                    uR = Pk / 10 / SnT
                End If
            Else
                Pk = 0
            End If
        End Set
    End Property

    Public Property Scheinleistung() As String
        Get
            Return FormatNumber(SnT, 2)
        End Get
        Set(ByVal Wert As String)
            If Not Wert = "" Then
                SnT = cNIC.NumInputCheck(Wert, "0.05", "300")
            Else
                SnT = 0
            End If
        End Set
    End Property

End Class
