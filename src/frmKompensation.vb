''' <summary>
''' Kompensation in Drehstromsystemen: the capacitor bank that raises the load's cos φ to the target,
''' its reactor, the resonance with the network and the voltage rise. Inputs and results are held in
''' clsDaten, whose network values frmMotor shares.
''' </summary>
Public Class frmKompensation
    Private cNIC As New clsNumInputCheck
    ''' <summary>
    ''' Network frequency in Hz, used for the capacitance, the reactor inductance and the resonance
    ''' frequency.
    ''' </summary>
    Private Const f As Double = 50

    Private Sub frmKompensation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With clsInitStart.fKompensation
            .MdiParent = frmMain
            .Left = 20
            .Top = 10
        End With
        ' frmPrint prints a single page for this name, because only KURZSCHLUSS prints several.
        clsPrint.pubstrChildFormAktivName = "KOMPENSATION"
    End Sub

    Private Sub frmKompensation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        clsPrint.pubstrChildFormAktivName = ""
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Berechnen()
    End Sub

    ''' <summary>
    ''' Each input is clamped to its range before use, so text that is out of range or unreadable is
    ''' replaced rather than rejected.
    ''' </summary>
    Private Sub Berechnen()
        'Daten einlesen und prüfen
        clsDaten.U = cNIC.NumInputCheck(txtU.Text, "100", "1000")
        clsDaten.SK = cNIC.NumInputCheck(txtSK.Text, "1", "100000")
        clsDaten.RX = cNIC.NumInputCheck(txtRX.Text, "0", "1")
        clsDaten.SNT = cNIC.NumInputCheck(txtSNT.Text, "50", "5000")
        clsDaten.UK = cNIC.NumInputCheck(txtUK.Text, "1", "20")
        clsDaten.PV = cNIC.NumInputCheck(txtPV.Text, "0", "100")
        clsDaten.SB = cNIC.NumInputCheck(txtSB.Text, "1", "100000")
        clsDaten.COSPHB = cNIC.NumInputCheck(txtCOSPHB.Text, "0.1", "1")
        Dim cosphiziel As Double = cNIC.NumInputCheck(txtcosphiziel.Text, "0.1", "1")
        Dim p As Double = cNIC.NumInputCheck(txtp.Text, "0", "14")

        'Berechnungen
        Dim PB As Double = clsDaten.SB * clsDaten.COSPHB
        ' Q = P·(tan φ1 − tan φ2). For example, SB 500 kVA at cos φ 0.7 gives P = 350 kW, and a
        ' target of 0.95 then gives Q ≈ 242.03 kvar.
        clsDaten.Q = PB * (Math.Sqrt(1 - clsDaten.COSPHB ^ 2) / clsDaten.COSPHB - Math.Sqrt(1 - cosphiziel ^ 2) / cosphiziel)

        lstErgeb.Items.Clear()
        lstErgeb.Items.Add("Wirkleistung der Last               P: " & FormatNumber(PB, 2) & " kW")
        ' Q ≤ 0 when the load's cos φ already reaches the target; the list then holds only the P
        ' line, and clsDaten.Q keeps that value.
        If clsDaten.Q <= 0 Then
            lstErgeb.Items.Add("Keine Kompensation erforderlich")
            Exit Sub
        End If

        ' Star reactance per phase, with U in V and Q in kvar: at 400 V, XK = 160000/242030 ≈
        ' 0.661 Ω, and C = 10⁶/(2π·50·0.661) ≈ 4815 µF.
        clsDaten.XK = clsDaten.U ^ 2 / (clsDaten.Q * 1000)
        clsDaten.KA = 1000000.0 / (2 * Math.PI * f * clsDaten.XK)
        ' The reactor reactance is p % of XK, converted to mH; p = 7 gives about 0.15 mH.
        clsDaten.LK = p / 100 * clsDaten.XK / (2 * Math.PI * f) * 1000
        ' Network and transformer reactance at U, in Ohm.
        Dim XQ As Double = clsDaten.U ^ 2 / (clsDaten.SK * 1000000.0) / Math.Sqrt(1 + clsDaten.RX ^ 2)
        Dim ZT As Double = clsDaten.UK / 100 * clsDaten.U ^ 2 / (clsDaten.SNT * 1000)
        Dim RT As Double = clsDaten.PV * 1000 * clsDaten.U ^ 2 / (clsDaten.SNT * 1000) ^ 2
        Dim XN As Double = XQ + Math.Sqrt(ZT ^ 2 - RT ^ 2)
        ' Resonance order of the detuned bank with XN: XN 15.65 mΩ, XK 0.661 Ω and p 7 give
        ' √(0.661/0.0619) ≈ 3.27, so fr ≈ 163 Hz.
        Dim nr As Double = Math.Sqrt(clsDaten.XK / (XN + p / 100 * clsDaten.XK))
        ' Voltage rise in percent: 242030·0.01565/160000 ≈ 2.37 %.
        Dim dU As Double = 100 * clsDaten.Q * 1000 * XN / clsDaten.U ^ 2

        'Ergebnisse in ListBox
        With lstErgeb.Items
            .Add("Kompensationsleistung               Q: " & FormatNumber(clsDaten.Q, 2) & " kvar")
            .Add("Kondensatorreaktanz je Phase       XK: " & FormatNumber(clsDaten.XK, 2) & " Ohm")
            .Add("Kapazität je Phase                  C: " & FormatNumber(clsDaten.KA, 2) & " µF")
            .Add("Drosselinduktivität je Phase       LK: " & FormatNumber(clsDaten.LK, 2) & " mH")
            .Add("Netzreaktanz                       XN: " & FormatNumber(XN * 1000, 2) & " mOhm")
            .Add("Resonanzordnung                    nr: " & FormatNumber(nr, 2))
            .Add("Resonanzfrequenz                   fr: " & FormatNumber(f * nr, 2) & " Hz")
            .Add("Spannungsanhebung                  dU: " & FormatNumber(dU, 2) & " %")
        End With
    End Sub
End Class
