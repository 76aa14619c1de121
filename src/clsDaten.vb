' Keeps one shared set of numeric values that the whole program can read and write without
' creating an instance, since every property is Shared. No property checks its value, so callers
' must assign values before they read them.
Option Strict Off
Option Explicit On
Public Class clsDaten
    Public Shared Property SK As Double
    Public Shared Property RX As Double
    Public Shared Property SB As Double
    Public Shared Property COSPHB As Double
    Public Shared Property SNT As Double
    Public Shared Property PV As Double
    Public Shared Property UK As Double
    Public Shared Property U As Double
    Public Shared Property Q As Double
    Public Shared Property LK As Double
    Public Shared Property XK As Double
    Public Shared Property KA As Double
    Public Shared Property PM As Double
    Public Shared Property NN As Double
    Public Shared Property ETA As Double
    Public Shared Property COSPH As Double
    Public Shared Property IA As Double
    Public Shared Property IB As Double
    Public Shared Property IM As Double
    Public Shared Property IAM As Double
    Public Shared Property MA As Double
    Public Shared Property MK As Double
    Public Shared Property MW As Double
    Public Shared Property USV As Double
    Public Shared Property UMV As Double
    Public Shared Property TH As Double
    ''' <summary>
    ''' ZT is the only Integer property and all others are Double. Every property starts at zero
    ''' until it is assigned.
    ''' </summary>
    Public Shared Property ZT As Integer
End Class
