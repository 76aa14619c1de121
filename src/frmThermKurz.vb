''' <summary>
''' Thermische Kurzschlussfestigkeit nach VDE 0103: thermally equivalent short-time current, rated
''' short-time current density of the conductor material, and the smallest cross-section.
''' </summary>
Public Class frmThermKurz
    Private cNIC As New clsNumInputCheck
    ''' <summary>
    ''' Network frequency in Hz, used in the factor m.
    ''' </summary>
    Private Const f As Double = 50
    ' κ20 [S/m], c [J/(kg K)], ρ [kg/m³] and α20 [1/K] for each entry of cboWerkstoff, in the same order.
    Private ReadOnly kappa20() As Double = {56000000.0, 34800000.0, 7250000.0}
    Private ReadOnly cw() As Double = {390, 910, 480}
    Private ReadOnly rho() As Double = {8900, 2700, 7850}
    Private ReadOnly alpha20() As Double = {0.0039, 0.004, 0.0045}

    Private Sub frmThermKurz_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With clsInitStart.fThermKurz
            .MdiParent = frmMain
            .Left = 20
            .Top = 10
        End With
        clsPrint.pubstrChildFormAktivName = "THERMKURZ"
        ' Selects the first material so that w is a valid array index in Berechnen.
        cboWerkstoff.SelectedIndex = 0
    End Sub

    Private Sub frmThermKurz_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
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
        Dim Ik As Double = cNIC.NumInputCheck(txtIk.Text, "0.1", "500")
        ' This range keeps κ−1 between 0.02 and 0.99, so Log(κ−1) is negative and finite and m
        ' stays positive.
        Dim kappa As Double = cNIC.NumInputCheck(txtkappa.Text, "1.02", "1.99")
        Dim Tk As Double = cNIC.NumInputCheck(txtTk.Text, "0.01", "5")
        Dim A As Double = cNIC.NumInputCheck(txtA.Text, "1", "10000")
        Dim thetab As Double = cNIC.NumInputCheck(txtThetab.Text, "0", "200")
        Dim thetae As Double = cNIC.NumInputCheck(txtThetae.Text, "50", "400")
        Dim w As Integer = cboWerkstoff.SelectedIndex

        'Berechnungen
        ' m as frmKurzschluss.Ergebnisse computes Ib; n = 1.
        Dim m As Double = 1 / (2 * f * Tk * Math.Log(kappa - 1)) * (Math.Exp(4 * f * Tk * Math.Log(kappa - 1)) - 1)
        ' Ik 20 kA with m 0.045 gives Ith ≈ 20.44 kA.
        Dim Ith As Double = Ik * Math.Sqrt(m + 1)
        ' Rated short-time current density for Tkr = 1 s.
        Dim Sthr As Double = Math.Sqrt(kappa20(w) * cw(w) * rho(w) / alpha20(w) *
                             Math.Log((1 + alpha20(w) * (thetae - 20)) / (1 + alpha20(w) * (thetab - 20)))) / 1000000.0
        ' Ith in kA over A in mm²: 20440/600 ≈ 34.07 A/mm².
        Dim Sth As Double = Ith * 1000 / A
        ' Scales Sthr from 1 s to Tk; at Tk = 1 s, Szul equals Sthr.
        Dim Szul As Double = Sthr * Math.Sqrt(1 / Tk)

        'Ergebnisse in ListBox
        With lstErgeb.Items
            .Clear()
            .Add("Faktor für den Gleichstromanteil    m: " & FormatNumber(m, 2))
            .Add("Thermischer Kurzschlussstrom       Ith: " & FormatNumber(Ith, 2) & " kA")
            .Add("Bemessungs-Kurzzeitstromdichte   Sthr: " & FormatNumber(Sthr, 2) & " A/mm²")
            .Add("Therm. gleichwertige Stromdichte  Sth: " & FormatNumber(Sth, 2) & " A/mm²")
            .Add("Zulässige Stromdichte            Szul: " & FormatNumber(Szul, 2) & " A/mm²")
            .Add(If(Sth <= Szul, "Leiter thermisch kurzschlussfest", "Leiter nicht thermisch kurzschlussfest"))
            ' The smallest cross-section at which Sth equals Szul: 20440·1/132.76 ≈ 153.98 mm².
            .Add("Mindestquerschnitt               Amin: " & FormatNumber(Ith * 1000 * Math.Sqrt(Tk) / Sthr, 2) & " mm²")
        End With
    End Sub
End Class
