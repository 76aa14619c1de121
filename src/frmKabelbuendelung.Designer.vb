<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKabelbuendelung
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKabelbuendelung))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.tabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.gbBand = New System.Windows.Forms.GroupBox()
        Me.cboBand = New System.Windows.Forms.ComboBox()
        Me.gbArt = New System.Windows.Forms.GroupBox()
        Me.picArt = New System.Windows.Forms.PictureBox()
        Me.optArt2 = New System.Windows.Forms.RadioButton()
        Me.optArt1 = New System.Windows.Forms.RadioButton()
        Me.optArt0 = New System.Windows.Forms.RadioButton()
        Me.gbKabel = New System.Windows.Forms.GroupBox()
        Me.btnd = New System.Windows.Forms.Button()
        Me.cboKabel = New System.Windows.Forms.ComboBox()
        Me.txtd = New System.Windows.Forms.TextBox()
        Me.lbld = New System.Windows.Forms.Label()
        Me.txtKabel = New System.Windows.Forms.TextBox()
        Me.gbIp = New System.Windows.Forms.GroupBox()
        Me.btnip = New System.Windows.Forms.Button()
        Me.txtip = New System.Windows.Forms.TextBox()
        Me.gbProjekt = New System.Windows.Forms.GroupBox()
        Me.txtProjekt = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.fraGewuenscht = New System.Windows.Forms.GroupBox()
        Me.txtLaenge = New System.Windows.Forms.TextBox()
        Me.lblLaenge_ = New System.Windows.Forms.Label()
        Me.lblBandlaenge = New System.Windows.Forms.Label()
        Me.lblLaenge = New System.Windows.Forms.Label()
        Me.chkMenge = New System.Windows.Forms.CheckBox()
        Me.lblMax = New System.Windows.Forms.Label()
        Me.lblMin = New System.Windows.Forms.Label()
        Me.lblnL = New System.Windows.Forms.Label()
        Me.lblnL_ = New System.Windows.Forms.Label()
        Me.lbllB = New System.Windows.Forms.Label()
        Me.lbllB_ = New System.Windows.Forms.Label()
        Me.TrackBar1 = New gTrackBar.gTrackBar()
        Me.gbMaximalwerte = New System.Windows.Forms.GroupBox()
        Me.lblnLmax = New System.Windows.Forms.Label()
        Me.lbllz = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip1.SuspendLayout()
        Me.tabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gbBand.SuspendLayout()
        Me.gbArt.SuspendLayout()
        CType(Me.picArt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbKabel.SuspendLayout()
        Me.gbIp.SuspendLayout()
        Me.gbProjekt.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.fraGewuenscht.SuspendLayout()
        Me.gbMaximalwerte.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator1, Me.ToolStripButton6})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(467, 39)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = My.Resources.Resources.End_32x32
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton1.Text = "Programm beenden"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.Open_32x32
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "Datei laden"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.Save_32x32
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton3.Text = "Datei speichern"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.Print_32x32
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton4.Text = "Drucken"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.Help_32x32
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton5.Text = "Hilfe aufrufen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.OK_32x32
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton6.Text = "Berechnung starten"
        '
        'tabControl
        '
        Me.tabControl.Controls.Add(Me.TabPage1)
        Me.tabControl.Controls.Add(Me.TabPage2)
        Me.tabControl.Location = New System.Drawing.Point(7, 43)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedIndex = 0
        Me.tabControl.Size = New System.Drawing.Size(453, 330)
        Me.tabControl.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(445, 304)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Bemessungseingaben"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.gbBand)
        Me.GroupBox1.Controls.Add(Me.gbArt)
        Me.GroupBox1.Controls.Add(Me.gbKabel)
        Me.GroupBox1.Controls.Add(Me.gbIp)
        Me.GroupBox1.Controls.Add(Me.gbProjekt)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(429, 292)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'gbBand
        '
        Me.gbBand.Controls.Add(Me.cboBand)
        Me.gbBand.Location = New System.Drawing.Point(212, 63)
        Me.gbBand.Name = "gbBand"
        Me.gbBand.Size = New System.Drawing.Size(206, 44)
        Me.gbBand.TabIndex = 4
        Me.gbBand.TabStop = False
        Me.gbBand.Text = "Polyesterband"
        '
        'cboBand
        '
        Me.cboBand.FormattingEnabled = True
        Me.cboBand.Location = New System.Drawing.Point(6, 17)
        Me.cboBand.Name = "cboBand"
        Me.cboBand.Size = New System.Drawing.Size(193, 21)
        Me.cboBand.TabIndex = 0
        '
        'gbArt
        '
        Me.gbArt.Controls.Add(Me.picArt)
        Me.gbArt.Controls.Add(Me.optArt2)
        Me.gbArt.Controls.Add(Me.optArt1)
        Me.gbArt.Controls.Add(Me.optArt0)
        Me.gbArt.Location = New System.Drawing.Point(9, 192)
        Me.gbArt.Name = "gbArt"
        Me.gbArt.Size = New System.Drawing.Size(409, 94)
        Me.gbArt.TabIndex = 3
        Me.gbArt.TabStop = False
        Me.gbArt.Text = "Kabelverlegeart"
        '
        'picArt
        '
        Me.picArt.Location = New System.Drawing.Point(298, 17)
        Me.picArt.Name = "picArt"
        Me.picArt.Size = New System.Drawing.Size(104, 68)
        Me.picArt.TabIndex = 3
        Me.picArt.TabStop = False
        '
        'optArt2
        '
        Me.optArt2.AutoSize = True
        Me.optArt2.Location = New System.Drawing.Point(11, 62)
        Me.optArt2.Name = "optArt2"
        Me.optArt2.Size = New System.Drawing.Size(269, 17)
        Me.optArt2.TabIndex = 2
        Me.optArt2.TabStop = True
        Me.optArt2.Text = "2-pol. Kurzschluss max. Kraftw. 1-Ph.-Wechselstrom"
        Me.optArt2.UseVisualStyleBackColor = True
        '
        'optArt1
        '
        Me.optArt1.AutoSize = True
        Me.optArt1.Location = New System.Drawing.Point(11, 40)
        Me.optArt1.Name = "optArt1"
        Me.optArt1.Size = New System.Drawing.Size(251, 17)
        Me.optArt1.TabIndex = 1
        Me.optArt1.TabStop = True
        Me.optArt1.Text = "2-pol. Kurzschluss max.  Kraftwirkung Drehstrom"
        Me.optArt1.UseVisualStyleBackColor = True
        '
        'optArt0
        '
        Me.optArt0.AutoSize = True
        Me.optArt0.Location = New System.Drawing.Point(11, 17)
        Me.optArt0.Name = "optArt0"
        Me.optArt0.Size = New System.Drawing.Size(272, 17)
        Me.optArt0.TabIndex = 0
        Me.optArt0.TabStop = True
        Me.optArt0.Text = "3-pol. Kurzschluss reduzierte Kraftwirkung Drehstrom"
        Me.optArt0.UseVisualStyleBackColor = True
        '
        'gbKabel
        '
        Me.gbKabel.Controls.Add(Me.btnd)
        Me.gbKabel.Controls.Add(Me.cboKabel)
        Me.gbKabel.Controls.Add(Me.txtd)
        Me.gbKabel.Controls.Add(Me.lbld)
        Me.gbKabel.Controls.Add(Me.txtKabel)
        Me.gbKabel.Location = New System.Drawing.Point(8, 113)
        Me.gbKabel.Name = "gbKabel"
        Me.gbKabel.Size = New System.Drawing.Size(411, 73)
        Me.gbKabel.TabIndex = 2
        Me.gbKabel.TabStop = False
        Me.gbKabel.Text = "Kabel"
        '
        'btnd
        '
        Me.btnd.FlatAppearance.BorderSize = 0
        Me.btnd.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnd.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnd.Location = New System.Drawing.Point(382, 16)
        Me.btnd.Name = "btnd"
        Me.btnd.Size = New System.Drawing.Size(21, 21)
        Me.btnd.TabIndex = 4
        Me.btnd.Text = "?"
        Me.btnd.UseVisualStyleBackColor = True
        '
        'cboKabel
        '
        Me.cboKabel.BackColor = System.Drawing.SystemColors.Control
        Me.cboKabel.FormattingEnabled = True
        Me.cboKabel.Location = New System.Drawing.Point(6, 42)
        Me.cboKabel.Name = "cboKabel"
        Me.cboKabel.Size = New System.Drawing.Size(399, 21)
        Me.cboKabel.TabIndex = 3
        '
        'txtd
        '
        Me.txtd.Location = New System.Drawing.Point(330, 16)
        Me.txtd.Name = "txtd"
        Me.txtd.Size = New System.Drawing.Size(46, 20)
        Me.txtd.TabIndex = 2
        Me.txtd.Text = "35,6"
        '
        'lbld
        '
        Me.lbld.AutoSize = True
        Me.lbld.Location = New System.Drawing.Point(201, 19)
        Me.lbld.Name = "lbld"
        Me.lbld.Size = New System.Drawing.Size(123, 13)
        Me.lbld.TabIndex = 1
        Me.lbld.Text = "Außendurchmesser [mm]"
        '
        'txtKabel
        '
        Me.txtKabel.Location = New System.Drawing.Point(6, 16)
        Me.txtKabel.Name = "txtKabel"
        Me.txtKabel.Size = New System.Drawing.Size(189, 20)
        Me.txtKabel.TabIndex = 0
        '
        'gbIp
        '
        Me.gbIp.Controls.Add(Me.btnip)
        Me.gbIp.Controls.Add(Me.txtip)
        Me.gbIp.Location = New System.Drawing.Point(6, 62)
        Me.gbIp.Name = "gbIp"
        Me.gbIp.Size = New System.Drawing.Size(164, 45)
        Me.gbIp.TabIndex = 1
        Me.gbIp.TabStop = False
        Me.gbIp.Text = "Stosskurzschlussstrom ip [kA]"
        '
        'btnip
        '
        Me.btnip.FlatAppearance.BorderSize = 0
        Me.btnip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnip.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnip.ForeColor = System.Drawing.SystemColors.MenuHighlight
        Me.btnip.Location = New System.Drawing.Point(137, 16)
        Me.btnip.Name = "btnip"
        Me.btnip.Size = New System.Drawing.Size(21, 21)
        Me.btnip.TabIndex = 2
        Me.btnip.Text = "?"
        Me.btnip.UseVisualStyleBackColor = True
        '
        'txtip
        '
        Me.txtip.Location = New System.Drawing.Point(8, 17)
        Me.txtip.Name = "txtip"
        Me.txtip.Size = New System.Drawing.Size(123, 20)
        Me.txtip.TabIndex = 0
        Me.txtip.Text = "63"
        '
        'gbProjekt
        '
        Me.gbProjekt.Controls.Add(Me.txtProjekt)
        Me.gbProjekt.Location = New System.Drawing.Point(6, 10)
        Me.gbProjekt.Name = "gbProjekt"
        Me.gbProjekt.Size = New System.Drawing.Size(413, 46)
        Me.gbProjekt.TabIndex = 0
        Me.gbProjekt.TabStop = False
        Me.gbProjekt.Text = "Bezeichnung"
        '
        'txtProjekt
        '
        Me.txtProjekt.Location = New System.Drawing.Point(6, 19)
        Me.txtProjekt.Name = "txtProjekt"
        Me.txtProjekt.Size = New System.Drawing.Size(401, 20)
        Me.txtProjekt.TabIndex = 0
        Me.txtProjekt.Text = "Projekt 1"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.fraGewuenscht)
        Me.TabPage2.Controls.Add(Me.gbMaximalwerte)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(445, 304)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Ergebnisse"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'fraGewuenscht
        '
        Me.fraGewuenscht.Controls.Add(Me.txtLaenge)
        Me.fraGewuenscht.Controls.Add(Me.lblLaenge_)
        Me.fraGewuenscht.Controls.Add(Me.lblBandlaenge)
        Me.fraGewuenscht.Controls.Add(Me.lblLaenge)
        Me.fraGewuenscht.Controls.Add(Me.chkMenge)
        Me.fraGewuenscht.Controls.Add(Me.lblMax)
        Me.fraGewuenscht.Controls.Add(Me.lblMin)
        Me.fraGewuenscht.Controls.Add(Me.lblnL)
        Me.fraGewuenscht.Controls.Add(Me.lblnL_)
        Me.fraGewuenscht.Controls.Add(Me.lbllB)
        Me.fraGewuenscht.Controls.Add(Me.lbllB_)
        Me.fraGewuenscht.Controls.Add(Me.TrackBar1)
        Me.fraGewuenscht.Location = New System.Drawing.Point(9, 59)
        Me.fraGewuenscht.Name = "fraGewuenscht"
        Me.fraGewuenscht.Size = New System.Drawing.Size(424, 239)
        Me.fraGewuenscht.TabIndex = 1
        Me.fraGewuenscht.TabStop = False
        Me.fraGewuenscht.Text = "Die gewünschte Einspannlänge in cm auswählen"
        '
        'txtLaenge
        '
        Me.txtLaenge.Location = New System.Drawing.Point(69, 170)
        Me.txtLaenge.Name = "txtLaenge"
        Me.txtLaenge.Size = New System.Drawing.Size(59, 20)
        Me.txtLaenge.TabIndex = 14
        Me.txtLaenge.Text = "100"
        Me.txtLaenge.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLaenge_
        '
        Me.lblLaenge_.AutoSize = True
        Me.lblLaenge_.Location = New System.Drawing.Point(137, 173)
        Me.lblLaenge_.Name = "lblLaenge_"
        Me.lblLaenge_.Size = New System.Drawing.Size(15, 13)
        Me.lblLaenge_.TabIndex = 13
        Me.lblLaenge_.Text = "m"
        '
        'lblBandlaenge
        '
        Me.lblBandlaenge.AutoSize = True
        Me.lblBandlaenge.Location = New System.Drawing.Point(169, 173)
        Me.lblBandlaenge.Name = "lblBandlaenge"
        Me.lblBandlaenge.Size = New System.Drawing.Size(10, 13)
        Me.lblBandlaenge.TabIndex = 11
        Me.lblBandlaenge.Text = "-"
        '
        'lblLaenge
        '
        Me.lblLaenge.AutoSize = True
        Me.lblLaenge.Location = New System.Drawing.Point(6, 173)
        Me.lblLaenge.Name = "lblLaenge"
        Me.lblLaenge.Size = New System.Drawing.Size(60, 13)
        Me.lblLaenge.TabIndex = 9
        Me.lblLaenge.Text = "Kabellänge"
        '
        'chkMenge
        '
        Me.chkMenge.AutoSize = True
        Me.chkMenge.Location = New System.Drawing.Point(9, 135)
        Me.chkMenge.Name = "chkMenge"
        Me.chkMenge.Size = New System.Drawing.Size(170, 17)
        Me.chkMenge.TabIndex = 8
        Me.chkMenge.Text = "Gesamtbandmenge anzeigen?"
        Me.chkMenge.UseVisualStyleBackColor = True
        '
        'lblMax
        '
        Me.lblMax.AutoSize = True
        Me.lblMax.Location = New System.Drawing.Point(369, 28)
        Me.lblMax.Name = "lblMax"
        Me.lblMax.Size = New System.Drawing.Size(45, 13)
        Me.lblMax.TabIndex = 6
        Me.lblMax.Text = "Maximal"
        '
        'lblMin
        '
        Me.lblMin.AutoSize = True
        Me.lblMin.Location = New System.Drawing.Point(6, 28)
        Me.lblMin.Name = "lblMin"
        Me.lblMin.Size = New System.Drawing.Size(42, 13)
        Me.lblMin.TabIndex = 5
        Me.lblMin.Text = "Minimal"
        '
        'lblnL
        '
        Me.lblnL.AutoSize = True
        Me.lblnL.BackColor = System.Drawing.SystemColors.Window
        Me.lblnL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblnL.Location = New System.Drawing.Point(350, 109)
        Me.lblnL.Name = "lblnL"
        Me.lblnL.Size = New System.Drawing.Size(12, 15)
        Me.lblnL.TabIndex = 4
        Me.lblnL.Text = "-"
        '
        'lblnL_
        '
        Me.lblnL_.AutoSize = True
        Me.lblnL_.Location = New System.Drawing.Point(254, 109)
        Me.lblnL_.Name = "lblnL_"
        Me.lblnL_.Size = New System.Drawing.Size(90, 13)
        Me.lblnL_.TabIndex = 3
        Me.lblnL_.Text = "Anzahl der Lagen"
        '
        'lbllB
        '
        Me.lbllB.AutoSize = True
        Me.lbllB.BackColor = System.Drawing.SystemColors.Window
        Me.lbllB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbllB.Location = New System.Drawing.Point(137, 109)
        Me.lbllB.Name = "lbllB"
        Me.lbllB.Size = New System.Drawing.Size(12, 15)
        Me.lbllB.TabIndex = 2
        Me.lbllB.Text = "-"
        '
        'lbllB_
        '
        Me.lbllB_.AutoSize = True
        Me.lbllB_.Location = New System.Drawing.Point(6, 109)
        Me.lbllB_.Name = "lbllB_"
        Me.lbllB_.Size = New System.Drawing.Size(125, 13)
        Me.lbllB_.TabIndex = 1
        Me.lbllB_.Text = "Gewählte Einspannlänge"
        '
        'TrackBar1
        '
        Me.TrackBar1.AButColorA = System.Drawing.Color.CornflowerBlue
        Me.TrackBar1.AButColorB = System.Drawing.Color.Lavender
        Me.TrackBar1.AButColorBorder = System.Drawing.Color.SteelBlue
        Me.TrackBar1.ArrowColorDown = System.Drawing.Color.GhostWhite
        Me.TrackBar1.ArrowColorHover = System.Drawing.Color.DarkBlue
        Me.TrackBar1.ArrowColorUp = System.Drawing.Color.LightSteelBlue
        Me.TrackBar1.BackColor = System.Drawing.SystemColors.Control
        Me.TrackBar1.BorderColor = System.Drawing.Color.Black
        Me.TrackBar1.BorderShow = False
        Me.TrackBar1.BrushDirection = System.Drawing.Drawing2D.LinearGradientMode.Horizontal
        Me.TrackBar1.BrushStyle = gTrackBar.gTrackBar.eBrushStyle.Vista
        Me.TrackBar1.ChangeLarge = 10
        Me.TrackBar1.ChangeSmall = 1
        Me.TrackBar1.ColorDown = System.Drawing.Color.CornflowerBlue
        Me.TrackBar1.ColorDownBorder = System.Drawing.Color.DarkSlateBlue
        Me.TrackBar1.ColorDownHiLt = System.Drawing.Color.AliceBlue
        Me.TrackBar1.ColorHover = System.Drawing.Color.RoyalBlue
        Me.TrackBar1.ColorHoverBorder = System.Drawing.Color.Blue
        Me.TrackBar1.ColorHoverHiLt = System.Drawing.Color.White
        Me.TrackBar1.ColorUp = System.Drawing.Color.MediumBlue
        Me.TrackBar1.ColorUpBorder = System.Drawing.Color.DarkBlue
        Me.TrackBar1.ColorUpHiLt = System.Drawing.Color.AliceBlue
        Me.TrackBar1.FloatValue = True
        Me.TrackBar1.FloatValueFont = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TrackBar1.FloatValueFontColor = System.Drawing.Color.MediumBlue
        Me.TrackBar1.Label = Nothing
        Me.TrackBar1.LabelAlighnment = System.Drawing.StringAlignment.Near
        Me.TrackBar1.LabelColor = System.Drawing.Color.MediumBlue
        Me.TrackBar1.LabelFont = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.TrackBar1.LabelPadding = New System.Windows.Forms.Padding(3)
        Me.TrackBar1.LabelShow = False
        Me.TrackBar1.Location = New System.Drawing.Point(5, 44)
        Me.TrackBar1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.TrackBar1.MaxValue = 50
        Me.TrackBar1.MinValue = 0
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.TrackBar1.ShowFocus = True
        Me.TrackBar1.Size = New System.Drawing.Size(409, 53)
        Me.TrackBar1.SliderCapEnd = System.Drawing.Drawing2D.LineCap.Round
        Me.TrackBar1.SliderCapStart = System.Drawing.Drawing2D.LineCap.Round
        Me.TrackBar1.SliderColorHigh = System.Drawing.Color.DarkGray
        Me.TrackBar1.SliderColorLow = System.Drawing.Color.Red
        Me.TrackBar1.SliderFocalPt = CType(resources.GetObject("TrackBar1.SliderFocalPt"), System.Drawing.PointF)
        Me.TrackBar1.SliderHighlightPt = CType(resources.GetObject("TrackBar1.SliderHighlightPt"), System.Drawing.PointF)
        Me.TrackBar1.SliderShape = gTrackBar.gTrackBar.eShape.Rectangle
        Me.TrackBar1.SliderSize = New System.Drawing.Size(15, 25)
        Me.TrackBar1.SliderWidth = 8
        Me.TrackBar1.TabIndex = 0
        Me.TrackBar1.TickColor = System.Drawing.Color.DarkGray
        Me.TrackBar1.TickInterval = 10
        Me.TrackBar1.TickType = gTrackBar.gTrackBar.eTickType.TickDown
        Me.TrackBar1.TickWidth = 5
        Me.TrackBar1.UpDownAutoWidth = True
        Me.TrackBar1.UpDownWidth = 30
        Me.TrackBar1.Value = 0
        Me.TrackBar1.ValueBox = gTrackBar.gTrackBar.eValueBox.Float
        Me.TrackBar1.ValueBoxBackColor = System.Drawing.Color.White
        Me.TrackBar1.ValueBoxBorder = System.Drawing.Color.MediumBlue
        Me.TrackBar1.ValueBoxFont = New System.Drawing.Font("Arial", 8.25!)
        Me.TrackBar1.ValueBoxFontColor = System.Drawing.Color.MediumBlue
        Me.TrackBar1.ValueBoxShape = gTrackBar.gTrackBar.eShape.Oval
        Me.TrackBar1.ValueBoxSize = New System.Drawing.Size(30, 20)
        '
        'gbMaximalwerte
        '
        Me.gbMaximalwerte.Controls.Add(Me.lblnLmax)
        Me.gbMaximalwerte.Controls.Add(Me.lbllz)
        Me.gbMaximalwerte.Location = New System.Drawing.Point(9, 11)
        Me.gbMaximalwerte.Name = "gbMaximalwerte"
        Me.gbMaximalwerte.Size = New System.Drawing.Size(424, 38)
        Me.gbMaximalwerte.TabIndex = 0
        Me.gbMaximalwerte.TabStop = False
        Me.gbMaximalwerte.Text = "Maximalwerte"
        '
        'lblnLmax
        '
        Me.lblnLmax.AutoSize = True
        Me.lblnLmax.Location = New System.Drawing.Point(204, 16)
        Me.lblnLmax.Name = "lblnLmax"
        Me.lblnLmax.Size = New System.Drawing.Size(48, 13)
        Me.lblnLmax.TabIndex = 1
        Me.lblnLmax.Text = "lblnLmax"
        '
        'lbllz
        '
        Me.lbllz.AutoSize = True
        Me.lbllz.Location = New System.Drawing.Point(6, 16)
        Me.lbllz.Name = "lbllz"
        Me.lbllz.Size = New System.Drawing.Size(24, 13)
        Me.lbllz.TabIndex = 0
        Me.lbllz.Text = "lbllz"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmKabelbuendelung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(467, 380)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKabelbuendelung"
        Me.Text = "Kurzschlussfeste Bündelung von XLPE isolierten Einleiter-MS-Kabeln"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.tabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.gbBand.ResumeLayout(False)
        Me.gbArt.ResumeLayout(False)
        Me.gbArt.PerformLayout()
        CType(Me.picArt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbKabel.ResumeLayout(False)
        Me.gbKabel.PerformLayout()
        Me.gbIp.ResumeLayout(False)
        Me.gbIp.PerformLayout()
        Me.gbProjekt.ResumeLayout(False)
        Me.gbProjekt.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.fraGewuenscht.ResumeLayout(False)
        Me.fraGewuenscht.PerformLayout()
        Me.gbMaximalwerte.ResumeLayout(False)
        Me.gbMaximalwerte.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gbBand As System.Windows.Forms.GroupBox
    Friend WithEvents cboBand As System.Windows.Forms.ComboBox
    Friend WithEvents gbArt As System.Windows.Forms.GroupBox
    Friend WithEvents picArt As System.Windows.Forms.PictureBox
    Friend WithEvents optArt2 As System.Windows.Forms.RadioButton
    Friend WithEvents optArt1 As System.Windows.Forms.RadioButton
    Friend WithEvents optArt0 As System.Windows.Forms.RadioButton
    Friend WithEvents gbKabel As System.Windows.Forms.GroupBox
    Friend WithEvents cboKabel As System.Windows.Forms.ComboBox
    Friend WithEvents txtd As System.Windows.Forms.TextBox
    Friend WithEvents lbld As System.Windows.Forms.Label
    Friend WithEvents txtKabel As System.Windows.Forms.TextBox
    Friend WithEvents gbIp As System.Windows.Forms.GroupBox
    Friend WithEvents txtip As System.Windows.Forms.TextBox
    Friend WithEvents gbProjekt As System.Windows.Forms.GroupBox
    Friend WithEvents txtProjekt As System.Windows.Forms.TextBox
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents fraGewuenscht As System.Windows.Forms.GroupBox
    Friend WithEvents gbMaximalwerte As System.Windows.Forms.GroupBox
    Friend WithEvents lblnLmax As System.Windows.Forms.Label
    Friend WithEvents lbllz As System.Windows.Forms.Label
    Friend WithEvents btnd As System.Windows.Forms.Button
    Friend WithEvents btnip As System.Windows.Forms.Button
    Friend WithEvents lblBandlaenge As System.Windows.Forms.Label
    Friend WithEvents lblLaenge As System.Windows.Forms.Label
    Friend WithEvents chkMenge As System.Windows.Forms.CheckBox
    Friend WithEvents lblMax As System.Windows.Forms.Label
    Friend WithEvents lblMin As System.Windows.Forms.Label
    Friend WithEvents lblnL As System.Windows.Forms.Label
    Friend WithEvents lblnL_ As System.Windows.Forms.Label
    Friend WithEvents lbllB As System.Windows.Forms.Label
    Friend WithEvents lbllB_ As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As gTrackBar.gTrackBar
    Friend WithEvents lblLaenge_ As System.Windows.Forms.Label
    Friend WithEvents txtLaenge As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
