''' <summary>
''' What frmPrint prints: the calculation forms fill the texts in PrintTextDefinieren, frmMain and
''' frmLogin set registriert, and pubstrChildFormAktivName names the active calculation form.
''' </summary>
Public Class clsPrint
    Public Shared str0, str1, str2, str3, str4, str5, str6, str7 As String
    Public Shared pubbytDruckSeiten As Byte
    Public Shared registriert As Boolean
    Public Shared pubstrChildFormAktivName As String
End Class
