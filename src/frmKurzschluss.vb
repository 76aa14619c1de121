''' <summary>
''' Computes three-phase short-circuit values for a radial network by adding one element at a time
''' to a running reactance and resistance, XSum and RSum, in milliohms. The network feed step has to
''' run first: it clears the result list, sets the base sums, UBem and Tk, and only then enables the
''' transformer, cable, motor and generator buttons. Each later step refers the sums to the current
''' voltage, then adds its own impedance in series or combines it in parallel. It then appends its
''' inputs to lstErgeb. Every step ends in Ergebnisse, which appends currents and power and splits
''' the list into print pages.
''' </summary>
Public Class frmKurzschluss
    ''' <summary>
    ''' Every numeric input is read through NumInputCheck, which is given a lower and an upper bound
    ''' as strings.
    ''' </summary>
    Private cNIC As New clsNumInputCheck
    ''' <summary>
    ''' These objects only exchange values with the combo boxes: setting one property and reading
    ''' the others keeps the network and transformer boxes matched.
    ''' </summary>
    Private Netz As New CNetz
    Private Trafo As New CTrafo
    ''' <summary>
    ''' Ergebnisse uses this voltage factor, so the value from the most recent network or
    ''' transformer step is the one that counts.
    ''' </summary>
    Private c As Double
    Private UnQ As Double
    Private SkQ As Double
    Private IkQ As Double
    ''' <summary>
    ''' Only Berechnen_Netz sets the fault duration; Ergebnisse uses it for the thermal current.
    ''' </summary>
    Private Tk As Double
    Private UnOS As Double
    Private SnT As Double
    Private uk As Double
    Private uR As Double
    Private UnUS As Double
    Private Un As Double
    ''' <summary>
    ''' Every impedance and the final current are referred to this voltage. It starts as UnQ and
    ''' changes only in the transformer step.
    ''' </summary>
    Private UBem As Double
    Private XL As Double
    Private RL As Double
    Private l As Double
    Private nL As Double
    Private Pn As Double
    Private XM As Double
    Private RM As Double
    Private SrG As Double
    Private xd As Double
    Private XG As Double
    Private RG As Double
    ''' <summary>
    ''' These are the running totals of the network in mOhm, kept between button clicks.
    ''' </summary>
    Private XSum As Double
    ''' <summary>
    ''' Each element holds its own reactance and resistance here before they are folded into XSum
    ''' and RSum. Both are zero between steps.
    ''' </summary>
    Private X1 As Double
    Private RSum As Double
    Private R1 As Double
    Private Z As Double
    Private Ik3 As Double
    Private Sk As Double
    Private k As Double
    Private ip As Double
    Private Ith As Double

    ''' <summary>
    ''' Fills every input box with standard ratings and picks defaults. Setting SelectedIndex fires
    ''' the matching SelectedIndexChanged handlers, which fill the dependent boxes.
    ''' </summary>
    Private Sub frmKurzschluss_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With clsInitStart.fKurzschluss
            .MdiParent = frmMain
            .Left = 20
            .Top = 10
        End With
        '
        clsPrint.pubstrChildFormAktivName = "KURZSCHLUSS"
        '
        ToolStripButton3.Visible = False
        ToolStripButton4.Visible = False
        btnOKTrafo.Enabled = False
        btnOKKabel.Enabled = False
        btnOKMotor.Enabled = False
        btnOKGeno.Enabled = False

        '-------------------------------
        'Frame 1 - Netzeinspeisung
        '-------------------------------
        'Spannung - Un [kV]
        Dim stritems() As String = {"0.4", "0.66", "4.16", _
                                    "6", "7.2", "10", "12", _
                                    "17.5", "20", "24", "30", "36", "40", _
                                    "41.5", _
                                    "45", "50", "52", "60", "70", _
                                    "72.5", "75", "95", "100", _
                                    "110", "200", "220", "245", "275", "300", _
                                    "362", "380"}
        With cboUnQ
            Dim strItem As String
            For Each strItem In stritems
                .Items.Add(strItem)
            Next
            ' Index 5 is 10 kV. Selecting it runs cboUnQ_SelectedIndexChanged, which passes the
            ' voltage to Netz and picks c.
            .SelectedIndex = 5
        End With
        'Faktor c
        With cbocNetz
            .Items.Add("1.0")
            .Items.Add("1.05")
            .Items.Add("1.1")
            .SelectedIndex = 2
        End With
        'Kurzschlussleistung - S"kQ max [MVA]
        Dim w As Integer
        ' This gives 199 entries from 100 to 10000 MVA; index 3 is 250 MVA. Selecting it fills
        ' cboUnQ and cboIkQ from Netz.
        For w = 100 To 10000 Step 50
            cboSkQ.Items.Add(CStr(w))
        Next w
        cboSkQ.SelectedIndex = 3
        'Kurzschlussstrom - I"kQ max [kA]
        Dim strIkQ() As String = {"6.3", "8", "10", "12.5", _
                                  "16", "20", "25", "31.5", _
                                      "40", "50", "63", "80", _
                                      "100"}
        ' cboIkQ gets no default index; its text comes from Netz when cboSkQ is selected above.
        Dim i As Integer
        For i = 0 To 12
            cboIkQ.Items.Add(strIkQ(i))
        Next i
        'Frame 1 - Zeitfaktor tk[s]
        Dim p As Integer
        ' This gives 0.1 to 3.0 s in 0.025 s steps. Index 16 is 100 + 16 × 25 = 500, which is 0.5
        ' s.
        For p = 100 To 3000 Step 25
            cboTk.Items.Add(CStr(p / 1000))
        Next p
        cboTk.SelectedIndex = 16
        
        '-------------------------------
        'Frame 2 - Transformator
        '-------------------------------
        'Spannung - UnOS [kV] - Oberspannungsseite
        Dim q As Integer
        With cboUnOS
            ' The same 31 voltages are used for both sides: index 5 (10 kV) on the upper side and
            ' index 0 (0.4 kV) on the lower side.
            For q = 0 To 30
                .Items.Add(stritems(q))
            Next
            .SelectedIndex = 5
        End With
        'Spannung - UnUS [kV] - Unterspannungsseite
        Dim n As Integer
        With cboUnUS
            For n = 0 To 30
                .Items.Add(stritems(n))
            Next
            .SelectedIndex = 0
        End With
        'Kurzschlussspannung uk [%]
        Dim s As Integer
        With cbouk
            ' The uk values run from 4 to 12 %, and index 2 picks 6 %.
            For s = 4 To 12
                .Items.Add(s)
            Next
            .SelectedIndex = 2
        End With
        'Leistung - SnT [MVA]
        Dim strTrSr() As String = {"0.050", "0.100", "0.160", "0.250", _
                                   "0.400", "0.500", "0.630", _
                                   "1.000", "1.250", "1.600", "2.500", _
                                   "6.300", "12.500"}
        With cboSr
            Dim x As Integer
            For x = 0 To 12
                .Items.Add(strTrSr(x))
            Next x
            ' Index 9 is 1.600 MVA. This runs cboSr_SelectedIndexChanged, which needs cboUnUS to
            ' be filled already for the nominal current.
            .SelectedIndex = 9
        End With
        'Ohmscher Spannungsfall uR [%]
        Dim m As Integer
        With cbour
            ' The uR values run from 1.00 to 2.00 % in 0.01 steps, and index 6 picks 1.06 %.
            For m = 100 To 200
                .Items.Add(m / 100)
            Next m
            .SelectedIndex = 6
        End With
        'Faktor c
        With cbocTrafo
            .Items.Add("1.0")
            .Items.Add("1.05")
            .Items.Add("1.1")
            .SelectedIndex = 1
        End With
        'Typ
        'Stammdaten
        TrafoDatei_einlesen("Trafo.txt")
        
        '-------------------------------
        'Frame 3 - Kabel
        '-------------------------------
        'Typ
        'Stammdaten einlesen
        KabelDatei_einlesen("Kabel.txt")
        'Länge einer Leitung l [m]
        Dim u As Integer
        ' Lengths run from 10 to 300 m, and index 9 picks 100 m.
        With cbol
            For u = 10 To 300 Step 10
                .Items.Add(u)
            Next u
            .SelectedIndex = 9
        End With
        'Anzahl n der parallelen Systeme
        Dim t As Integer
        With cbon
            For t = 1 To 10
                .Items.Add(t)
            Next t
            .SelectedIndex = 0
        End With

        '-------------------------------
        'Frame 4 - Motor
        '-------------------------------
        'Nennscheinleistung Pn [kW]
        Dim strPn() As String = {"0.25", "0.37", "0.55", "0.75", _
                                  "1.1", "1.5", "2.2", "3", _
                                  "4", "5.5", "7.5", "11", _
                                  "15", "18.5", "22", "30", _
                                  "37", "45", "55", "75", _
                                  "90", "110", "132", "160", "200", _
                                  "250", "315", "400", "500"}
        Dim v As Integer
        With cboPn
            ' There are 29 motor ratings; index 19 picks 75 kW.
            For v = 0 To 28
                .Items.Add(strPn(v))
            Next
            .SelectedIndex = 19
        End With

        '-------------------------------
        'Frame 5 - Generator
        '-------------------------------
        'Bemessungsscheinleistung SrG [MVA]
        Dim strSrG() As String = {"10", "20", "25", "30"}
        With cboSrG
            Dim y As Integer
            ' There are four generator ratings; index 2 picks 25 MVA.
            For y = 0 To 3
                .Items.Add(strSrG(y))
            Next y
            .SelectedIndex = 2
        End With
        'Subtransiente Reaktanz x"d [%]
        Dim j As Integer
        With cboxd
            ' The subtransient reactance runs from 9 to 40 %, and index 4 picks 13 %.
            For j = 9 To 40
                .Items.Add(j)
            Next
            .SelectedIndex = 4
        End With

    End Sub

    Private Sub frmKurzschluss_FormClosing(ByVal sender As Object, _
        ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Hilfeverzeichnis anpassen
        clsPrint.pubstrChildFormAktivName = ""

    End Sub

    '----------------------------------------------------------------
    'Beginn - Bedienung Toolstrip                  
    '----------------------------------------------------------------
    Private Sub ToolStripButton1_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        ' Closing the form runs FormClosing, which resets the active child name.
        Me.Close()
    End Sub
    Private Sub ToolStripButton2_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Try
            ' This replaces the result list with the lines of a saved file but does not rebuild
            ' the print text, so printing still uses the last calculation.
            With Me.OpenFileDialog1
                .Title = "Datei öffnen"
                .InitialDirectory = Application.StartupPath
                .FileName = "Meine Berechnungen.dat"
                .Filter = "Dateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*"
                Dim myStream As System.IO.Stream
                Dim myStreamReader As System.IO.StreamReader
                If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    myStream = Me.OpenFileDialog1.OpenFile()
                    If (Not (myStream Is Nothing)) Then
                        myStreamReader = New System.IO.StreamReader(myStream)
                        lstErgeb.Items.Clear()
                        ' Peek returns -1 at the end of the stream, so every line, empty ones
                        ' included, becomes a list item.
                        Do While myStreamReader.Peek <> -1
                            lstErgeb.Items.Add(myStreamReader.ReadLine())
                        Loop
                        myStream.Close()
                    End If
                    ' Tab 5 holds the result list, and every OK button switches to it as well.
                    TabControl.SelectTab(5)
                End If
            End With
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
        End Try
    End Sub
    Private Sub ToolStripButton3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Try
            With Me.SaveFileDialog1
                .Title = "Datei speichern"
                .InitialDirectory = Application.StartupPath
                .FileName = "Meine Berechnungen.dat"
                .Filter = "Dateien (*.dat)|*.dat|Alle Dateien (*.*)|*.*"
                Dim myStream As System.IO.Stream
                Dim myStreamWriter As System.IO.StreamWriter
                Dim Index As Integer
                If .ShowDialog = System.Windows.Forms.DialogResult.OK Then
                    myStream = Me.SaveFileDialog1.OpenFile()
                    If (Not (myStream Is Nothing)) Then
                        ' The writer buffers its output. It is flushed before the stream is
                        ' closed, because closing the stream alone leaves buffered lines
                        ' unwritten.
                        myStreamWriter = New System.IO.StreamWriter(myStream)
                        If (lstErgeb.Items.Count > 0) Then
                            For Index = 0 To lstErgeb.Items.Count - 1
                                myStreamWriter.WriteLine(lstErgeb.Items.Item(Index))
                            Next
                            myStreamWriter.Flush()
                        End If
                        myStream.Close()
                    End If
                End If
            End With
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Try
            ' PrintTextDefinieren fills str2 with the first page. With no page built, the print
            ' form is not opened.
            If Not clsPrint.str2 = Nothing Then
                ' An existing print form is reused. A new one is created only if none exists yet
                ' or the old one was disposed.
                If clsInitStart.fPrint Is Nothing OrElse clsInitStart.fPrint.IsDisposed Then
                    clsInitStart.fPrint = New frmPrint()
                End If
                clsInitStart.fPrint.Show()
            Else
                Exit Sub
            End If
        Catch Ex As Exception
            MessageBox.Show(Ex.Message)
        End Try
    End Sub
    Private Sub ToolStripButton5_Click(ByVal sender As Object, _
        ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        ' The help file is looked up next to the executable.
        If IO.File.Exists(Application.StartupPath & "\ElAssKurzschluss.chm") Then
            Help.ShowHelp(Me, Application.StartupPath & "\ElAssKurzschluss.chm")
        Else
            MessageBox.Show("Die Hilfedatei (ElAssKurzschluss.chm) konnte " _
                   & vbCrLf & "im Anwenderverzeichnis nicht gefunden werden!", "Hinweis ...", _
                       MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    '----------------------------------------------------------------
    'Ende - Bedienung Toolstrip
    '----------------------------------------------------------------

    '----------------------------------------------------------------
    'Beginn - Berechnung Frame 1 - Netzeinspeisung
    '----------------------------------------------------------------
    'Beginn frame 1
    Private Sub cboUnQ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUnQ.SelectedIndexChanged
        'Property zuweisen:
        With Netz
            ' After the voltage is set, the power and current boxes are refilled from Netz so all
            ' three agree.
            .Spannung = cboUnQ.Text
            cboSkQ.Text = .Leistung
            cboIkQ.Text = .Strom
        End With
        'Kontrolle
        UnQ = cNIC.NumInputCheck(cboUnQ.Text, "0.23", "380")

        ' The voltage factor depends on the level: above 1 kV it is 1.1, otherwise 1.05. For
        ' example, 0.4 kV gives 1.05 and 10 kV gives 1.1.
        If UnQ > 1 Then
            cbocNetz.Text = "1,1"
        Else
            cbocNetz.Text = "1,05"
        End If
    End Sub
    Private Sub cboUnQ_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboUnQ.KeyUp
        'Property zuweisn:
        With Netz
            ' KeyUp repeats the selection logic so that typed voltages update Netz and c too.
            .Spannung = cboUnQ.Text
            cboSkQ.Text = .Leistung
            cboIkQ.Text = .Strom
        End With
        'Kontrolle
        UnQ = cNIC.NumInputCheck(cboUnQ.Text, "0.23", "380")

        If UnQ > 1 Then
            cbocNetz.Text = "1,1"
        Else
            cbocNetz.Text = "1,05"
        End If
    End Sub
    Private Sub cboSkQ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSkQ.SelectedIndexChanged
        'Property zuweisen:
        With Netz
            ' A changed short-circuit power is passed to Netz, and the voltage and current boxes
            ' are refilled from it.
            .Leistung = cboSkQ.Text
            cboUnQ.Text = .Spannung
            cboIkQ.Text = .Strom
        End With
    End Sub
    Private Sub cboSkQ_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSkQ.KeyUp
        'Property zuweisen:
        With Netz
            .Leistung = cboSkQ.Text
            cboUnQ.Text = .Spannung
            cboIkQ.Text = .Strom
        End With
    End Sub
    Private Sub cboIkQ_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboIkQ.SelectedIndexChanged
        'Property zuweisen:
        With Netz
            ' A changed short-circuit current is passed to Netz, and the voltage and power boxes
            ' are refilled from it.
            .Strom = cboIkQ.Text
            cboUnQ.Text = .Spannung
            cboSkQ.Text = .Leistung
        End With
    End Sub
    Private Sub cboIkQ_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboIkQ.KeyUp
        'Property zuweisen:
        With Netz
            .Strom = cboIkQ.Text
            cboUnQ.Text = .Spannung
            cboSkQ.Text = .Leistung
        End With
    End Sub

    Private Sub btnOKNetz_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKNetz.Click
        ' The result tab is shown first, then the network calculation starts the chain again from
        ' scratch.
        TabControl.SelectTab(5)
        Berechnen_Netz()
    End Sub

    ''' <summary>
    ''' Starts a new calculation chain: it clears the result list, sets the base sums from the
    ''' network short-circuit power and resets the pending element values.
    ''' </summary>
    Private Sub Berechnen_Netz()

        'Daten einlesen und prüfen
        UnQ = cNIC.NumInputCheck(cboUnQ.Text, "0.23", "380")
        Tk = cNIC.NumInputCheck(cboTk.Text, "0.1", "3")
        c = cNIC.NumInputCheck(cbocNetz.Text, "1", "1.1")
        SkQ = cNIC.NumInputCheck(cboSkQ.Text, "1", "100000")

        'Berechnungen
        XSum = UnQ * UnQ * c * 0.995 * 1000 / SkQ
        ' The network resistance is taken as one tenth of the reactance, so 437.8 gives 43.78
        ' mOhm.
        RSum = XSum * 0.1
        'Ergebnisse in ListBox
        With lstErgeb.Items
            .Clear()
            .Add("Bezeichnung: " & txtBezNetz.Text)
            .Add("Nennspannung                    UnQ: " & FormatNumber(UnQ, 2) & " kV")
            .Add("Max. Netz-Kurzschlussleistung  S""kQ: " & cboSkQ.Text & " MVA")
            .Add("Max. Kurzschlussstrom 3-pol.   I""kQ: " & cboIkQ.Text & " kA")
            .Add("Kurzschlussdauer                 Tk: " & cboTk.Text & " s")
            .Add("Spannungsfaktor                   c: " & cbocNetz.Text)
        End With
        ' No element value is pending after the network step. UBem equals UnQ until a transformer
        ' step refers the sums to another voltage.
        X1 = 0
        R1 = 0
        Un = UnQ
        UBem = Un

        ' Once the base sums exist, the element steps can build on them.
        btnOKTrafo.Enabled = True
        btnOKKabel.Enabled = True
        btnOKMotor.Enabled = True
        btnOKGeno.Enabled = True
        ToolStripButton3.Visible = True
        ToolStripButton4.Visible = True
        Ergebnisse()

    End Sub

    '----------------------------------------------------------------
    'Beginn - Berechnung Frame 2 - Transformator 
    '----------------------------------------------------------------

    Private Sub TrafoDatei_einlesen(ByVal TrafoDatei As String)
        ' The file is read from the startup directory. Each line is one transformer record with
        ' ';'-separated fields.
        If System.IO.File.Exists(Application.StartupPath & "\" & TrafoDatei) Then
            Dim myStream As New System.IO.FileStream(Application.StartupPath & "\" & TrafoDatei, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            With New System.IO.StreamReader(myStream)
                cboTrafo.Items.Clear()
                Do While .Peek <> -1
                    cboTrafo.Items.Add(.ReadLine())
                Loop
                .Close()
                ' The type file needs at least 8 lines. Selecting this line writes its SnT, uR and uk
                ' over the default indices that the Load handler has set before.
                cboTrafo.SelectedIndex = 7
            End With
        Else
            MessageBox.Show("Die TrafoDatei konnte im Anwenderverzeichnis" _
                   & vbCrLf & "nicht gefunden werden!", "Hinweis ...", _
                       MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If

    End Sub
    ''' <summary>
    ''' The lower-side nominal current is SnT × 1000 / (UnUS × √3) in A. For example, 1.6 MVA at 0.4
    ''' kV gives 1600 / 0.4 / 1.732 = 2309.4 A.
    ''' </summary>
    Private Sub TrafoNennstromUS()
        SnT = cNIC.NumInputCheck(cboSr.Text, "0.05", "100")
        UnUS = cNIC.NumInputCheck(cboUnUS.Text, "0.23", "380")
        lblIn.Text = FormatNumber(SnT * 1000 / UnUS / Math.Sqrt(3), 2) & " A"
    End Sub
    'Beginn Frame 2 Transformator 
    'Nennscheinleistung SnT [MVA]
    Private Sub cboSr_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboSr.KeyUp
        'Property zuweisen:
        With Trafo
            ' The checked rating is passed to Trafo, then the nominal current label is refreshed.
            .Scheinleistung = cNIC.NumInputCheck(cboSr.Text, "0.05", "100")
        End With
        TrafoNennstromUS()

    End Sub
    ''' <summary>
    ''' This also handles TextChanged, so text written into cboSr by cboTrafo_SelectedIndexChanged
    ''' updates the current label as well.
    ''' </summary>
    Private Sub cboSr_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboSr.SelectedIndexChanged, cboSr.TextChanged
        'Property zuweisen:
        With Trafo
            .Scheinleistung = cNIC.NumInputCheck(cboSr.Text, "0.05", "100")
        End With
        TrafoNennstromUS()
    End Sub
    'Kurzschlussverluste Pk [kW]
    'Ohmscher Spannungsfall uR [%]
    Private Sub cbour_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbour.KeyUp
        'Property zuweisen:
        With Trafo
            ' The resistive voltage drop is passed to Trafo, and the short-circuit loss box is
            ' refilled from it.
            .Spannungsfall = cbour.Text
            txtPk.Text = .Kurzschlussverluste
        End With
    End Sub
    Private Sub cbour_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbour.SelectedIndexChanged
        'Property zuweisen:
        With Trafo
            .Spannungsfall = cbour.Text
            txtPk.Text = .Kurzschlussverluste
        End With
    End Sub
    Private Sub txtPk_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPk.TextChanged
        'Property zuweisen:
        With Trafo
            ' The reverse direction: a typed loss value is passed to Trafo, and cbour is refilled
            ' from it.
            .Kurzschlussverluste = txtPk.Text
            cbour.Text = .Spannungsfall
        End With

    End Sub
    'Nennspannung US [kV]
    Private Sub cboUnUS_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboUnUS.KeyUp
        ' The nominal current reads cboUnUS itself. Then UBem defaults to the lower voltage, and c
        ' is chosen by the same 1 kV rule as for the network.
        TrafoNennstromUS()
        txtUBemTrafo.Text = cboUnUS.Text
        UnUS = cNIC.NumInputCheck(cboUnUS.Text, "0.23", "380")

        If UnUS > 1 Then
            cbocTrafo.Text = "1,1"
        Else
            cbocTrafo.Text = "1,05"
        End If
    End Sub
    Private Sub cboUnUS_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboUnUS.SelectedIndexChanged
        ' Same as KeyUp, for a selection from the list.
        TrafoNennstromUS()
        txtUBemTrafo.Text = cboUnUS.Text
        UnUS = cNIC.NumInputCheck(cboUnUS.Text, "0.23", "380")

        If UnUS > 1 Then
            cbocTrafo.Text = "1,1"
        Else
            cbocTrafo.Text = "1,05"
        End If
    End Sub
    'Traforeihe auswählen
    Private Sub cboTrafo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTrafo.SelectedIndexChanged
        Dim feldstring() As String

        ' Field 0 is the type name. Fields 1 to 3 fill SnT, uR and uk, so every line needs at
        ' least four fields.
        feldstring = Split(cboTrafo.Text, ";")
        cboSr.Text = Trim(feldstring(1))
        cbour.Text = Trim(feldstring(2))
        cbouk.Text = Trim(feldstring(3))

    End Sub
    'Ende frame 2
    'Beginn Frame 2 - Transformator 
    Private Sub btnOKTrafo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKTrafo.Click
        TabControl.SelectTab(5)
        Berechnen_Trafo()

    End Sub

    ''' <summary>
    ''' Refers the sums built so far from UnOS to UBem, then adds the transformer impedance in
    ''' series and appends the transformer data to the report.
    ''' </summary>
    Private Sub Berechnen_Trafo()

        'Daten einlesen und prüfen
        UnOS = cNIC.NumInputCheck(cboUnOS.Text, "0.23", "380")
        SnT = cNIC.NumInputCheck(cboSr.Text, "0.05", "100")
        UnUS = cNIC.NumInputCheck(cboUnUS.Text, "0.23", "380")
        uk = cNIC.NumInputCheck(cbouk.Text, "3", "20")
        uR = cNIC.NumInputCheck(cbour.Text, "0", "3")
        UBem = cNIC.NumInputCheck(txtUBemTrafo.Text, "0.23", "380")
        c = cNIC.NumInputCheck(cbocTrafo.Text, "1", "1.1")

        ' The sums so far are taken to be at UnOS, so UnOS has to match the voltage of the
        ' previous step.
        Un = UnOS
        'Berechnungen
        XSum = XSum + X1
        X1 = 0
        RSum = RSum + R1
        R1 = 0
        ' An impedance scales with the square of the voltage ratio. For example, 437.8 mOhm at 10
        ' kV, referred to 0.4 kV, becomes 437.8 × 0.04² = 0.70048 mOhm.
        XSum = XSum * (UBem / Un) ^ 2
        RSum = RSum * (UBem / Un) ^ 2
        
        ' Without uR, X is derived from uk like the network reactance and R is one tenth of X. For
        ' example, 0.4 kV, 6 % and 1.6 MVA give X = 0.16 × 6 × 0.995 × 1000 / 160 = 5.97 mOhm.
        If uR = 0 Then
            X1 = UBem ^ 2 * uk * 0.995 * 1000 / (SnT * 100)
            R1 = X1 * 0.1
        Else
            ' X uses √(uk² − uR²), which needs uk ≥ uR. For example, uk = 6 and uR = 1 give X =
            ' 0.16 × 5.916 × 1000 / 160 = 5.916 mOhm and R = 1.0 mOhm.
            X1 = UBem ^ 2 * Math.Sqrt(uk ^ 2 - uR ^ 2) * 1000 / (SnT * 100)
            R1 = UBem ^ 2 * uR * 1000 / (SnT * 100)
        End If
        Dim feldstring() As String
        feldstring = Split(cboTrafo.Text, ";")
        'Ergebnisse in ListBox
        With lstErgeb.Items
            .Add("Bezeichnung: " & txtBezTrafo.Text)
            ' The type name is taken from field 0 of the selected transformer line.
            .Add("Typ:         " & Trim(feldstring(0)))
            .Add("Nennspannung (Oberspannung)    UnOS: " & FormatNumber(UnOS, 2) & " kV")
            .Add("Nennscheinleistung              SnT: " & cboSr.Text & " MVA")
            .Add("Nennstrom Unterspannungsseite  InUS: " & lblIn.Text)
            .Add("Kurzschlussspannung              uk: " & cbouk.Text & " %")
            .Add("Ohmscher Spannungsfall           ur: " & cbour.Text & " %")
            .Add("Nennspannung (Unterspannung)   UnUS: " & FormatNumber(UnUS, 2) & " kV")
            .Add("Bemessungsspannung             UBem: " & FormatNumber(UBem, 2) & " kV")
            .Add("Spannungsfaktor                   c: " & cbocTrafo.Text)
        End With
        ' The transformer impedance is added in series. The pending values return to zero before
        ' the results are computed.
        XSum = XSum + X1
        X1 = 0
        RSum = RSum + R1
        R1 = 0

        Ergebnisse()

    End Sub

    '----------------------------------------------------------------
    'Beginn - Berechnung Frame 3 - Kabel
    '----------------------------------------------------------------

    Private Sub KabelDatei_einlesen(ByVal KabelDatei As String)
        ' Each line of the cable file is one cable record. The default index 24 needs at least 25
        ' lines.
        If System.IO.File.Exists(Application.StartupPath & "\" & KabelDatei) Then
            Dim myStream As New System.IO.FileStream(Application.StartupPath & "\" & KabelDatei, System.IO.FileMode.Open, System.IO.FileAccess.Read)
            With New System.IO.StreamReader(myStream)
                cboKabel.Items.Clear()
                Do While .Peek <> -1
                    cboKabel.Items.Add(.ReadLine())
                Loop
                .Close()
                cboKabel.SelectedIndex = 24
            End With
        Else
            MessageBox.Show("Die KabelDatei konnte im Anwenderverzeichnis" _
                   & vbCrLf & "nicht gefunden werden!", "Hinweis ...", _
                       MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    Private Sub cboKabel_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboKabel.SelectedIndexChanged

        Dim feldstring() As String

        feldstring = Split(cboKabel.Text, ";")
        ' Fields 1 and 2 are reactance and resistance in Ohm/km, as the report labels them. Fields
        ' 3 and 4 are shown as two ampere values.
        txtXL.Text = Trim(feldstring(1))
        txtRL.Text = Trim(feldstring(2))

        lblKabelIn.Text = Trim(feldstring(3)) & " A / " & Trim(feldstring(4)) & " A"

    End Sub

    Private Sub btnOKKabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKKabel.Click
        TabControl.SelectTab(5)
        Berechnen_Kabel()
    End Sub

    ''' <summary>
    ''' Adds the cable in series. If any input is not positive, nothing is appended and Ergebnisse
    ''' is not called.
    ''' </summary>
    Private Sub Berechnen_Kabel()

        'Daten einlesen und prüfen
        XL = cNIC.NumInputCheck(txtXL.Text, "0.01", "30")
        RL = cNIC.NumInputCheck(txtRL.Text, "0.01", "30")
        l = cNIC.NumInputCheck(cbol.Text, "1", "100000")
        nL = cNIC.NumInputCheck(cbon.Text, "1", "20")

        If RL > 0 And XL > 0 And l > 0 And nL > 0 Then
            'Berechnungen
            XSum = XSum + X1
            X1 = 0
            RSum = RSum + R1
            R1 = 0
            ' l in m times Ohm/km gives mOhm, divided by the number of parallel systems. For
            ' example, 100 m, 0.08 Ohm/km and 2 systems give 100 × 0.08 / 2 = 4 mOhm.
            X1 = l / ((1 / XL) * nL)
            R1 = l / ((1 / RL) * nL)
            XSum = XSum + X1
            X1 = 0
            RSum = RSum + R1
            R1 = 0

            'Ergebnisse in ListBox
            Dim feldstring() As String
            feldstring = Split(cboKabel.Text, ";")
            With lstErgeb.Items
                .Add("Bezeichnung: " & txtBezKabel.Text)
                .Add("Typ:         " & Trim(feldstring(0)))
                .Add("Induktiver Widerstand bei 20°C   XL: " & txtXL.Text & " Ohm/km")
                .Add("Leiterwiderstand bei 20°C        RL: " & txtRL.Text & " Ohm/km")
                .Add("Einfache Leitungslänge            l: " & cbol.Text & " m")
                .Add("Anzahl der parallelen Systeme     n: " & cbon.Text)
            End With

            Ergebnisse()

        End If

    End Sub

    '----------------------------------------------------------------
    'Beginn - Berechnung Frame 4 - Motor
    '----------------------------------------------------------------
    Private Sub btnOKMotor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKMotor.Click
        TabControl.SelectTab(5)
        Berechnen_Motor()
    End Sub

    Private Sub Berechnen_Motor()

        'Daten einlesen und prüfen
        Pn = cNIC.NumInputCheck(cboPn.Text, "0.25", "20000")

        If Pn > 0 Then

            'Berechnungen
            XSum = XSum + X1
            X1 = 0
            RSum = RSum + R1
            R1 = 0
            ' The motor reactance is UBem² × 150 × 1000 / Pn, with RM = 0.3 × XM. For example, 0.4
            ' kV and 75 kW give 0.16 × 150 × 1000 / 75 = 320 mOhm and RM = 96 mOhm.
            XM = UBem * UBem * 150 * 1000 / Pn
            RM = XM * 0.3

            X1 = XSum
            R1 = RSum
            ' X and R are each combined as a × b / (a + b), which lowers the sums. For example,
            ' XSum = 10 and XM = 320 give 3200 / 330 = 9.697 mOhm.
            XSum = X1 * XM / (X1 + XM)
            RSum = R1 * RM / (R1 + RM)
            X1 = 0
            R1 = 0
            With lstErgeb.Items
                .Add("Bezeichnung: " & txtBezMotor.Text)
                .Add("Nennwirkleistung                 Pn: " & cboPn.Text & " kW")
            End With

            Ergebnisse()
        End If

    End Sub

    '----------------------------------------------------------------
    'Beginn - Berechnung Frame 5 - Generator
    '----------------------------------------------------------------

    Private Sub btnOKGeno_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnOKGeno.Click
        TabControl.SelectTab(5)
        Berechnen_Geno()
    End Sub

    Private Sub Berechnen_Geno()
        'Daten einlesen und prüfen
        SrG = cNIC.NumInputCheck(cboSrG.Text, "0.1", "50")
        xd = cNIC.NumInputCheck(cboxd.Text, "9", "50")

        If SrG > 0 And xd > 0 Then

            'Berechnungen
            XSum = XSum + X1
            X1 = 0
            RSum = RSum + R1
            R1 = 0
            ' The generator reactance is UBem² × x"d / 100 / SrG in mOhm, with RG = 0.07 × XG. For
            ' example, 10 kV, 13 % and 25 MVA give 100 × 13 × 1000 / 25 / 100 = 520 mOhm and RG =
            ' 36.4 mOhm.
            XG = UBem * UBem * xd * 1000 / SrG / 100
            RG = XG * 0.07

            X1 = XSum
            R1 = RSum
            ' Same parallel rule as for the motor: for example, XSum = 437.8 and XG = 520 give
            ' 227656 / 957.8 = 237.7 mOhm.
            XSum = X1 * XG / (X1 + XG)
            RSum = R1 * RG / (R1 + RG)
            X1 = 0
            R1 = 0
            'Ergebnisse in ListBox
            With lstErgeb.Items
                .Add("Bezeichnung: " & txtBezGeno.Text)
                .Add("Bemessungsscheinleistung        SrG: " & cboSrG.Text & " MVA")
                .Add("Subtransiente Reaktanz          x""d: " & cboxd.Text & " %")
            End With
            Ergebnisse()
        End If

    End Sub

    '----------------------------------------------------------------
    'Beginn - Ermittlung Ergebnisse
    '----------------------------------------------------------------
    Private Sub Ergebnisse()
        ' Results are computed only when both sums are non-zero, which also keeps the division by
        ' XSum and Z defined.
        If XSum <> 0 And RSum <> 0 Then
            'Berechnungen für Endberechnung 
            Z = Math.Sqrt(RSum ^ 2 + XSum ^ 2)
            ' UBem in kV divided by Z in mOhm gives kA. For example, c = 1.1, 10 kV and Z = 439.98
            ' mOhm give 11000 / 1.732 / 439.98 = 14.43 kA, and Sk = 14.43 × 10 × 1.732 = 250 MVA.
            Ik3 = c * UBem * 1000 / Math.Sqrt(3) / Z
            Sk = Ik3 * UBem * Math.Sqrt(3)

            ' The peak factor depends only on RSum / XSum and lies between 1.022 and 1.991. For
            ' example, R/X = 0.1 gives 1.022 + 0.969 × 0.7386 = 1.738, so ip = 1.738 × 14.43 ×
            ' 1.414 = 35.5 kA.
            k = 1.022 + 0.96899 * Math.Exp(-3.0301 * RSum / XSum)
            ip = k * Ik3 * Math.Sqrt(2)
            Dim m, Ib As Double
            ' k − 1 is always above 0.022, so the logarithm exists. For example, k = 1.738 gives m
            ' = −0.01 / ln(0.738) = 0.0329.
            m = -0.01 / Math.Log(k - 1)

            ' Here Ib is m / Tk × (1 − e^(−2Tk/m)). For example, m = 0.0329 and Tk = 0.5 s give Ib
            ' ≈ 0.0657, so Ith = 14.43 × √1.0657 = 14.90 kA.
            Ib = m / Tk * (1 - Math.Exp(-2 * Tk / m))
            Ith = Ik3 * Math.Sqrt(Ib + 1)

            'Ergebnisse in ListBox
            With lstErgeb.Items
                .Add("Reaktanz                       XSum: " & FormatNumber(XSum, 4) & " mOhm")
                .Add("Resistanz                      RSum: " & FormatNumber(RSum, 4) & " mOhm")
                .Add("Impedanz                          Z: " & FormatNumber(Z, 4) & " mOhm")
                .Add("Max. Kurzschlussstrom 3-pol.    I""k: " & FormatNumber(Ik3, 2) & " kA")
                .Add("Kurzschlussleistng              S""k: " & FormatNumber(Sk, 2) & " MVA")
                .Add("Stossfaktor                       k: " & FormatNumber(k, 8))
                .Add("Stosskurzschlussstrom 3-pol.     ip: " & FormatNumber(ip, 2) & " kA")
                .Add("Thermischer Kurzschlussstrom    Ith: " & FormatNumber(Ith, 2) & " kA")
                ' Two empty lines separate this block from the next element's report.
                .Add("")
                .Add("")
            End With

        End If

        ' The print text is rebuilt after every step, even when no result lines were added.
        PrintTextDefinieren()

    End Sub

    '----------------------------------------------------------------
    'Beginn - Druckausgabedefinition
    '----------------------------------------------------------------
    Private Sub PrintTextDefinieren()
        clsPrint.str0 = "ElAss"
        clsPrint.str1 = "Kurzschluss in Strahlennetzen"
        clsPrint.str2 = Nothing
        clsPrint.str3 = Nothing
        clsPrint.str4 = Nothing
        clsPrint.str5 = Nothing
        clsPrint.str6 = Nothing
        clsPrint.str7 = Nothing
        Dim Index As Integer
        'Anzahl der Ergebniszeilen in Listbox
        Dim Zeilenanzahl As Integer
        ' This is the index of the last line, not the count.
        Zeilenanzahl = Me.lstErgeb.Items.Count - 1

        ' One page holds indices 0 to 35. For example, 30 lines give a last index of 29, one page,
        ' and str3 to str7 stay Nothing.
        If Zeilenanzahl > 0 And Zeilenanzahl <= 35 Then
            'Hauptkopf und Kopf1 definieren
            'Kopf2 definieren
            For Index = 0 To Zeilenanzahl
                clsPrint.str2 = clsPrint.str2 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            clsPrint.pubbytDruckSeiten = 1
        End If
        ' For example, 50 lines give a last index of 49: indices 0 to 35 go to str2, 36 to 49 go
        ' to str3, and the page count is 2.
        If Zeilenanzahl > 35 And Zeilenanzahl <= 71 Then
            'Hauptkopf und Kopf1 definieren
            'Kopf2 definieren
            For Index = 0 To 35
                clsPrint.str2 = clsPrint.str2 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf3 definieren
            For Index = 36 To Zeilenanzahl
                clsPrint.str3 = clsPrint.str3 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            clsPrint.pubbytDruckSeiten = 2
        End If
        ' Three pages: the first two are full, and indices 72 and above go to str4.
        If Zeilenanzahl > 71 And Zeilenanzahl <= 107 Then
            'Hauptkopf und Kopf1 definieren
            'Kopf2 definieren
            For Index = 0 To 35
                clsPrint.str2 = clsPrint.str2 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf3 definieren
            For Index = 36 To 71
                clsPrint.str3 = clsPrint.str3 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf4 definieren
            For Index = 72 To Zeilenanzahl
                clsPrint.str4 = clsPrint.str4 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            clsPrint.pubbytDruckSeiten = 3
        End If
        ' Four pages, with the rest from index 108 in str5.
        If Zeilenanzahl > 107 And Zeilenanzahl <= 143 Then
            'Hauptkopf und Kopf1 definieren
            'Kopf2 definieren
            For Index = 0 To 35
                clsPrint.str2 = clsPrint.str2 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf3 definieren
            For Index = 36 To 71
                clsPrint.str3 = clsPrint.str3 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf4 definieren
            For Index = 72 To 107
                clsPrint.str4 = clsPrint.str4 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf5 definieren
            For Index = 108 To Zeilenanzahl
                clsPrint.str5 = clsPrint.str5 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            clsPrint.pubbytDruckSeiten = 4
        End If
        ' Five pages, with the rest from index 144 in str6.
        If Zeilenanzahl > 143 And Zeilenanzahl <= 179 Then
            'Hauptkopf und Kopf1 definieren
            'Kopf2 definieren
            For Index = 0 To 35
                clsPrint.str2 = clsPrint.str2 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf3 definieren
            For Index = 36 To 71
                clsPrint.str3 = clsPrint.str3 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf4 definieren
            For Index = 72 To 107
                clsPrint.str4 = clsPrint.str4 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf5 definieren
            For Index = 108 To 143
                clsPrint.str5 = clsPrint.str5 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf 6 definieren
            For Index = 144 To Zeilenanzahl
                clsPrint.str6 = clsPrint.str6 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            clsPrint.pubbytDruckSeiten = 5
        End If
        ' Six pages, holding at most 216 lines. With more lines, no branch matches, so all page
        ' texts stay Nothing and the page count keeps its old value.
        If Zeilenanzahl > 179 And Zeilenanzahl <= 215 Then
            'Hauptkopf und Kopf1 definieren
            'Kopf2 definieren
            For Index = 0 To 35
                clsPrint.str2 = clsPrint.str2 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf3 definieren
            For Index = 36 To 71
                clsPrint.str3 = clsPrint.str3 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf4 definieren
            For Index = 72 To 107
                clsPrint.str4 = clsPrint.str4 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf5 definieren
            For Index = 108 To 143
                clsPrint.str5 = clsPrint.str5 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf 6 definieren
            For Index = 144 To 179
                clsPrint.str6 = clsPrint.str6 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            'Kopf 7 definieren
            For Index = 180 To Zeilenanzahl
                clsPrint.str7 = clsPrint.str7 & Me.lstErgeb.Items(Index) & vbCrLf
            Next
            clsPrint.pubbytDruckSeiten = 6
        End If

    End Sub

End Class
