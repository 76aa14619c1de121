''' <summary>
''' Models a three-phase supply as voltage, power and current, linked by S = √3 · U · I. Each setter
''' parses text through NumInputCheck with its bounds, stores the field and updates the dependent
''' value. Getters return the fields formatted with two decimals. Empty input sets only that field
''' to zero and leaves the others as they are.
''' </summary>
Public Class CNetz
    Private cNIC As New clsNumInputCheck
    Private U, I, S As Double

    Public Property Spannung() As String
        Get
            Return FormatNumber(U, 2)
        End Get
        Set(ByVal Wert As String)
            If Not Wert = "" Then
                U = cNIC.NumInputCheck(Wert, "0.23", "380")
                ' Keeps the current and recomputes power, e.g. U = 0.4 and I = 10 give S ≈ 6.93.
                S = U * I * Math.Sqrt(3)
                If Not S = 0 Then
                    I = S / U / Math.Sqrt(3)
                End If
            Else
                U = 0
            End If
        End Set
    End Property

    Public Property Leistung() As String
        Get
            Return FormatNumber(S, 2)
        End Get
        Set(ByVal Wert As String)
            If Not Wert = "" Then
                S = cNIC.NumInputCheck(Wert, "1", "100000")
                If Not U = 0 Then
                    I = S / U / Math.Sqrt(3)
                End If
            Else
                S = 0
            End If
        End Set
    End Property

    Public Property Strom() As String
        Get
            Return FormatNumber(I, 2)
        End Get
        Set(ByVal Wert As String)
            If Not Wert = "" Then
                I = cNIC.NumInputCheck(Wert, "1", "100")
                S = U * I * Math.Sqrt(3)
            Else
                I = 0
            End If
        End Set
    End Property

End Class
