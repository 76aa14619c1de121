''' <summary>
''' The single instances of the program's forms. frmMain, frmLogin and the calculation forms create
''' and reuse them here, so a menu entry and its toolbar button open the same window.
''' </summary>
Public Class clsInitStart
    Public Shared fLogin As frmLogin
    Public Shared fKompensation As frmKompensation
    Public Shared fKabelbuendelung As frmKabelbuendelung
    Public Shared fMechKurz As frmMechKurz
    Public Shared fThermKurz As frmThermKurz
    Public Shared fKurzschluss As frmKurzschluss
    Public Shared fAbout As frmAbout
    Public Shared fMotor As frmMotor
    Public Shared fPrint As frmPrint
End Class
