''' <summary>
''' Mechanische Kurzschlussfestigkeit starrer Rechteckschienen im Drehstromsystem nach VDE 0103:
''' force on the middle conductor, bending stress of the bar and forces on the supports.
''' </summary>
Public Class frmMechKurz
    Private cNIC As New clsNumInputCheck
    ' α_A, α_B and β for each entry of cboStuetzung, in the same order.
    Private ReadOnly alphaA() As Double = {0.5, 0.625, 0.5, 0.375, 0.4}
    Private ReadOnly alphaB() As Double = {0.5, 0.375, 0.5, 1.25, 1.1}
    ''' <summary>
    ''' cboStuetzung must keep exactly five entries in this order. β scales the bending stress, and
    ''' α_A and α_B scale the support forces.
    ''' </summary>
    Private ReadOnly beta() As Double = {1.0, 0.73, 0.5, 0.73, 0.73}

    Private Sub frmMechKurz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With clsInitStart.fMechKurz
            .MdiParent = frmMain
            .Left = 20
            .Top = 10
        End With
        clsPrint.pubstrChildFormAktivName = "MECHKURZ"
        ' Both combos start on their first entry, so Berechnen never indexes the arrays with -1.
        cboLage.SelectedIndex = 0
        cboStuetzung.SelectedIndex = 0
    End Sub

    Private Sub frmMechKurz_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        clsPrint.pubstrChildFormAktivName = ""
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Berechnen()
    End Sub

    Private Sub Berechnen()
        'Daten einlesen und prüfen
        Dim ip As Double = cNIC.NumInputCheck(txtip.Text, "1", "500")
        Dim a As Double = cNIC.NumInputCheck(txta.Text, "1", "500")
        Dim l As Double = cNIC.NumInputCheck(txtl.Text, "1", "1000")
        Dim b As Double = cNIC.NumInputCheck(txtb.Text, "5", "300")
        Dim d As Double = cNIC.NumInputCheck(txtd.Text, "1", "50")
        Dim Rp02 As Double = cNIC.NumInputCheck(txtRp02.Text, "20", "500")
        Dim s As Integer = cboStuetzung.SelectedIndex

        'Berechnungen
        Dim Fm3 As Double = 0.2 * Math.Sqrt(3) / 2 * ip ^ 2 * l / a
        ' Upright ("hochkant") the force acts across the thickness d.
        Dim Z As Double = If(cboLage.SelectedIndex = 0, b * d ^ 2 / 6, d * b ^ 2 / 6)
        ' l·10 converts cm to mm, so the stress comes out in N/mm². β 1, l 100 cm and Z 1000 mm³
        ' (b 60, d 10, flat) give 1385.64·1000/8000 ≈ 173.21.
        Dim sigmam As Double = beta(s) * Fm3 * l * 10 / (8 * Z)
        ' The permitted stress is 1.5·Rp0.2; for example, 250 N/mm² gives 375.
        Dim sigmazul As Double = 1.5 * Rp02

        'Ergebnisse in ListBox
        With lstErgeb.Items
            .Clear()
            .Add("Kraft auf den Mittelleiter        Fm3: " & FormatNumber(Fm3, 2) & " N")
            .Add("Widerstandsmoment                   Z: " & FormatNumber(Z, 2) & " mm³")
            .Add("Biegespannung                  sigmam: " & FormatNumber(sigmam, 2) & " N/mm²")
            .Add("Zulässige Biegespannung      sigmazul: " & FormatNumber(sigmazul, 2) & " N/mm²")
            .Add(If(sigmam <= sigmazul, "Schiene kurzschlussfest", "Schiene nicht kurzschlussfest"))
            ' Support force = 2.7·α·Fm3. With α 0.5 and Fm3 1385.64 N, both supports carry about
            ' 1870.61 N.
            .Add("Stützpunktkraft außen             FdA: " & FormatNumber(2.7 * alphaA(s) * Fm3, 2) & " N")
            .Add("Stützpunktkraft innen             FdB: " & FormatNumber(2.7 * alphaB(s) * Fm3, 2) & " N")
        End With
    End Sub
End Class
