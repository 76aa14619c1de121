Imports System.IO

Public Class KurzschlussTests
    ''' <summary>
    ''' Oeffnen clicks toolbar button 7 of the main window and returns the short-circuit form
    ''' instance kept in clsInitStart.
    ''' </summary>
    Private Shared Function Oeffnen() As frmKurzschluss
        Hauptfenster().ToolStripButton7.PerformClick()
        Return clsInitStart.fKurzschluss
    End Function

    <Fact>
    Public Sub Strahlennetz_NetzTrafoKabelMotorGenerator_FuegenIhreWerteHinzu()
        Run(Sub()
                Dim f As frmKurzschluss = Oeffnen()
                Assert.Same(Hauptfenster(), f.MdiParent)
                ' The transformer and cable steps stay disabled until a grid feed has been
                ' entered; the assertion after the grid step shows the transformer button being
                ' enabled by it.
                Assert.False(f.btnOKTrafo.Enabled)
                Assert.False(f.btnOKKabel.Enabled)
                ' Each OK appends a block of lines to lstErgeb, and Zeile takes the last line that
                ' contains a label. The checks therefore read the running sums after the element
                ' just added.
                Klicke(f.btnOKNetz)
                Assert.Contains("437.8000 mOhm", Zeile(f.lstErgeb, "XSum:"))
                Assert.Contains("14.43 kA", Zeile(f.lstErgeb, "I""k:"))
                Assert.True(f.btnOKTrafo.Enabled)
                Klicke(f.btnOKTrafo)
                Assert.Contains("SnT: 1.6 MVA", Zeile(f.lstErgeb, "SnT:"))
                ' Adding the transformer brings XSum from 437.8 down to 6.6061 mOhm and raises I"k
                ' from 14.43 to 36.18 kA. The cable, motor and generator after it move XSum to
                ' 14.8061, 14.1513 and 0.7858 mOhm.
                Assert.Contains("6.6061 mOhm", Zeile(f.lstErgeb, "XSum:"))
                Assert.Contains("36.18 kA", Zeile(f.lstErgeb, "I""k:"))
                Klicke(f.btnOKKabel)
                Assert.Contains("NYY-J 4x95 SE", Zeile(f.lstErgeb, "Typ:"))
                Assert.Contains("14.8061 mOhm", Zeile(f.lstErgeb, "XSum:"))
                Klicke(f.btnOKMotor)
                Assert.Contains("14.1513 mOhm", Zeile(f.lstErgeb, "XSum:"))
                Klicke(f.btnOKGeno)
                Assert.Contains("0.7858 mOhm", Zeile(f.lstErgeb, "XSum:"))
                Assert.Contains("0.0580 mOhm", Zeile(f.lstErgeb, "RSum:"))
            End Sub)
    End Sub

    <Fact>
    Public Sub LeereFelder_TrafoOhneURInMilliOhm_NetzMitUntergrenzeDerKurzschlussleistung()
        Run(Sub()
                Dim f As frmKurzschluss = Oeffnen()
                Klicke(f.btnOKNetz)
                ' With ur emptied, the transformer still adds a block, and XSum comes out as
                ' 6.6705 instead of the 6.6061 mOhm that the filled field gives.
                f.cbour.Text = ""
                Klicke(f.btnOKTrafo)
                Assert.Contains("6.6705 mOhm", Zeile(f.lstErgeb, "XSum:"))
                f.cboSkQ.Text = ""
                Klicke(f.btnOKNetz)
                ' The thousands comma comes from FormatNumber under the invariant culture that the
                ' UI thread runs in.
                Assert.Contains("109,450.0000 mOhm", Zeile(f.lstErgeb, "XSum:"))
            End Sub)
    End Sub

    <Fact>
    Public Sub Eingaben_NetzUndTrafoWerteFolgenEinander_AlleTrafoleistungenAngeboten()
        Run(Sub()
                Dim f As frmKurzschluss = Oeffnen()
                f.cboSkQ.SelectedIndex = 8
                ' Choosing an SkQ fills IkQ. Choosing a voltage then recomputes SkQ to 1,000.00
                ' and sets c to the text "1,1", so the grid fields follow one another.
                Assert.Equal("28.87", f.cboIkQ.Text)
                f.cboUnQ.SelectedIndex = 8
                Assert.Equal("1,000.00", f.cboSkQ.Text)
                Assert.Equal("1,1", f.cbocNetz.Text)
                Klicke(f.btnOKNetz)
                Assert.Contains("S""kQ: 1,000.00 MVA", Zeile(f.lstErgeb, "S""kQ:"))
                f.cbour.SelectedIndex = 50
                ' ur and Pk follow each other both ways: ur index 50 gives Pk 24.00, and typing Pk
                ' 8 sets ur to 0.50.
                Assert.Equal("24.00", f.txtPk.Text)
                f.txtPk.Text = "8"
                Assert.Equal("0.50", f.cbour.Text)
                Assert.Equal(13, f.cboSr.Items.Count)
                Assert.Equal("12.500", f.cboSr.Items(12))
                ' Selecting a transformer fills its rating, rated current and Pk. The rating list
                ' offers 13 entries, the last of them 12.500.
                f.cboTrafo.SelectedIndex = 8
                Assert.Equal("2", f.cboSr.Text)
                Assert.Equal("2,886.75 A", f.lblIn.Text)
                Assert.Equal("20.00", f.txtPk.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub SpeichernOeffnenDrucken_ListeKommtZurueck_DruckseitenAusDerListe()
        Run(Sub()
                Dim f As frmKurzschluss = Oeffnen()
                Klicke(f.btnOKNetz)
                Klicke(f.btnOKTrafo)
                ' The page count follows the list length at 36 lines a page. Grid plus transformer
                ' make 16+20 = 36 lines, which is 1 page, and the cable brings this to 52 lines,
                ' which is 2 pages.
                Assert.Equal(1, clsPrint.pubbytDruckSeiten)
                Klicke(f.btnOKKabel)
                Assert.Equal(2, clsPrint.pubbytDruckSeiten)
                ' The lines are captured before saving, and the saved file must equal them line
                ' for line. After the list is cleared, opening the file restores the list and
                ' selects tab 5.
                Dim Zeilen = f.lstErgeb.Items.Cast(Of String)().ToArray()
                Dim Datei As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString & ".dat")
                DateiWaehlen(f.ToolStripButton3, f.SaveFileDialog1, Datei)
                Assert.Equal(Zeilen, File.ReadAllLines(Datei))
                f.lstErgeb.Items.Clear()
                DateiWaehlen(f.ToolStripButton2, f.OpenFileDialog1, Datei)
                Assert.Equal(Zeilen, f.lstErgeb.Items.Cast(Of String)().ToArray())
                Assert.Equal(5, f.TabControl.SelectedIndex)
                File.Delete(Datei)

                f.ToolStripButton4.PerformClick()
                Dim fPrint As frmPrint = clsInitStart.fPrint
                Assert.True(fPrint.Visible)
                Dim Seite1 As String = fPrint.Seitentext(1)
                Assert.StartsWith("ElAss" & vbCrLf & "Kurzschluss in Strahlennetzen", Seite1)
                Assert.Contains("Programm ist nicht registriert!", Seite1)
                Assert.Contains(Zeilen(0), Seite1)
                Assert.DoesNotContain(Zeilen(36), Seite1)
                Assert.Contains(Zeilen(36), fPrint.Seitentext(2))
            End Sub)
    End Sub

    <Fact>
    Public Sub Stammdaten_DateienNurZumLesenOffen_ListenWerdenGefuellt()
        Run(Sub()
                ' Root may write to a read-only file; a reader that lets others only read stands in for it.
                Dim Leser() As FileStream = {"Kabel.txt", "Trafo.txt"}.Select(Function(n) New FileStream(Path.Combine(Application.StartupPath, n), FileMode.Open, FileAccess.Read, FileShare.Read)).ToArray()
                Try
                    Dim f As frmKurzschluss = Oeffnen()
                    ' The transformer file yields 10 entries and the cable file 184. After the
                    ' short-circuit form is closed, the bundling form reads the same cable file to
                    ' the same count.
                    Assert.Equal(10, f.cboTrafo.Items.Count)
                    Assert.Equal(184, f.cboKabel.Items.Count)
                    f.Close()
                    Application.DoEvents()
                    Hauptfenster().ToolStripButton4.PerformClick()
                    Assert.Equal(184, clsInitStart.fKabelbuendelung.cboKabel.Items.Count)
                Finally
                    ' The readers are released in Finally so that the files are free again even
                    ' when an assertion fails.
                    Array.ForEach(Leser, Sub(l) l.Dispose())
                End Try
            End Sub)
    End Sub

    <Fact>
    Public Sub Drucken_LangeListe_JedeSeiteNimmt36Zeilen()
        Run(Sub()
                Dim f As frmKurzschluss = Oeffnen()
                Klicke(f.btnOKNetz)
                ' A grid feed adds 16 lines, a transformer 20, a cable 16, a generator 13: on the way to
                ' six pages the list holds 109, 145 and 181 lines.
                For Each Knopf As Button In {f.btnOKTrafo, f.btnOKTrafo, f.btnOKTrafo, f.btnOKTrafo, f.btnOKGeno,
                                            f.btnOKTrafo, f.btnOKKabel, f.btnOKTrafo, f.btnOKKabel}
                    Klicke(Knopf)
                    Dim Zeilen = f.lstErgeb.Items.Cast(Of String)()
                    ' The page count is the line count divided by 36, rounded up. For example 109
                    ' lines give 4 pages and 181 lines give 6.
                    Assert.Equal(CInt(Math.Ceiling(Zeilen.Count / 36)), CInt(clsPrint.pubbytDruckSeiten))
                    ' str2 to str7 hold the six page texts. Each must equal its slice of 36 list
                    ' lines, each line ending in CRLF, and pages past the last one used must be
                    ' Nothing or empty.
                    Dim Seiten() As String = {clsPrint.str2, clsPrint.str3, clsPrint.str4, clsPrint.str5, clsPrint.str6, clsPrint.str7}
                    For s As Integer = 0 To 5
                        Assert.Equal(String.Concat(Zeilen.Skip(36 * s).Take(36).Select(Function(z) z & vbCrLf)), If(Seiten(s), ""))
                    Next
                Next
                ' The final count is 16 + 6×20 + 2×16 + 13 = 181, which fills exactly six pages'
                ' worth of slices, the last one partly.
                Assert.Equal(181, f.lstErgeb.Items.Count)
            End Sub)
    End Sub
End Class
