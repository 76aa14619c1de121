Imports System.IO

Public Class KabelbuendelungTests
    ''' <summary>
    ''' Berechnet opens the bundling form through the main window's toolbar and checks that it is an
    ''' MDI child whose diameter field holds 35.6 as it opens. It then checks the kind at index Art,
    ''' which must be 0 to 2, since any other index throws on the array, and clicks calculate, so
    ''' callers read the results straight from the returned form.
    ''' </summary>
    Private Shared Function Berechnet(Optional ByVal Art As Integer = 0) As frmKabelbuendelung
        Hauptfenster().ToolStripButton4.PerformClick()
        Dim f As frmKabelbuendelung = clsInitStart.fKabelbuendelung
        Assert.Same(Hauptfenster(), f.MdiParent)
        Assert.Equal("35.6", f.txtd.Text)
        Dim Arten() As RadioButton = {f.optArt0, f.optArt1, f.optArt2}
        Arten(Art).Checked = True
        f.ToolStripButton6.PerformClick()
        Return f
    End Function

    <Fact>
    Public Sub Berechnen_BeispielDerKommentare_SchiebereglerUndMenge()
        Run(Sub()
                Dim f As frmKabelbuendelung = Berechnet()
                Assert.Equal("Einspannlänge 56 cm", f.lbllz.Text)
                Assert.Equal("Anzahl der Lagen 4", f.lblnLmax.Text)
                Assert.Equal("Gesamte Bandlänge ca. 173 m", f.lblBandlaenge.Text)
                ' Ticking chkMenge opens the frame for a desired quantity at height 240. Setting
                ' the trackbar to 25 then updates both the length label and the layer count
                ' without another click on calculate.
                f.chkMenge.Checked = True
                Assert.Equal(240, f.fraGewuenscht.Height)
                f.TrackBar1.Value = 25
                Assert.Equal("25 cm", f.lbllB.Text)
                Assert.Equal("3", f.lblnL.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub Berechnen_WechselstromKraftwirkung_RechnetLagenUndDruckt()
        Run(Sub()
                Dim f As frmKabelbuendelung = Berechnet(2)
                Assert.Equal("Anzahl der Lagen 5", f.lblnLmax.Text)
                f.TrackBar1.Value = 25
                Assert.Equal("3", f.lblnL.Text)
                ' On this form ToolStripButton4 prints. Page 1 of fPrint is expected to open with
                ' the program title and the form's heading and to carry the unregistered notice.
                f.ToolStripButton4.PerformClick()
                Dim Seite As String = clsInitStart.fPrint.Seitentext(1)
                Assert.StartsWith("ElAss" & vbCrLf & "Kurzschlussfeste Bündelung", Seite)
                Assert.Contains("Programm ist nicht registriert!", Seite)
                Assert.Contains("Stosskurzschlussstrom: 63.00 kA", Seite)
                Assert.Contains("Verlegeart           : 2-pol. Kurzschluss max. Kraftw. 1-Ph.-Wechselstrom", Seite)
                Assert.Contains("Anmerkung:", Seite)
            End Sub)
    End Sub

    <Fact>
    Public Sub Berechnen_DurchmesserKeineZahl_WirdRotUndNichtsBerechnet()
        Run(Sub()
                Hauptfenster().ToolStripButton4.PerformClick()
                Dim f As frmKabelbuendelung = clsInitStart.fKabelbuendelung
                ' With a non-numeric diameter the field turns red and the first tab stays
                ' selected. lbllz keeps the text it had on opening, which shows that no result was
                ' written.
                f.txtd.Text = "x"
                f.ToolStripButton6.PerformClick()
                Assert.Equal(Drawing.Color.Red, f.txtd.BackColor)
                Assert.Equal(0, f.tabControl.SelectedIndex)
                Assert.Equal("lbllz", f.lbllz.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SpeichernUndOeffnen_AlleFelderKommenZurueck()
        Run(Sub()
                Dim f As frmKabelbuendelung = Berechnet(1)
                ' A GUID file name in the temp folder keeps runs from colliding.
                Dim Datei As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString & ".dat")
                f.txtProjekt.Text = "Schaltanlage 7"
                f.txtip.Text = "50"
                f.cboBand.SelectedIndex = 2
                f.cboKabel.SelectedIndex = 170
                f.txtd.Text = "41.5"
                Assert.True(f.ToolStripButton3.Visible)
                ' The saved file is in INI form, so iniGet can read key d of section
                ' Kabelbuendelung straight from it.
                DateiWaehlen(f.ToolStripButton3, f.SaveFileDialog1, Datei)
                Assert.Equal("41.5", iniGet("Kabelbuendelung", "d", "", Datei))

                ' Every field, including the kind, is set to a value different from the saved one,
                ' so each assertion after opening proves that the value came from the file.
                f.txtProjekt.Text = ""
                f.txtip.Text = "63"
                f.cboBand.SelectedIndex = 1
                f.cboKabel.SelectedIndex = 180
                f.optArt0.Checked = True
                DateiWaehlen(f.ToolStripButton2, f.OpenFileDialog1, Datei)
                Assert.Equal("Schaltanlage 7", f.txtProjekt.Text)
                Assert.Equal("50", f.txtip.Text)
                Assert.Equal(2, f.cboBand.SelectedIndex)
                Assert.Equal(170, f.cboKabel.SelectedIndex)
                Assert.Equal("41.5", f.txtd.Text)
                Assert.True(f.optArt1.Checked)
                File.Delete(Datei)
            End Sub)
    End Sub
End Class
