''' <summary>
''' Motorhochlauf: the motor voltage at start-up without (normal) and with the load SB (erschwert),
''' the starting torques, the acceleration torque and the run-up time. Inputs and results are held in
''' clsDaten, whose network values frmKompensation shares.
''' </summary>
Public Class frmMotor
    Private cNIC As New clsNumInputCheck

    Private Sub frmMotor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With clsInitStart.fMotor
            .MdiParent = frmMain
            .Left = 20
            .Top = 10
        End With
        clsPrint.pubstrChildFormAktivName = "MOTOR"
    End Sub

    Private Sub frmMotor_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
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
        clsDaten.U = cNIC.NumInputCheck(txtU.Text, "100", "1000")
        clsDaten.SK = cNIC.NumInputCheck(txtSK.Text, "1", "100000")
        clsDaten.RX = cNIC.NumInputCheck(txtRX.Text, "0", "1")
        clsDaten.SNT = cNIC.NumInputCheck(txtSNT.Text, "50", "5000")
        clsDaten.UK = cNIC.NumInputCheck(txtUK.Text, "1", "20")
        clsDaten.PV = cNIC.NumInputCheck(txtPV.Text, "0", "100")
        clsDaten.SB = cNIC.NumInputCheck(txtSB.Text, "1", "100000")
        clsDaten.COSPHB = cNIC.NumInputCheck(txtCOSPHB.Text, "0.1", "1")
        clsDaten.PM = cNIC.NumInputCheck(txtPM.Text, "0.1", "20000")
        clsDaten.NN = cNIC.NumInputCheck(txtNN.Text, "100", "3600")
        clsDaten.ETA = cNIC.NumInputCheck(txtETA.Text, "10", "100")
        clsDaten.COSPH = cNIC.NumInputCheck(txtCOSPH.Text, "0.1", "1")
        clsDaten.IA = cNIC.NumInputCheck(txtIA.Text, "1", "15")
        clsDaten.MA = cNIC.NumInputCheck(txtMA.Text, "0.1", "5")
        clsDaten.MK = cNIC.NumInputCheck(txtMK.Text, "0.1", "6")
        clsDaten.MW = cNIC.NumInputCheck(txtMW.Text, "0", "3")
        Dim j As Double = cNIC.NumInputCheck(txtj.Text, "0.001", "100000")
        ' ZT is an Integer, so the entered time is rounded.
        clsDaten.ZT = cNIC.NumInputCheck(txtZT.Text, "1", "600")

        'Berechnungen
        clsDaten.IM = clsDaten.PM * 1000 / (Math.Sqrt(3) * clsDaten.U * clsDaten.ETA / 100 * clsDaten.COSPH)
        ' IA is a multiple of IM: 7 × 132.50 A ≈ 927.51 A.
        clsDaten.IAM = clsDaten.IA * clsDaten.IM
        ' Load current from SB in kVA: 500 kVA at 400 V gives 721.69 A.
        clsDaten.IB = clsDaten.SB * 1000 / (Math.Sqrt(3) * clsDaten.U)
        ' Network and transformer impedance at U, in Ohm, as in frmKompensation.
        Dim XQ As Double = clsDaten.U ^ 2 / (clsDaten.SK * 1000000.0) / Math.Sqrt(1 + clsDaten.RX ^ 2)
        Dim ZT As Double = clsDaten.UK / 100 * clsDaten.U ^ 2 / (clsDaten.SNT * 1000)
        Dim RT As Double = clsDaten.PV * 1000 * clsDaten.U ^ 2 / (clsDaten.SNT * 1000) ^ 2
        ' The network resistance is the R/X share of XQ plus the transformer's copper-loss
        ' resistance.
        Dim RN As Double = clsDaten.RX * XQ + RT
        Dim XN As Double = XQ + Math.Sqrt(ZT ^ 2 - RT ^ 2)
        ' Motor at standstill with R/X = 0.3, as frmKurzschluss takes it for motors.
        Dim ZM As Double = clsDaten.U / (Math.Sqrt(3) * clsDaten.IAM)
        ' With R = 0.3·X, Z = X·√(1 + 0.09), so dividing ZM by √1.09 gives XM.
        Dim XM As Double = ZM / Math.Sqrt(1.09)
        Dim RM As Double = 0.3 * XM
        ' Voltage divider of the motor and network impedances: the share of U left at the motor
        ' terminals during start, in percent, without the load.
        clsDaten.USV = 100 * ZM / Math.Sqrt((RM + RN) ^ 2 + (XM + XN) ^ 2)
        ' Subtracts the extra drop that the load current IB causes over RN and XN, √3·IB·(R cos φ
        ' + X sin φ)/U, also in percent.
        clsDaten.UMV = clsDaten.USV - 100 * Math.Sqrt(3) * clsDaten.IB * (RN * clsDaten.COSPHB + XN * Math.Sqrt(1 - clsDaten.COSPHB ^ 2)) / clsDaten.U
        ' Starting torque falls with the square of the voltage and, like MW, stays a multiple of
        ' MN: MA 2.5 at 94.05 % gives 2.5·0.8846 ≈ 2.21.
        Dim MAN As Double = clsDaten.MA * (clsDaten.USV / 100) ^ 2
        Dim MAE As Double = clsDaten.MA * (clsDaten.UMV / 100) ^ 2
        ' PM in kW and NN in 1/min give Nm: 9550·75/1485 ≈ 482.32 Nm.
        Dim MN As Double = 9550 * clsDaten.PM / clsDaten.NN
        ' Takes the mean of starting and breakdown torque at the reduced voltage, subtracts the
        ' load torque and converts to Nm. For example, MA 2.5, MK 3 and MW 0.5 at 90 % give
        ' (2.75·0.81 − 0.5)·MN ≈ 1.73·MN.
        Dim MB As Double = ((clsDaten.MA + clsDaten.MK) / 2 * (clsDaten.UMV / 100) ^ 2 - clsDaten.MW) * MN

        'Ergebnisse in ListBox
        With lstErgeb.Items
            .Clear()
            .Add("Bemessungsstrom des Motors         IM: " & FormatNumber(clsDaten.IM, 2) & " A")
            .Add("Anlaufstrom des Motors            IAM: " & FormatNumber(clsDaten.IAM, 2) & " A")
            .Add("Strom der Last                     IB: " & FormatNumber(clsDaten.IB, 2) & " A")
            .Add("Netzresistanz                      RN: " & FormatNumber(RN * 1000, 2) & " mOhm")
            .Add("Netzreaktanz                       XN: " & FormatNumber(XN * 1000, 2) & " mOhm")
            .Add("Motorspannung normal              USV: " & FormatNumber(clsDaten.USV, 2) & " %")
            .Add("Anzugsmoment normal                MA: " & FormatNumber(MAN, 2) & " MN")
            .Add(If(MAN > clsDaten.MW, "Motor läuft an", "Motor läuft nicht an"))
            .Add("Motorspannung erschwert           UMV: " & FormatNumber(clsDaten.UMV, 2) & " %")
            .Add("Anzugsmoment erschwert             MA: " & FormatNumber(MAE, 2) & " MN")
            .Add(If(MAE > clsDaten.MW, "Motor läuft an", "Motor läuft nicht an"))
            .Add("Bemessungsmoment                   MN: " & FormatNumber(MN, 2) & " Nm")
            .Add("Beschleunigungsmoment              MB: " & FormatNumber(MB, 2) & " Nm")
            ' Without a positive accelerating torque the run-up time is not computed, and
            ' clsDaten.TH keeps its earlier value.
            If MB <= 0 Then
                .Add("Motor läuft nicht hoch")
                Exit Sub
            End If
            ' TH = J·ω/MB with ω = 2π·NN/60: J 2 kg·m², 1485 1/min and MB 832.40 Nm give about
            ' 0.37 s.
            clsDaten.TH = j * 2 * Math.PI * clsDaten.NN / 60 / MB
            .Add("Hochlaufzeit                       TH: " & FormatNumber(clsDaten.TH, 2) & " s")
            ' The comparison is against the whole seconds held in ZT.
            .Add(If(clsDaten.TH <= clsDaten.ZT, "Hochlaufzeit zulässig", "Hochlaufzeit unzulässig"))
        End With
    End Sub
End Class
