''' <summary>
''' Print preview of the active calculation, from the texts in clsPrint. Every page carries the
''' heading str0 and str1, and "Programm ist nicht registriert!" while clsPrint.registriert is False.
''' </summary>
Public Class frmPrint
    Private Seite As Integer

    ''' <summary>
    ''' The text of page Seite. Kurzschluss prints pubbytDruckSeiten pages, str2 to str7; the other
    ''' forms print one page with the captions of str2 beside the values of str3, and str4 below.
    ''' </summary>
    Friend Function Seitentext(ByVal Seite As Integer) As String
        Dim Text As String = str0 & vbCrLf & str1 & vbCrLf & vbCrLf
        If Not registriert Then Text &= "Programm ist nicht registriert!" & vbCrLf & vbCrLf
        If pubstrChildFormAktivName = "KURZSCHLUSS" Then Return Text & Choose(Seite, str2, str3, str4, str5, str6, str7)
        Dim Titel() As String = Split(str2, vbNewLine)
        Dim Werte() As String = Split(str3, vbNewLine)
        For i As Integer = 0 To Titel.Length - 1
            Text &= Titel(i) & " " & If(i < Werte.Length, Werte(i), "") & vbCrLf
        Next
        Return Text & vbCrLf & str4
    End Function

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        Seite = 1
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Using Schrift As New Font("Courier New", 10)
            e.Graphics.DrawString(Seitentext(Seite), Schrift, Brushes.Black, e.MarginBounds.Left, e.MarginBounds.Top)
        End Using
        Seite += 1
        e.HasMorePages = pubstrChildFormAktivName = "KURZSCHLUSS" AndAlso Seite <= pubbytDruckSeiten
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            ' Mono's PrintPreviewControl leaves its preview controller on PrintDocument1, which would
            ' render the pages into the preview again instead of sending them to the printer.
            PrintDocument1.PrintController = New System.Drawing.Printing.StandardPrintController
            PrintDocument1.Print()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
