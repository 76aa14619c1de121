''' <summary>
''' Opens each calculation form through frmMain's toolbar inside Run, presses its compute button,
''' and checks the result lines, picked by label with Zeile, against figures worked out from the
''' form's starting inputs. Each test then changes an input or a combo selection to reach the form's
''' other branch: no compensation needed, motor not running up, bar overloaded, or conductor too
''' small. The expected strings use ',' to group thousands and '.' as the decimal separator, so they
''' hold only where FormatNumber formats that way. The forms come from clsInitStart's shared fields
''' and some results from the shared clsDaten, so the tests depend on global state.
''' </summary>
Public Class BerechnungenTests
    <Fact>
    Public Sub Kompensation_Vorgaben_UndCosPhiSchonErreicht()
        Run(Sub()
                Dim Haupt As frmMain = Hauptfenster()
                Haupt.ToolStripButton3.PerformClick()
                Dim f As frmKompensation = clsInitStart.fKompensation
                Assert.Same(Haupt, f.MdiParent)
                ' The test expects frmMain to hide its own toolbar while this child is open and to
                ' show it again once the child has closed.
                Assert.False(Haupt.ToolStrip1.Visible)
                f.ToolStripButton2.PerformClick()
                Assert.Contains("P: 350.00 kW", Zeile(f.lstErgeb, "P:"))
                Assert.Contains("Q: 242.03 kvar", Zeile(f.lstErgeb, "Q:"))
                Assert.Contains("C: 4,815.07 µF", Zeile(f.lstErgeb, "C:"))
                Assert.Contains("LK: 0.15 mH", Zeile(f.lstErgeb, "LK:"))
                Assert.Contains("XN: 15.65 mOhm", Zeile(f.lstErgeb, "XN:"))
                Assert.Contains("fr: 163.37 Hz", Zeile(f.lstErgeb, "fr:"))
                Assert.Contains("dU: 2.37 %", Zeile(f.lstErgeb, "dU:"))
                Assert.Equal(242.03, clsDaten.Q, 2)
                ' A comma as decimal separator exercises NumInputCheck. A load cos φ at or above
                ' the target makes Q ≤ 0, which leaves only the P line and the notice.
                f.txtCOSPHB.Text = "0,96"
                f.ToolStripButton2.PerformClick()
                Assert.Equal(2, f.lstErgeb.Items.Count)
                Assert.Equal("Keine Kompensation erforderlich", f.lstErgeb.Items(1))
                f.ToolStripButton1.PerformClick()
                ' Lets pending window messages run before the disposal and toolbar checks.
                Application.DoEvents()
                Assert.True(f.IsDisposed)
                Assert.True(Haupt.ToolStrip1.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Motor_Vorgaben_UndLastmomentZuGross()
        Run(Sub()
                Hauptfenster().ToolStripButton8.PerformClick()
                Dim f As frmMotor = clsInitStart.fMotor
                Assert.Same(Hauptfenster(), f.MdiParent)
                f.ToolStripButton2.PerformClick()
                ' The two MA lines share a label, so the lines are joined and searched by label
                ' and value together.
                Dim Text As String = String.Join(vbLf, f.lstErgeb.Items.Cast(Of String)())
                For Each Erwartet As String In {"IM: 132.50 A", "IAM: 927.51 A", "IB: 721.69 A", "USV: 94.05 %", "MA: 2.21 MN",
                                                "UMV: 89.97 %", "MA: 2.02 MN", "MN: 482.32 Nm", "MB: 832.40 Nm", "TH: 0.37 s", "Hochlaufzeit zulässig"}
                    Assert.Contains(Erwartet, Text)
                Next
                Assert.Equal(2, f.lstErgeb.Items.Cast(Of String)().Count(Function(s) s = "Motor läuft an"))
                ' 0.2 is below the minimum of 1, so NumInputCheck returns 1 before the value is
                ' stored in the Integer ZT.
                f.txtZT.Text = "0.2"
                f.ToolStripButton2.PerformClick()
                Assert.Equal(1, clsDaten.ZT)
                ' MW at its maximum of 3 exceeds the starting torques and makes MB negative, so
                ' the list ends with the run-up notice and has no TH line.
                f.txtMW.Text = "3"
                f.ToolStripButton2.PerformClick()
                Assert.Contains("Motor läuft nicht an", f.lstErgeb.Items.Cast(Of String)())
                Assert.Equal("Motor läuft nicht hoch", f.lstErgeb.Items(f.lstErgeb.Items.Count - 1))
                Assert.Null(Zeile(f.lstErgeb, "TH:"))
            End Sub)
    End Sub

    <Fact>
    Public Sub MechKurz_Vorgaben_FlachAndereStuetzung_UndUeberlastet()
        Run(Sub()
                Hauptfenster().ToolStripButton5.PerformClick()
                Dim f As frmMechKurz = clsInitStart.fMechKurz
                Assert.Same(Hauptfenster(), f.MdiParent)
                f.ToolStripButton2.PerformClick()
                Assert.Contains("Fm3: 1,385.64 N", Zeile(f.lstErgeb, "Fm3:"))
                Assert.Contains("Z: 1,000.00 mm³", Zeile(f.lstErgeb, " Z:"))
                Assert.Contains("sigmam: 173.21 N/mm²", Zeile(f.lstErgeb, "sigmam:"))
                Assert.Contains("sigmazul: 375.00 N/mm²", Zeile(f.lstErgeb, "sigmazul:"))
                ' Berechnen always adds the verdict as the fifth line, so a fixed index finds it.
                Assert.Equal("Schiene kurzschlussfest", f.lstErgeb.Items(4))
                Assert.Contains("FdA: 1,870.61 N", Zeile(f.lstErgeb, "FdA:"))
                Assert.Contains("FdB: 1,870.61 N", Zeile(f.lstErgeb, "FdB:"))
                ' Upright, Z = d·b²/6 = 6000 mm³ from the same b and d. Support entry 3 gives β
                ' 0.73, so σ = 0.73·1385.64·1000/48000 ≈ 21.07.
                f.cboLage.SelectedIndex = 1
                f.cboStuetzung.SelectedIndex = 3
                f.ToolStripButton2.PerformClick()
                Assert.Contains("Z: 6,000.00 mm³", Zeile(f.lstErgeb, " Z:"))
                Assert.Contains("sigmam: 21.07 N/mm²", Zeile(f.lstErgeb, "sigmam:"))
                Assert.Contains("FdA: 1,402.96 N", Zeile(f.lstErgeb, "FdA:"))
                ' FdA and FdB use α 0.375 and 1.25: 2.7·0.375·1385.64 ≈ 1402.96 N and
                ' 2.7·1.25·1385.64 ≈ 4676.54 N.
                Assert.Contains("FdB: 4,676.54 N", Zeile(f.lstErgeb, "FdB:"))
                f.cboLage.SelectedIndex = 0
                f.cboStuetzung.SelectedIndex = 0
                f.txtip.Text = "100"
                f.ToolStripButton2.PerformClick()
                ' Stress grows with ip²: 1082.53/173.21 = 6.25 = (100/40)², far above 375.
                Assert.Contains("sigmam: 1,082.53 N/mm²", Zeile(f.lstErgeb, "sigmam:"))
                Assert.Equal("Schiene nicht kurzschlussfest", f.lstErgeb.Items(4))
            End Sub)
    End Sub

    <Fact>
    Public Sub ThermKurz_Vorgaben_WerkstoffeUndZuKleinerQuerschnitt()
        Run(Sub()
                Hauptfenster().ToolStripButton6.PerformClick()
                Dim f As frmThermKurz = clsInitStart.fThermKurz
                Assert.Same(Hauptfenster(), f.MdiParent)
                f.ToolStripButton2.PerformClick()
                Assert.Contains("m: 0.04", Zeile(f.lstErgeb, " m:"))
                Assert.Contains("Ith: 20.44 kA", Zeile(f.lstErgeb, "Ith:"))
                Assert.Contains("Sthr: 132.76 A/mm²", Zeile(f.lstErgeb, "Sthr:"))
                Assert.Contains("Sth: 34.07 A/mm²", Zeile(f.lstErgeb, "Sth:"))
                ' Szul equals Sthr because √(1/Tk) is 1 at Tk = 1 s.
                Assert.Contains("Szul: 132.76 A/mm²", Zeile(f.lstErgeb, "Szul:"))
                Assert.Contains("Amin: 153.98 mm²", Zeile(f.lstErgeb, "Amin:"))
                Assert.Equal("Leiter thermisch kurzschlussfest", f.lstErgeb.Items(5))
                f.cboWerkstoff.SelectedIndex = 1
                f.ToolStripButton2.PerformClick()
                ' The other materials change only Sthr, through their entries in the material
                ' tables.
                Assert.Contains("Sthr: 87.72 A/mm²", Zeile(f.lstErgeb, "Sthr:"))
                f.cboWerkstoff.SelectedIndex = 2
                f.ToolStripButton2.PerformClick()
                Assert.Contains("Sthr: 48.68 A/mm²", Zeile(f.lstErgeb, "Sthr:"))
                f.cboWerkstoff.SelectedIndex = 0
                f.txtA.Text = "150"
                f.ToolStripButton2.PerformClick()
                ' 150 mm² is below Amin 153.98 mm², so Sth ≈ 20440/150 ≈ 136 A/mm² exceeds Szul
                ' 132.76.
                Assert.Equal("Leiter nicht thermisch kurzschlussfest", f.lstErgeb.Items(5))
            End Sub)
    End Sub
End Class
