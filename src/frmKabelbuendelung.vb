' Works out, for a chosen cable, peak short-circuit current, tape width and one of three
' arrangements, a clamping length, a number of tape layers and an approximate total tape length,
' and lets the user save, reload and print the inputs and results. Load fills the tape list and
' reads Kabel.txt into cboKabel, whose selection fills the name and diameter boxes. Switching to
' the second tab runs Berechnen, which sets the form fields ip, d, b, lz and nLmax and sizes
' TrackBar1. Moving the bar recomputes nL for the chosen length, and every change of the bar or
' the length box ends in Berechnen_Bandlaenge, which refreshes the print strings that the print
' button depends on.
Imports System.Windows.Forms
Imports System.IO
Imports System.Drawing
Public Class frmKabelbuendelung
    ''' <summary>
    ''' NumInputCheck is called with the text and the lower and upper bounds as strings; the raw
    ''' text is still checked with IsNumeric afterwards.
    ''' </summary>
    Dim cNIC As New clsNumInputCheck

    ''' <summary>
    ''' Form-level values set by Berechnen and reused by TrackBar1_ValueChanged and
    ''' Berechnen_Bandlaenge, so those handlers only give meaningful numbers after Berechnen has
    ''' run.
    ''' </summary>
    Dim ip As Double
    Dim d As Double
    Dim b As Double
    Dim lz As Double
    ''' <summary>
    ''' Layer count for the full length lz; it is shown instead of nL while the bar sits at its
    ''' maximum.
    ''' </summary>
    Dim nLmax As Double
    Dim lb As Double
    ''' <summary>
    ''' Berechnen_Bandlaenge overwrites this from the text of lblnL, so the label is what the tape
    ''' length is based on.
    ''' </summary>
    Dim nL As Double

    Private Sub frmKabelbuendelung_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With fKabelbuendelung
            .MdiParent = frmMain
            .Left = 20 : .Top = 10
        End With
     
        pubstrChildFormAktivName = "KABELBUENDELUNG"
        ' Save and print stay hidden until Berechnen has finished once.
        ToolStripButton3.Visible = False
        ToolStripButton4.Visible = False

        cboBand.Items.Add("Scotch 45 bk, 19 mm breit")
        cboBand.Items.Add("Scotch 45 bk, 25 mm breit")
        cboBand.Items.Add("Scotch 45, 19 mm breit")
        cboBand.Items.Add("Scotch 45, 25 mm breit")
        ' Berechnen maps indices 0 and 2 to 19 mm and 1 and 3 to 25 mm, so the order of these four
        ' entries must not change.
        cboBand.SelectedIndex = 1

        Kabeldatei_einlesen("Kabel.txt")

        picArt.Image = My.Resources.Kabelbuendelung2_100x65
        ' 156 is the collapsed height that chkMenge also restores when unchecked.
        optArt0.Checked = True : fraGewuenscht.Height = 156
    End Sub

    Private Sub frmKabelbuendelung_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        pubstrChildFormAktivName = ""
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Me.Close()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            With OpenFileDialog1
                .Title = "Datei öffnen"                                     'Dateien 
                .InitialDirectory = Application.StartupPath                 'Pfad des Programms
                .Filter = "Dateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*"    'Dateitypen festlegen
                .RestoreDirectory = True

                If .ShowDialog = Windows.Forms.DialogResult.OK _
                        Then
                    ' Reads back the same keys that ToolStripButton3 writes; CInt and CBool throw
                    ' on empty or malformed values, and the Catch shows that message.
                    txtProjekt.Text = iniGet("Kabelbuendelung", "Projekt", "", .FileName)
                    txtip.Text = iniGet("Kabelbuendelung", "ip", "", .FileName)
                    cboBand.SelectedIndex = CInt(iniGet("Kabelbuendelung", "Band", "", .FileName))
                    ' This fires cboKabel_SelectedIndexChanged, and if the index changes, txtd is
                    ' overwritten with the diameter of that list entry, so the saved diameter is
                    ' loaded after it.
                    cboKabel.SelectedIndex = CInt(iniGet("Kabelbuendelung", "Typ", "", .FileName))
                    txtd.Text = iniGet("Kabelbuendelung", "d", "", .FileName)

                    ' The stored values come from Boolean.ToString, so CBool receives "True" or
                    ' "False".
                    optArt0.Checked = CBool(iniGet("Kabelbuendelung", "Art0", "", .FileName))
                    optArt1.Checked = CBool(iniGet("Kabelbuendelung", "Art1", "", .FileName))
                    optArt2.Checked = CBool(iniGet("Kabelbuendelung", "Art2", "", .FileName))

                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            With SaveFileDialog1
                .Title = "Datei speichern"              'Dateien 
                .InitialDirectory = Application.StartupPath 'Pfad des Programms
                .FileName = "Meine Berechnungen.dat"
                .Filter = "Dateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*" 'Dateitypen festlegen

                If .ShowDialog = Windows.Forms.DialogResult.OK Then
                    ' The first entry uses a section built from the file name and records the save
                    ' time as dd.MM.yyyy / HH.mm.ss.
                    iniSet("Pfad-/Dateiname: " & .FileName, "Datum/Zeit", Format(Now(), "dd.MM.yyyy") & " / " & Format(Now(), "HH.mm.ss"), .FileName)
                    iniSet("Kabelbuendelung", "Projekt", txtProjekt.Text, .FileName)
                    iniSet("Kabelbuendelung", "ip", txtip.Text, .FileName)
                    iniSet("Kabelbuendelung", "Band", cboBand.SelectedIndex.ToString, .FileName)
                    iniSet("Kabelbuendelung", "d", txtd.Text, .FileName)
                    iniSet("Kabelbuendelung", "Typ", cboKabel.SelectedIndex.ToString, .FileName)
                    iniSet("Kabelbuendelung", "Art0", optArt0.Checked.ToString, .FileName)
                    iniSet("Kabelbuendelung", "Art1", optArt1.Checked.ToString, .FileName)
                    iniSet("Kabelbuendelung", "Art2", optArt2.Checked.ToString, .FileName)
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            ' PrintTextDefinieren sets str2, so after a tape-length calculation here the print
            ' form opens; otherwise the click does nothing.
            If str2 <> Nothing Then
                ' The print form is reused unless it was never created or has been disposed.
                If fPrint Is Nothing OrElse fPrint.IsDisposed = True Then fPrint = New frmPrint()
                fPrint.Show()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If System.IO.File.Exists(Application.StartupPath + "\" + "ElAssKabelbündelung.chm") Then
            Help.ShowHelp(Me, Application.StartupPath + "\" + "ElAssKabelbündelung.chm")
        Else
            MessageBox.Show("Die Hilfedatei (ElAssKabelbündelung.chm) konnte " + vbNewLine + _
                            "im Anwenderverzeichnis nicht gefunden werden!", _
                            "Hinweis ...", MessageBoxButtons.OK, MessageBoxIcon.Warning)

        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        ' Changing the tab fires tabControl_SelectedIndexChanged, which runs the calculation.
        tabControl.SelectTab(1)
    End Sub

    ''' <summary>
    ''' Each line of the file becomes one list entry; cboKabel_SelectedIndexChanged reads the sixth
    ''' ";"-separated field, so every line needs at least six fields.
    ''' </summary>
    Private Sub Kabeldatei_einlesen(ByVal KabelDatei As String)
        If File.Exists(Application.StartupPath + "\" + KabelDatei) = True Then

            Dim fs As FileStream = New FileStream(Application.StartupPath + "\" + KabelDatei, FileMode.Open, FileAccess.Read)
            Dim sr As StreamReader = New StreamReader(fs)
            cboKabel.Items.Clear()
            While sr.Peek <> -1
                cboKabel.Items.Add(sr.ReadLine())
            End While

            ' Closing the reader also closes the FileStream underneath.
            sr.Close()
            ' Requires at least 181 lines; the selection fires cboKabel_SelectedIndexChanged,
            ' which fills txtKabel and txtd.
            cboKabel.SelectedIndex = 180
        Else
            MessageBox.Show("Die Kabeldatei konnte im Anwenderverzeichnis" + vbNewLine + _
                            "nicht gefunden werden!", _
                            "Hinweis ...", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub

    Private Sub optArt0_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optArt0.CheckedChanged
        If optArt0.Checked = True Then
            picArt.Image = My.Resources.Kabelbuendelung2_100x65
        End If
    End Sub

    Private Sub optArt1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optArt1.CheckedChanged
        If optArt1.Checked = True Then
            picArt.Image = My.Resources.Kabelbuendelung1_100x65
        End If
    End Sub

    ''' <summary>
    ''' Art2 shows the same picture as Art1; they differ in the tape-length factor (2 instead of 3)
    ''' and the printed arrangement text.
    ''' </summary>
    Private Sub optArt2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optArt2.CheckedChanged
        If optArt2.Checked = True Then
            picArt.Image = My.Resources.Kabelbuendelung1_100x65
        End If
    End Sub

    Private Sub cboKabel_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboKabel.SelectedIndexChanged
        ' Field 0 gives the cable name and field 5 the outer diameter; a line with fewer fields
        ' raises an exception that is not caught here.
        Dim feldstring() As String = Split(cboKabel.Text, Delimiter:=";")

        txtKabel.Text = Trim(feldstring(0))
        txtd.Text = Trim(feldstring(5))

    End Sub

    Private Sub btnip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnip.Click
        Help.ShowPopup(Me, _
                       ("Geben Sie hier den maximal möglichen Augenblickswert " _
                        + vbNewLine + "(Scheitelwert) des zu erwartenden Kurzschlussstroms ein. " _
                        + vbNewLine + "Falls nur der Anfangs-Kurzschlusswechselstrom Ik" & Chr(34) _
                        + vbNewLine + "bekannt ist, so kann auch ip ~ Ik" & Chr(34) & " x 2,5 angenommen" _
                        + vbNewLine + "werden."), btnip.PointToScreen(New Point(70, 40)))

    End Sub

    Private Sub btnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnd.Click
        Help.ShowPopup(Me, _
                       ("Der Kabelaußendurchmesser wird aus dem angewählten Eintrag der ListBox übernommen. " + _
                        "Sollte das gewünschte Kabel dort nicht vorhanden sein, so ist der Kabelaußendurchmesser in [mm]" & _
                        " einzugeben. Es besteht jedoch auch die Möglichkeit die Kabeldatei (Kabel.txt) mit einem" & _
                        " Texteditor zuerweitern. Die Textformatierung gemäß Vorgabe!"), lbld.PointToScreen(New Point(50, 25)))

    End Sub

    '******************************************************************************************
    'Berechnen
    '******************************************************************************************
    Private Sub tabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabControl.SelectedIndexChanged

        ' Only the second tab triggers a calculation; returning to the input tab does nothing.
        Select Case tabControl.SelectedIndex
            Case 1
                Berechnen()
        End Select
    End Sub

    Private Sub TrackBar1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TrackBar1.ValueChanged
        lbllB.Text = FormatNumber(TrackBar1.Value, 0) & " cm"
        lb = TrackBar1.Value

        ' Same formula as nLmax in Berechnen but with the chosen length lb instead of lz. Example
        ' ip 50, d 40, b 25, Art0, lb 50: 2500·50/70/40/25 = 1.786, plus 1 gives 2.786, times
        ' 0.866 gives 2.41.
        If optArt0.Checked = True Then nL = ((ip * ip) * lb / 70 / d / b + 1) * 0.866
        If optArt1.Checked = True Or optArt2.Checked = True Then nL = (ip * ip) * lb / 70 / d / b + 1
        ' Int(x + 1) raises a fraction to the next whole number and a whole number by one: 2.41
        ' becomes 3, 3.0 becomes 4.
        nL = Int(nL + 1)

        ' At the maximum the label shows nLmax, which was computed from the unrounded lz rather
        ' than the truncated bar maximum.
        If TrackBar1.Value = TrackBar1.MaxValue Then
            lbllB.Text = FormatNumber(TrackBar1.MaxValue, 0) + " cm"
            lblnL.Text = FormatNumber(nLmax, 0)
        Else
            lblnL.Text = FormatNumber(nL, 0)
        End If

        Berechnen_Bandlaenge()
    End Sub

    Private Sub chkMenge_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMenge.CheckedChanged
        If chkMenge.Checked = True Then
            fraGewuenscht.Height = 240
        Else
            fraGewuenscht.Height = 156
        End If
    End Sub

    ''' <summary>
    ''' The tape length is recalculated on every key release, so partial input can briefly turn the
    ''' box red.
    ''' </summary>
    Private Sub txtLaenge_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtLaenge.KeyUp
        Berechnen_Bandlaenge()
    End Sub

    Private Sub Berechnen()
        Try
            ' Only txtd is checked with IsNumeric below; txtip relies on the converter and the
            ' Catch.
            ip = cNIC.NumInputCheck(txtip.Text, "1", "500")
            d = cNIC.NumInputCheck(txtd.Text, "1", "100")

            If IsNumeric(txtd.Text) = False Then
                txtd.BackColor = Color.Red
                tabControl.SelectTab(0)
                Exit Sub
            Else
                txtd.BackColor = Color.White
            End If

            Select Case cboBand.SelectedIndex
                Case 0, 2 '19 mm breit
                    b = 19

                Case 1, 3 '25 mm breit
                    b = 25

            End Select

            ' Example d 40, ip 50: 2.8·40·40/50 = 89.6, shown as about 90 cm.
            lz = 2.8 * d * d / ip

            ' The 0.866 factor applies only to Art0. Example ip 50, d 40, b 25, lz 89.6: 3.2 plus
            ' 1 gives 4.2, times 0.866 gives 3.64, and Int(4.64) gives 4 layers.
            If optArt0.Checked = True Then nLmax = ((ip * ip) * lz / 70 / d / b + 1) * 0.866
            If optArt1.Checked = True Or optArt2.Checked = True Then nLmax = (ip * ip) * lz / 70 / d / b + 1
            nLmax = Int(nLmax + 1)

            lbllz.Text = "Einspannlänge " + FormatNumber(lz, 0) + " cm"
            lblnLmax.Text = "Anzahl der Lagen " + FormatNumber(nLmax, 0)

            'Trackbar füllen
            TrackBar1.MinValue = CInt(Int(0.6 * d + 0.5))
            ' Example d 40, lz 89.6: the minimum is Int(24.5) = 24 (0.6·d rounded) and the maximum
            ' is Int(89.6) = 89.
            TrackBar1.MaxValue = CInt(Int(lz))
            ' Setting Value fires TrackBar1_ValueChanged when it changes; the two labels below are
            ' written again anyway.
            TrackBar1.Value = TrackBar1.MaxValue
            TrackBar1.Refresh()

            lbllB.Text = FormatNumber(TrackBar1.MaxValue, 0) + " cm"
            lblnL.Text = FormatNumber(nLmax, 0)

            ToolStripButton3.Visible = True : ToolStripButton4.Visible = True

            Berechnen_Bandlaenge()

        Catch ex As Exception
            ' Any exception sends the user back to the input tab without a message.
            tabControl.SelectTab(0)

        End Try
    End Sub

    Private Sub Berechnen_Bandlaenge()
        Try
            Dim lges As Double
            ' d·120·π/360 is a third of the circumference π·d; with d added and multiplied by 3
            ' this gives, for d 40, (41.89 + 40)·3 = 245.7 mm per layer and binding.
            If optArt0.Checked = True Then lges = (((d * 120 * Math.PI) / 360) + d) * 3
            If optArt1.Checked = True Then lges = (((d * 120 * Math.PI) / 360) + d) * 3
            If optArt2.Checked = True Then lges = (((d * 120 * Math.PI) / 360) + d) * 2


            Dim l As Double
            l = cNIC.NumInputCheck(txtLaenge.Text, "1", "100000")

            If IsNumeric(txtLaenge.Text) = False Then
                txtLaenge.BackColor = Color.Red
                Exit Sub
            Else
                txtLaenge.BackColor = Color.White
            End If

            ' CDbl throws if the label does not hold a number, and the Catch then switches back to
            ' tab 0.
            nL = CDbl(lblnL.Text)
            lb = TrackBar1.Value
            ' The length is converted from mm to m, multiplied by the layers, the bindings along
            ' the cable (l·100 in cm divided by lb, plus 2, truncated) and 10 % extra. Example
            ' 245.7 mm, nL 4, l 100 m, lb 89: Int(114.36) = 114, so 0.2457·4·114·1.1 ≈ 123 m.
            lges = (lges / 1000) * nL * Int(1 + ((l * 100) / lb) + 1) * 1.1
            lblBandlaenge.Text = "Gesamte Bandlänge ca. " + FormatNumber(lges, 0) + " m"

            ' The print strings are rebuilt after every tape-length result, so they always match
            ' the values on screen.
            PrintTextDefinieren()

        Catch ex As Exception
            tabControl.SelectTab(0)

        End Try

    End Sub

    ''' <summary>
    ''' str2 holds the row labels and str3 the matching values line by line; both must keep the same
    ''' order and number of lines.
    ''' </summary>
    Private Sub PrintTextDefinieren()

        str0 = "ElAss"
        str1 = "Kurzschlussfeste Bündelung von XLPE isolierte Einleiter-Mittelspannungskabeln"
        str2 = Nothing : str3 = Nothing : str4 = Nothing

        ' These twelve label lines pair with the twelve value lines of str3; the two "Maximale"
        ' rows are followed by lbllz and lblnLmax, which already carry their own text.
        str2 = "Projektbezeichenung  :" + vbNewLine + _
               "Stosskurzschlussstrom:" + vbNewLine + _
               "Polyesterband        :" + vbNewLine + _
               "Kabel                :" + vbNewLine + _
               "Kabelaußendurchmesser:" + vbNewLine + _
               "Verlegeart           :" + vbNewLine + _
               "Maximale             :" + vbNewLine + _
               "Maximale             :" + vbNewLine + _
               "Einspannlänge gewählt:" + vbNewLine + _
               "Anzahl der Lagen     :" + vbNewLine + _
               "Kabellänge           :" + vbNewLine + _
               "Menge                :"
        ' If no arrangement option is checked, the printed arrangement stays empty.
        Dim Verlegeart As String = ""
        If optArt0.Checked = True Then Verlegeart = "3-pol. Kurzschluss red. Kraftwirkung"
        If optArt1.Checked = True Then Verlegeart = "2-pol. Kurzschluss max. Kraftwirkung"
        If optArt2.Checked = True Then Verlegeart = "2-pol. Kurzschluss max. Kraftw. 1-Ph.-Wechselstrom"

        str3 = txtProjekt.Text + vbNewLine + _
               FormatNumber(ip, 2) + " kA" + vbNewLine + _
               cboBand.Text + vbNewLine + _
               txtKabel.Text + vbNewLine + _
               txtd.Text + " mm" + vbNewLine + _
               Verlegeart + vbNewLine + _
               lbllz.Text + vbNewLine + _
               lblnLmax.Text + vbNewLine + _
               lbllB.Text + vbNewLine + _
               lblnL.Text + vbNewLine + _
               txtLaenge.Text + " m" + vbNewLine + _
               lblBandlaenge.Text

        str4 = "Anmerkung:" + vbNewLine + vbNewLine + _
                "Formeln, Berechnungsalgorhythmus etc., sind" + vbNewLine + _
                "in der zugehörigen Hilfedatei beschrieben."

    End Sub

End Class
