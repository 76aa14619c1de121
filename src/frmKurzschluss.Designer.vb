<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKurzschluss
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKurzschluss))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnOKNetz = New System.Windows.Forms.Button()
        Me.gbTk = New System.Windows.Forms.GroupBox()
        Me.cboTk = New System.Windows.Forms.ComboBox()
        Me.gbIkQ = New System.Windows.Forms.GroupBox()
        Me.cboIkQ = New System.Windows.Forms.ComboBox()
        Me.gbSkQ = New System.Windows.Forms.GroupBox()
        Me.cboSkQ = New System.Windows.Forms.ComboBox()
        Me.gbcNetz = New System.Windows.Forms.GroupBox()
        Me.cbocNetz = New System.Windows.Forms.ComboBox()
        Me.gbUnQ = New System.Windows.Forms.GroupBox()
        Me.cboUnQ = New System.Windows.Forms.ComboBox()
        Me.gbBezNetz = New System.Windows.Forms.GroupBox()
        Me.txtBezNetz = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.fracTrafo = New System.Windows.Forms.GroupBox()
        Me.cbocTrafo = New System.Windows.Forms.ComboBox()
        Me.fraIn = New System.Windows.Forms.GroupBox()
        Me.lblIn = New System.Windows.Forms.Label()
        Me.fraur = New System.Windows.Forms.GroupBox()
        Me.cbour = New System.Windows.Forms.ComboBox()
        Me.frauk = New System.Windows.Forms.GroupBox()
        Me.cbouk = New System.Windows.Forms.ComboBox()
        Me.btnOKTrafo = New System.Windows.Forms.Button()
        Me.gbTrafo = New System.Windows.Forms.GroupBox()
        Me.cboTrafo = New System.Windows.Forms.ComboBox()
        Me.fraUBemTrafo = New System.Windows.Forms.GroupBox()
        Me.txtUBemTrafo = New System.Windows.Forms.TextBox()
        Me.fraUnUS = New System.Windows.Forms.GroupBox()
        Me.cboUnUS = New System.Windows.Forms.ComboBox()
        Me.fraPk = New System.Windows.Forms.GroupBox()
        Me.txtPk = New System.Windows.Forms.TextBox()
        Me.fraSr = New System.Windows.Forms.GroupBox()
        Me.cboSr = New System.Windows.Forms.ComboBox()
        Me.fraUnOS = New System.Windows.Forms.GroupBox()
        Me.cboUnOS = New System.Windows.Forms.ComboBox()
        Me.gbBezTrafo = New System.Windows.Forms.GroupBox()
        Me.txtBezTrafo = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.fran = New System.Windows.Forms.GroupBox()
        Me.cbon = New System.Windows.Forms.ComboBox()
        Me.fral = New System.Windows.Forms.GroupBox()
        Me.cbol = New System.Windows.Forms.ComboBox()
        Me.fraKabel = New System.Windows.Forms.GroupBox()
        Me.fraKabelIn = New System.Windows.Forms.GroupBox()
        Me.lblKabelIn = New System.Windows.Forms.Label()
        Me.fraRL = New System.Windows.Forms.GroupBox()
        Me.txtRL = New System.Windows.Forms.TextBox()
        Me.fraXL = New System.Windows.Forms.GroupBox()
        Me.txtXL = New System.Windows.Forms.TextBox()
        Me.cboKabel = New System.Windows.Forms.ComboBox()
        Me.fraBezKabel = New System.Windows.Forms.GroupBox()
        Me.txtBezKabel = New System.Windows.Forms.TextBox()
        Me.btnOKKabel = New System.Windows.Forms.Button()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.fraPn = New System.Windows.Forms.GroupBox()
        Me.cboPn = New System.Windows.Forms.ComboBox()
        Me.fraBezMotor = New System.Windows.Forms.GroupBox()
        Me.txtBezMotor = New System.Windows.Forms.TextBox()
        Me.btnOKMotor = New System.Windows.Forms.Button()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.fraxd = New System.Windows.Forms.GroupBox()
        Me.cboxd = New System.Windows.Forms.ComboBox()
        Me.fraSrG = New System.Windows.Forms.GroupBox()
        Me.cboSrG = New System.Windows.Forms.ComboBox()
        Me.fraBezGeno = New System.Windows.Forms.GroupBox()
        Me.txtBezGeno = New System.Windows.Forms.TextBox()
        Me.btnOKGeno = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.lstErgeb = New System.Windows.Forms.ListBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolStrip1.SuspendLayout()
        Me.TabControl.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gbTk.SuspendLayout()
        Me.gbIkQ.SuspendLayout()
        Me.gbSkQ.SuspendLayout()
        Me.gbcNetz.SuspendLayout()
        Me.gbUnQ.SuspendLayout()
        Me.gbBezNetz.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.fracTrafo.SuspendLayout()
        Me.fraIn.SuspendLayout()
        Me.fraur.SuspendLayout()
        Me.frauk.SuspendLayout()
        Me.gbTrafo.SuspendLayout()
        Me.fraUBemTrafo.SuspendLayout()
        Me.fraUnUS.SuspendLayout()
        Me.fraPk.SuspendLayout()
        Me.fraSr.SuspendLayout()
        Me.fraUnOS.SuspendLayout()
        Me.gbBezTrafo.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.fran.SuspendLayout()
        Me.fral.SuspendLayout()
        Me.fraKabel.SuspendLayout()
        Me.fraKabelIn.SuspendLayout()
        Me.fraRL.SuspendLayout()
        Me.fraXL.SuspendLayout()
        Me.fraBezKabel.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.fraPn.SuspendLayout()
        Me.fraBezMotor.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.fraxd.SuspendLayout()
        Me.fraSrG.SuspendLayout()
        Me.fraBezGeno.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripSeparator1})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(384, 39)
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
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Programm beenden"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.Open_32x32
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Datei öffnen"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.Save_32x32
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Datei speichern"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.Print_32x32
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Drucken"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.Help_32x32
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Hilfe anzeigen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'TabControl
        '
        Me.TabControl.Controls.Add(Me.TabPage1)
        Me.TabControl.Controls.Add(Me.TabPage2)
        Me.TabControl.Controls.Add(Me.TabPage3)
        Me.TabControl.Controls.Add(Me.TabPage4)
        Me.TabControl.Controls.Add(Me.TabPage5)
        Me.TabControl.Controls.Add(Me.TabPage6)
        Me.TabControl.ImageList = Me.ImageList1
        Me.TabControl.Location = New System.Drawing.Point(0, 42)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(384, 346)
        Me.TabControl.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.btnOKNetz)
        Me.TabPage1.Controls.Add(Me.gbTk)
        Me.TabPage1.Controls.Add(Me.gbIkQ)
        Me.TabPage1.Controls.Add(Me.gbSkQ)
        Me.TabPage1.Controls.Add(Me.gbcNetz)
        Me.TabPage1.Controls.Add(Me.gbUnQ)
        Me.TabPage1.Controls.Add(Me.gbBezNetz)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 39)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(376, 303)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Netzeinspeisung"
        Me.ToolTip1.SetToolTip(Me.TabPage1, "Netzeinspeisung als Energiequelle definieren")
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnOKNetz
        '
        Me.btnOKNetz.Image = My.Resources.Resources.OK_32x32
        Me.btnOKNetz.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOKNetz.Location = New System.Drawing.Point(82, 256)
        Me.btnOKNetz.Name = "btnOKNetz"
        Me.btnOKNetz.Size = New System.Drawing.Size(182, 36)
        Me.btnOKNetz.TabIndex = 6
        Me.btnOKNetz.Text = "Bemessungsdaten eingeben"
        Me.btnOKNetz.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnOKNetz, "Daten zur Berechnung eingeben")
        Me.btnOKNetz.UseVisualStyleBackColor = True
        '
        'gbTk
        '
        Me.gbTk.Controls.Add(Me.cboTk)
        Me.gbTk.Location = New System.Drawing.Point(261, 66)
        Me.gbTk.Name = "gbTk"
        Me.gbTk.Size = New System.Drawing.Size(101, 48)
        Me.gbTk.TabIndex = 5
        Me.gbTk.TabStop = False
        Me.gbTk.Text = "Tk [s]"
        '
        'cboTk
        '
        Me.cboTk.FormattingEnabled = True
        Me.cboTk.Location = New System.Drawing.Point(6, 19)
        Me.cboTk.Name = "cboTk"
        Me.cboTk.Size = New System.Drawing.Size(86, 21)
        Me.cboTk.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cboTk, "Kurzschlussdauer Tk [s]")
        '
        'gbIkQ
        '
        Me.gbIkQ.Controls.Add(Me.cboIkQ)
        Me.gbIkQ.Location = New System.Drawing.Point(131, 131)
        Me.gbIkQ.Name = "gbIkQ"
        Me.gbIkQ.Size = New System.Drawing.Size(101, 48)
        Me.gbIkQ.TabIndex = 4
        Me.gbIkQ.TabStop = False
        Me.gbIkQ.Text = "I""k max. [kA]"
        '
        'cboIkQ
        '
        Me.cboIkQ.FormattingEnabled = True
        Me.cboIkQ.Location = New System.Drawing.Point(6, 19)
        Me.cboIkQ.Name = "cboIkQ"
        Me.cboIkQ.Size = New System.Drawing.Size(86, 21)
        Me.cboIkQ.TabIndex = 0
        Me.cboIkQ.Text = "16"
        Me.ToolTip1.SetToolTip(Me.cboIkQ, "Maximaler Kurzschlussstrom 3-polig I""k max (Effektivwert) [kA]")
        '
        'gbSkQ
        '
        Me.gbSkQ.Controls.Add(Me.cboSkQ)
        Me.gbSkQ.Location = New System.Drawing.Point(8, 131)
        Me.gbSkQ.Name = "gbSkQ"
        Me.gbSkQ.Size = New System.Drawing.Size(101, 48)
        Me.gbSkQ.TabIndex = 3
        Me.gbSkQ.TabStop = False
        Me.gbSkQ.Text = "S""k max. [MVA]"
        '
        'cboSkQ
        '
        Me.cboSkQ.FormattingEnabled = True
        Me.cboSkQ.Location = New System.Drawing.Point(6, 19)
        Me.cboSkQ.Name = "cboSkQ"
        Me.cboSkQ.Size = New System.Drawing.Size(86, 21)
        Me.cboSkQ.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cboSkQ, "Maximale Netz-Kurzschlussleistung S""k max [MVA]")
        '
        'gbcNetz
        '
        Me.gbcNetz.Controls.Add(Me.cbocNetz)
        Me.gbcNetz.Location = New System.Drawing.Point(131, 66)
        Me.gbcNetz.Name = "gbcNetz"
        Me.gbcNetz.Size = New System.Drawing.Size(101, 48)
        Me.gbcNetz.TabIndex = 2
        Me.gbcNetz.TabStop = False
        Me.gbcNetz.Text = "c"
        '
        'cbocNetz
        '
        Me.cbocNetz.FormattingEnabled = True
        Me.cbocNetz.Location = New System.Drawing.Point(6, 19)
        Me.cbocNetz.Name = "cbocNetz"
        Me.cbocNetz.Size = New System.Drawing.Size(86, 21)
        Me.cbocNetz.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cbocNetz, "Spannungsfaktor")
        '
        'gbUnQ
        '
        Me.gbUnQ.Controls.Add(Me.cboUnQ)
        Me.gbUnQ.Location = New System.Drawing.Point(8, 66)
        Me.gbUnQ.Name = "gbUnQ"
        Me.gbUnQ.Size = New System.Drawing.Size(101, 48)
        Me.gbUnQ.TabIndex = 1
        Me.gbUnQ.TabStop = False
        Me.gbUnQ.Text = "Un [kV]"
        '
        'cboUnQ
        '
        Me.cboUnQ.FormattingEnabled = True
        Me.cboUnQ.Location = New System.Drawing.Point(6, 19)
        Me.cboUnQ.Name = "cboUnQ"
        Me.cboUnQ.Size = New System.Drawing.Size(86, 21)
        Me.cboUnQ.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cboUnQ, "Netz-Nennspannung Un [kV]")
        '
        'gbBezNetz
        '
        Me.gbBezNetz.Controls.Add(Me.txtBezNetz)
        Me.gbBezNetz.Location = New System.Drawing.Point(8, 6)
        Me.gbBezNetz.Name = "gbBezNetz"
        Me.gbBezNetz.Size = New System.Drawing.Size(360, 45)
        Me.gbBezNetz.TabIndex = 0
        Me.gbBezNetz.TabStop = False
        Me.gbBezNetz.Text = "Bezeichnung"
        '
        'txtBezNetz
        '
        Me.txtBezNetz.Location = New System.Drawing.Point(10, 16)
        Me.txtBezNetz.Name = "txtBezNetz"
        Me.txtBezNetz.Size = New System.Drawing.Size(344, 20)
        Me.txtBezNetz.TabIndex = 0
        Me.txtBezNetz.Text = "Netzeinspeisung (Quelle)"
        Me.ToolTip1.SetToolTip(Me.txtBezNetz, "Elementbezeichnung")
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.fracTrafo)
        Me.TabPage2.Controls.Add(Me.fraIn)
        Me.TabPage2.Controls.Add(Me.fraur)
        Me.TabPage2.Controls.Add(Me.frauk)
        Me.TabPage2.Controls.Add(Me.btnOKTrafo)
        Me.TabPage2.Controls.Add(Me.gbTrafo)
        Me.TabPage2.Controls.Add(Me.fraUBemTrafo)
        Me.TabPage2.Controls.Add(Me.fraUnUS)
        Me.TabPage2.Controls.Add(Me.fraPk)
        Me.TabPage2.Controls.Add(Me.fraSr)
        Me.TabPage2.Controls.Add(Me.fraUnOS)
        Me.TabPage2.Controls.Add(Me.gbBezTrafo)
        Me.TabPage2.ImageIndex = 1
        Me.TabPage2.Location = New System.Drawing.Point(4, 39)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(376, 303)
        Me.TabPage2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TabPage2, "Element Transformator")
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'fracTrafo
        '
        Me.fracTrafo.Controls.Add(Me.cbocTrafo)
        Me.fracTrafo.Location = New System.Drawing.Point(100, 210)
        Me.fracTrafo.Name = "fracTrafo"
        Me.fracTrafo.Size = New System.Drawing.Size(88, 48)
        Me.fracTrafo.TabIndex = 17
        Me.fracTrafo.TabStop = False
        Me.fracTrafo.Text = "c"
        Me.ToolTip1.SetToolTip(Me.fracTrafo, "Spannungsfaktor")
        '
        'cbocTrafo
        '
        Me.cbocTrafo.Location = New System.Drawing.Point(8, 16)
        Me.cbocTrafo.Name = "cbocTrafo"
        Me.cbocTrafo.Size = New System.Drawing.Size(72, 21)
        Me.cbocTrafo.TabIndex = 0
        Me.cbocTrafo.Text = "1,05"
        Me.ToolTip1.SetToolTip(Me.cbocTrafo, "Spannungsfaktor")
        '
        'fraIn
        '
        Me.fraIn.Controls.Add(Me.lblIn)
        Me.fraIn.Location = New System.Drawing.Point(285, 161)
        Me.fraIn.Name = "fraIn"
        Me.fraIn.Size = New System.Drawing.Size(80, 48)
        Me.fraIn.TabIndex = 16
        Me.fraIn.TabStop = False
        Me.fraIn.Text = "InUS [A]"
        Me.ToolTip1.SetToolTip(Me.fraIn, "Nennstrom Unterspannungsseite InUS [A]")
        '
        'lblIn
        '
        Me.lblIn.Location = New System.Drawing.Point(8, 24)
        Me.lblIn.Name = "lblIn"
        Me.lblIn.Size = New System.Drawing.Size(64, 16)
        Me.lblIn.TabIndex = 0
        Me.lblIn.Text = "lblIn"
        Me.ToolTip1.SetToolTip(Me.lblIn, "Nennstrom Unterspannungsseite InUS [A]")
        '
        'fraur
        '
        Me.fraur.Controls.Add(Me.cbour)
        Me.fraur.Location = New System.Drawing.Point(194, 161)
        Me.fraur.Name = "fraur"
        Me.fraur.Size = New System.Drawing.Size(80, 48)
        Me.fraur.TabIndex = 15
        Me.fraur.TabStop = False
        Me.fraur.Text = "ur [%]"
        Me.ToolTip1.SetToolTip(Me.fraur, "Ohmscher Spannungsfall uR [%]")
        '
        'cbour
        '
        Me.cbour.Location = New System.Drawing.Point(8, 16)
        Me.cbour.Name = "cbour"
        Me.cbour.Size = New System.Drawing.Size(64, 21)
        Me.cbour.TabIndex = 0
        Me.cbour.Text = "1,06"
        Me.ToolTip1.SetToolTip(Me.cbour, "Ohmscher Spannungsfall uR [%]")
        '
        'frauk
        '
        Me.frauk.Controls.Add(Me.cbouk)
        Me.frauk.Location = New System.Drawing.Point(100, 161)
        Me.frauk.Name = "frauk"
        Me.frauk.Size = New System.Drawing.Size(88, 48)
        Me.frauk.TabIndex = 14
        Me.frauk.TabStop = False
        Me.frauk.Text = "uk [%]"
        Me.ToolTip1.SetToolTip(Me.frauk, "Kurzschlussspannung uk [%]")
        '
        'cbouk
        '
        Me.cbouk.Location = New System.Drawing.Point(8, 16)
        Me.cbouk.Name = "cbouk"
        Me.cbouk.Size = New System.Drawing.Size(72, 21)
        Me.cbouk.TabIndex = 0
        Me.cbouk.Text = "6"
        Me.ToolTip1.SetToolTip(Me.cbouk, "Kurzschlussspannung uk [%]")
        '
        'btnOKTrafo
        '
        Me.btnOKTrafo.Image = My.Resources.Resources.OK_32x32
        Me.btnOKTrafo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOKTrafo.Location = New System.Drawing.Point(92, 264)
        Me.btnOKTrafo.Name = "btnOKTrafo"
        Me.btnOKTrafo.Size = New System.Drawing.Size(182, 36)
        Me.btnOKTrafo.TabIndex = 13
        Me.btnOKTrafo.Text = "Bemessungsdaten eingeben"
        Me.btnOKTrafo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnOKTrafo, "Daten zur Berechnung eingeben")
        Me.btnOKTrafo.UseVisualStyleBackColor = True
        '
        'gbTrafo
        '
        Me.gbTrafo.Controls.Add(Me.cboTrafo)
        Me.gbTrafo.Location = New System.Drawing.Point(6, 54)
        Me.gbTrafo.Name = "gbTrafo"
        Me.gbTrafo.Size = New System.Drawing.Size(359, 47)
        Me.gbTrafo.TabIndex = 2
        Me.gbTrafo.TabStop = False
        Me.gbTrafo.Text = "Typ"
        '
        'cboTrafo
        '
        Me.cboTrafo.FormattingEnabled = True
        Me.cboTrafo.Location = New System.Drawing.Point(12, 16)
        Me.cboTrafo.Name = "cboTrafo"
        Me.cboTrafo.Size = New System.Drawing.Size(341, 21)
        Me.cboTrafo.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.cboTrafo, "Typ auswählen")
        '
        'fraUBemTrafo
        '
        Me.fraUBemTrafo.Controls.Add(Me.txtUBemTrafo)
        Me.fraUBemTrafo.Location = New System.Drawing.Point(6, 210)
        Me.fraUBemTrafo.Name = "fraUBemTrafo"
        Me.fraUBemTrafo.Size = New System.Drawing.Size(88, 48)
        Me.fraUBemTrafo.TabIndex = 12
        Me.fraUBemTrafo.TabStop = False
        Me.fraUBemTrafo.Text = "UBem [kV]"
        Me.ToolTip1.SetToolTip(Me.fraUBemTrafo, "Bemessungsspannung UBem [kV]")
        '
        'txtUBemTrafo
        '
        Me.txtUBemTrafo.Location = New System.Drawing.Point(8, 16)
        Me.txtUBemTrafo.Name = "txtUBemTrafo"
        Me.txtUBemTrafo.Size = New System.Drawing.Size(72, 20)
        Me.txtUBemTrafo.TabIndex = 0
        Me.txtUBemTrafo.Text = "0,4"
        Me.ToolTip1.SetToolTip(Me.txtUBemTrafo, "Bemessungsspannung UBem [kV]")
        '
        'fraUnUS
        '
        Me.fraUnUS.Controls.Add(Me.cboUnUS)
        Me.fraUnUS.Location = New System.Drawing.Point(6, 159)
        Me.fraUnUS.Name = "fraUnUS"
        Me.fraUnUS.Size = New System.Drawing.Size(88, 48)
        Me.fraUnUS.TabIndex = 7
        Me.fraUnUS.TabStop = False
        Me.fraUnUS.Text = "UnUS [kV]"
        Me.ToolTip1.SetToolTip(Me.fraUnUS, "Nennspannung Unterspannungsseite UnUS [kV]")
        '
        'cboUnUS
        '
        Me.cboUnUS.Location = New System.Drawing.Point(8, 16)
        Me.cboUnUS.Name = "cboUnUS"
        Me.cboUnUS.Size = New System.Drawing.Size(72, 21)
        Me.cboUnUS.TabIndex = 0
        Me.cboUnUS.Text = "0,4"
        Me.ToolTip1.SetToolTip(Me.cboUnUS, "Nennspannung Unterspannungsseite UnUS [kV]")
        '
        'fraPk
        '
        Me.fraPk.Controls.Add(Me.txtPk)
        Me.fraPk.Location = New System.Drawing.Point(194, 107)
        Me.fraPk.Name = "fraPk"
        Me.fraPk.Size = New System.Drawing.Size(80, 48)
        Me.fraPk.TabIndex = 5
        Me.fraPk.TabStop = False
        Me.fraPk.Text = "Pk [kW]"
        Me.ToolTip1.SetToolTip(Me.fraPk, "Kurzschlussverluste (Wicklungsverluste) Pk [kW]")
        '
        'txtPk
        '
        Me.txtPk.Location = New System.Drawing.Point(8, 16)
        Me.txtPk.Name = "txtPk"
        Me.txtPk.Size = New System.Drawing.Size(64, 20)
        Me.txtPk.TabIndex = 0
        Me.txtPk.Text = "16,8"
        Me.ToolTip1.SetToolTip(Me.txtPk, "Kurzschlussverluste (Wicklungsverluste) Pk [kW]")
        '
        'fraSr
        '
        Me.fraSr.Controls.Add(Me.cboSr)
        Me.fraSr.Location = New System.Drawing.Point(100, 107)
        Me.fraSr.Name = "fraSr"
        Me.fraSr.Size = New System.Drawing.Size(88, 48)
        Me.fraSr.TabIndex = 4
        Me.fraSr.TabStop = False
        Me.fraSr.Text = "SnT [MVA]"
        Me.ToolTip1.SetToolTip(Me.fraSr, "Scheinleistung SnT [MVA]")
        '
        'cboSr
        '
        Me.cboSr.Location = New System.Drawing.Point(8, 16)
        Me.cboSr.Name = "cboSr"
        Me.cboSr.Size = New System.Drawing.Size(72, 21)
        Me.cboSr.TabIndex = 0
        Me.cboSr.Text = "1,6"
        Me.ToolTip1.SetToolTip(Me.cboSr, "Scheinleistung SnT [MVA]")
        '
        'fraUnOS
        '
        Me.fraUnOS.Controls.Add(Me.cboUnOS)
        Me.fraUnOS.Location = New System.Drawing.Point(6, 107)
        Me.fraUnOS.Name = "fraUnOS"
        Me.fraUnOS.Size = New System.Drawing.Size(88, 48)
        Me.fraUnOS.TabIndex = 3
        Me.fraUnOS.TabStop = False
        Me.fraUnOS.Text = "UnOS [kV]"
        Me.ToolTip1.SetToolTip(Me.fraUnOS, "Nennspannung Oberspannungsseite UnOS [kV]")
        '
        'cboUnOS
        '
        Me.cboUnOS.Location = New System.Drawing.Point(8, 16)
        Me.cboUnOS.Name = "cboUnOS"
        Me.cboUnOS.Size = New System.Drawing.Size(72, 21)
        Me.cboUnOS.TabIndex = 0
        Me.cboUnOS.Text = "10"
        Me.ToolTip1.SetToolTip(Me.cboUnOS, "Nennspannung Oberspannungsseite UnOS [kV]")
        '
        'gbBezTrafo
        '
        Me.gbBezTrafo.Controls.Add(Me.txtBezTrafo)
        Me.gbBezTrafo.Location = New System.Drawing.Point(6, 3)
        Me.gbBezTrafo.Name = "gbBezTrafo"
        Me.gbBezTrafo.Size = New System.Drawing.Size(360, 45)
        Me.gbBezTrafo.TabIndex = 1
        Me.gbBezTrafo.TabStop = False
        Me.gbBezTrafo.Text = "Bezeichnung"
        '
        'txtBezTrafo
        '
        Me.txtBezTrafo.Location = New System.Drawing.Point(10, 16)
        Me.txtBezTrafo.Name = "txtBezTrafo"
        Me.txtBezTrafo.Size = New System.Drawing.Size(344, 20)
        Me.txtBezTrafo.TabIndex = 0
        Me.txtBezTrafo.Text = "Transforamtor TR1"
        Me.ToolTip1.SetToolTip(Me.txtBezTrafo, "Elementbezeichnung")
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.fran)
        Me.TabPage3.Controls.Add(Me.fral)
        Me.TabPage3.Controls.Add(Me.fraKabel)
        Me.TabPage3.Controls.Add(Me.fraBezKabel)
        Me.TabPage3.Controls.Add(Me.btnOKKabel)
        Me.TabPage3.ImageIndex = 2
        Me.TabPage3.Location = New System.Drawing.Point(4, 39)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(376, 303)
        Me.TabPage3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TabPage3, "Element Kabel")
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'fran
        '
        Me.fran.Controls.Add(Me.cbon)
        Me.fran.Location = New System.Drawing.Point(120, 164)
        Me.fran.Name = "fran"
        Me.fran.Size = New System.Drawing.Size(96, 48)
        Me.fran.TabIndex = 17
        Me.fran.TabStop = False
        Me.fran.Text = "Anzahl"
        '
        'cbon
        '
        Me.cbon.Location = New System.Drawing.Point(8, 16)
        Me.cbon.Name = "cbon"
        Me.cbon.Size = New System.Drawing.Size(80, 21)
        Me.cbon.TabIndex = 0
        Me.cbon.Text = "1"
        '
        'fral
        '
        Me.fral.Controls.Add(Me.cbol)
        Me.fral.Location = New System.Drawing.Point(16, 164)
        Me.fral.Name = "fral"
        Me.fral.Size = New System.Drawing.Size(96, 48)
        Me.fral.TabIndex = 16
        Me.fral.TabStop = False
        Me.fral.Text = "l [m]"
        Me.ToolTip1.SetToolTip(Me.fral, "Einfache Leitungslänge l [m]")
        '
        'cbol
        '
        Me.cbol.Location = New System.Drawing.Point(8, 16)
        Me.cbol.Name = "cbol"
        Me.cbol.Size = New System.Drawing.Size(80, 21)
        Me.cbol.TabIndex = 0
        Me.cbol.Text = "100"
        '
        'fraKabel
        '
        Me.fraKabel.Controls.Add(Me.fraKabelIn)
        Me.fraKabel.Controls.Add(Me.fraRL)
        Me.fraKabel.Controls.Add(Me.fraXL)
        Me.fraKabel.Controls.Add(Me.cboKabel)
        Me.fraKabel.Location = New System.Drawing.Point(8, 57)
        Me.fraKabel.Name = "fraKabel"
        Me.fraKabel.Size = New System.Drawing.Size(360, 96)
        Me.fraKabel.TabIndex = 2
        Me.fraKabel.TabStop = False
        Me.fraKabel.Text = "Typ"
        Me.ToolTip1.SetToolTip(Me.fraKabel, "Typ auswählen")
        '
        'fraKabelIn
        '
        Me.fraKabelIn.Controls.Add(Me.lblKabelIn)
        Me.fraKabelIn.Location = New System.Drawing.Point(216, 40)
        Me.fraKabelIn.Name = "fraKabelIn"
        Me.fraKabelIn.Size = New System.Drawing.Size(136, 48)
        Me.fraKabelIn.TabIndex = 5
        Me.fraKabelIn.TabStop = False
        Me.fraKabelIn.Text = "IBem  Erde / IBem Luft"
        Me.ToolTip1.SetToolTip(Me.fraKabelIn, "Bemessungsstrom IBem  Verlegung in Erde und Luft [A]")
        '
        'lblKabelIn
        '
        Me.lblKabelIn.Location = New System.Drawing.Point(8, 24)
        Me.lblKabelIn.Name = "lblKabelIn"
        Me.lblKabelIn.Size = New System.Drawing.Size(120, 16)
        Me.lblKabelIn.TabIndex = 0
        Me.lblKabelIn.Text = "lblKabelIn"
        '
        'fraRL
        '
        Me.fraRL.Controls.Add(Me.txtRL)
        Me.fraRL.Location = New System.Drawing.Point(112, 40)
        Me.fraRL.Name = "fraRL"
        Me.fraRL.Size = New System.Drawing.Size(96, 48)
        Me.fraRL.TabIndex = 4
        Me.fraRL.TabStop = False
        Me.fraRL.Text = "RL [mOhm/km]"
        '
        'txtRL
        '
        Me.txtRL.Location = New System.Drawing.Point(8, 16)
        Me.txtRL.Name = "txtRL"
        Me.txtRL.Size = New System.Drawing.Size(80, 20)
        Me.txtRL.TabIndex = 0
        Me.txtRL.Text = "0,076"
        '
        'fraXL
        '
        Me.fraXL.Controls.Add(Me.txtXL)
        Me.fraXL.Location = New System.Drawing.Point(8, 40)
        Me.fraXL.Name = "fraXL"
        Me.fraXL.Size = New System.Drawing.Size(96, 48)
        Me.fraXL.TabIndex = 3
        Me.fraXL.TabStop = False
        Me.fraXL.Text = "XL [mOhm/km]"
        '
        'txtXL
        '
        Me.txtXL.Location = New System.Drawing.Point(8, 16)
        Me.txtXL.Name = "txtXL"
        Me.txtXL.Size = New System.Drawing.Size(80, 20)
        Me.txtXL.TabIndex = 0
        Me.txtXL.Text = "0,078"
        '
        'cboKabel
        '
        Me.cboKabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboKabel.Location = New System.Drawing.Point(8, 16)
        Me.cboKabel.Name = "cboKabel"
        Me.cboKabel.Size = New System.Drawing.Size(344, 22)
        Me.cboKabel.TabIndex = 0
        Me.cboKabel.Text = "cboKabel"
        Me.ToolTip1.SetToolTip(Me.cboKabel, "Typ auswählen")
        '
        'fraBezKabel
        '
        Me.fraBezKabel.Controls.Add(Me.txtBezKabel)
        Me.fraBezKabel.Location = New System.Drawing.Point(8, 3)
        Me.fraBezKabel.Name = "fraBezKabel"
        Me.fraBezKabel.Size = New System.Drawing.Size(360, 48)
        Me.fraBezKabel.TabIndex = 15
        Me.fraBezKabel.TabStop = False
        Me.fraBezKabel.Text = "Bezeichnung"
        Me.ToolTip1.SetToolTip(Me.fraBezKabel, "Elementbezeichnung")
        '
        'txtBezKabel
        '
        Me.txtBezKabel.Location = New System.Drawing.Point(8, 16)
        Me.txtBezKabel.Name = "txtBezKabel"
        Me.txtBezKabel.Size = New System.Drawing.Size(344, 20)
        Me.txtBezKabel.TabIndex = 0
        Me.txtBezKabel.Text = "Kabel K01"
        Me.ToolTip1.SetToolTip(Me.txtBezKabel, "Elementbezeichnung")
        '
        'btnOKKabel
        '
        Me.btnOKKabel.Image = My.Resources.Resources.OK_32x32
        Me.btnOKKabel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOKKabel.Location = New System.Drawing.Point(93, 260)
        Me.btnOKKabel.Name = "btnOKKabel"
        Me.btnOKKabel.Size = New System.Drawing.Size(182, 36)
        Me.btnOKKabel.TabIndex = 14
        Me.btnOKKabel.Text = "Bemessungsdaten eingeben"
        Me.btnOKKabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnOKKabel, "Daten zur Berechnung eingeben")
        Me.btnOKKabel.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.fraPn)
        Me.TabPage4.Controls.Add(Me.fraBezMotor)
        Me.TabPage4.Controls.Add(Me.btnOKMotor)
        Me.TabPage4.ImageIndex = 3
        Me.TabPage4.Location = New System.Drawing.Point(4, 39)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(376, 303)
        Me.TabPage4.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TabPage4, "Element Drehstrommotor")
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'fraPn
        '
        Me.fraPn.Controls.Add(Me.cboPn)
        Me.fraPn.Location = New System.Drawing.Point(134, 66)
        Me.fraPn.Name = "fraPn"
        Me.fraPn.Size = New System.Drawing.Size(104, 48)
        Me.fraPn.TabIndex = 17
        Me.fraPn.TabStop = False
        Me.fraPn.Text = "Pn [kW]"
        Me.ToolTip1.SetToolTip(Me.fraPn, "Nennwirkleistung Pn [kW]")
        '
        'cboPn
        '
        Me.cboPn.Location = New System.Drawing.Point(8, 16)
        Me.cboPn.Name = "cboPn"
        Me.cboPn.Size = New System.Drawing.Size(88, 21)
        Me.cboPn.TabIndex = 0
        Me.cboPn.Text = "ComboBox1"
        Me.ToolTip1.SetToolTip(Me.cboPn, "Nennwirkleistung Pn [kW]")
        '
        'fraBezMotor
        '
        Me.fraBezMotor.Controls.Add(Me.txtBezMotor)
        Me.fraBezMotor.Location = New System.Drawing.Point(8, 3)
        Me.fraBezMotor.Name = "fraBezMotor"
        Me.fraBezMotor.Size = New System.Drawing.Size(360, 48)
        Me.fraBezMotor.TabIndex = 16
        Me.fraBezMotor.TabStop = False
        Me.fraBezMotor.Text = "Bezeichnung"
        Me.ToolTip1.SetToolTip(Me.fraBezMotor, "Elementbezeichnung")
        '
        'txtBezMotor
        '
        Me.txtBezMotor.Location = New System.Drawing.Point(8, 16)
        Me.txtBezMotor.Name = "txtBezMotor"
        Me.txtBezMotor.Size = New System.Drawing.Size(344, 20)
        Me.txtBezMotor.TabIndex = 0
        Me.txtBezMotor.Text = "Motor M01"
        Me.ToolTip1.SetToolTip(Me.txtBezMotor, "Elementbezeichnung")
        '
        'btnOKMotor
        '
        Me.btnOKMotor.Image = My.Resources.Resources.OK_32x32
        Me.btnOKMotor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOKMotor.Location = New System.Drawing.Point(92, 260)
        Me.btnOKMotor.Name = "btnOKMotor"
        Me.btnOKMotor.Size = New System.Drawing.Size(182, 36)
        Me.btnOKMotor.TabIndex = 15
        Me.btnOKMotor.Text = "Bemessungsdaten eingeben"
        Me.btnOKMotor.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnOKMotor, "Daten zur Berechnung eingeben")
        Me.btnOKMotor.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.fraxd)
        Me.TabPage5.Controls.Add(Me.fraSrG)
        Me.TabPage5.Controls.Add(Me.fraBezGeno)
        Me.TabPage5.Controls.Add(Me.btnOKGeno)
        Me.TabPage5.ImageIndex = 4
        Me.TabPage5.Location = New System.Drawing.Point(4, 39)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(376, 303)
        Me.TabPage5.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.TabPage5, "Element Generator")
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'fraxd
        '
        Me.fraxd.Controls.Add(Me.cboxd)
        Me.fraxd.Location = New System.Drawing.Point(133, 136)
        Me.fraxd.Name = "fraxd"
        Me.fraxd.Size = New System.Drawing.Size(104, 48)
        Me.fraxd.TabIndex = 19
        Me.fraxd.TabStop = False
        Me.fraxd.Text = "x""d [%]"
        Me.ToolTip1.SetToolTip(Me.fraxd, "Subtrransiente Reaktanz x""d  [%]")
        '
        'cboxd
        '
        Me.cboxd.Location = New System.Drawing.Point(8, 16)
        Me.cboxd.Name = "cboxd"
        Me.cboxd.Size = New System.Drawing.Size(88, 21)
        Me.cboxd.TabIndex = 0
        Me.cboxd.Text = "13"
        Me.ToolTip1.SetToolTip(Me.cboxd, "Subtrransiente Reaktanz x""d  [%]")
        '
        'fraSrG
        '
        Me.fraSrG.Controls.Add(Me.cboSrG)
        Me.fraSrG.Location = New System.Drawing.Point(133, 68)
        Me.fraSrG.Name = "fraSrG"
        Me.fraSrG.Size = New System.Drawing.Size(104, 48)
        Me.fraSrG.TabIndex = 18
        Me.fraSrG.TabStop = False
        Me.fraSrG.Text = "SrG [MVA]"
        Me.ToolTip1.SetToolTip(Me.fraSrG, "Bemessungsscheinleistung SrG [MVA]")
        '
        'cboSrG
        '
        Me.cboSrG.Location = New System.Drawing.Point(8, 16)
        Me.cboSrG.Name = "cboSrG"
        Me.cboSrG.Size = New System.Drawing.Size(88, 21)
        Me.cboSrG.TabIndex = 0
        Me.cboSrG.Text = "25"
        Me.ToolTip1.SetToolTip(Me.cboSrG, "Bemessungsscheinleistung SrG [MVA]")
        '
        'fraBezGeno
        '
        Me.fraBezGeno.Controls.Add(Me.txtBezGeno)
        Me.fraBezGeno.Location = New System.Drawing.Point(8, 3)
        Me.fraBezGeno.Name = "fraBezGeno"
        Me.fraBezGeno.Size = New System.Drawing.Size(360, 48)
        Me.fraBezGeno.TabIndex = 17
        Me.fraBezGeno.TabStop = False
        Me.fraBezGeno.Text = "Bezeichnung"
        Me.ToolTip1.SetToolTip(Me.fraBezGeno, "Elementbezeichnung")
        '
        'txtBezGeno
        '
        Me.txtBezGeno.Location = New System.Drawing.Point(8, 16)
        Me.txtBezGeno.Name = "txtBezGeno"
        Me.txtBezGeno.Size = New System.Drawing.Size(344, 20)
        Me.txtBezGeno.TabIndex = 0
        Me.txtBezGeno.Text = "Generator G01"
        Me.ToolTip1.SetToolTip(Me.txtBezGeno, "Elementbezeichnung")
        '
        'btnOKGeno
        '
        Me.btnOKGeno.Image = My.Resources.Resources.OK_32x32
        Me.btnOKGeno.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnOKGeno.Location = New System.Drawing.Point(94, 264)
        Me.btnOKGeno.Name = "btnOKGeno"
        Me.btnOKGeno.Size = New System.Drawing.Size(182, 36)
        Me.btnOKGeno.TabIndex = 16
        Me.btnOKGeno.Text = "Bemessungsdaten eingeben"
        Me.btnOKGeno.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip1.SetToolTip(Me.btnOKGeno, "Daten zur Berechnung eingeben")
        Me.btnOKGeno.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.lstErgeb)
        Me.TabPage6.ImageIndex = 5
        Me.TabPage6.Location = New System.Drawing.Point(4, 39)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(376, 303)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'lstErgeb
        '
        Me.lstErgeb.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstErgeb.FormattingEnabled = True
        Me.lstErgeb.ItemHeight = 14
        Me.lstErgeb.Location = New System.Drawing.Point(7, 5)
        Me.lstErgeb.Name = "lstErgeb"
        Me.lstErgeb.Size = New System.Drawing.Size(368, 284)
        Me.lstErgeb.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.lstErgeb, "Berechnungsergebnisse")
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "1_Netz_32x32.ico")
        Me.ImageList1.Images.SetKeyName(1, "2_Trafo_32x32.ico")
        Me.ImageList1.Images.SetKeyName(2, "3_Kabel_32x32.ico")
        Me.ImageList1.Images.SetKeyName(3, "4_Motor_32x32.ico")
        Me.ImageList1.Images.SetKeyName(4, "5_Geno_32x32.ico")
        Me.ImageList1.Images.SetKeyName(5, "6_Kurz_32x32.ico")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmKurzschluss
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 389)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKurzschluss"
        Me.Text = "  Kurzschluss in Strahlennetzen"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.TabControl.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.gbTk.ResumeLayout(False)
        Me.gbIkQ.ResumeLayout(False)
        Me.gbSkQ.ResumeLayout(False)
        Me.gbcNetz.ResumeLayout(False)
        Me.gbUnQ.ResumeLayout(False)
        Me.gbBezNetz.ResumeLayout(False)
        Me.gbBezNetz.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.fracTrafo.ResumeLayout(False)
        Me.fraIn.ResumeLayout(False)
        Me.fraur.ResumeLayout(False)
        Me.frauk.ResumeLayout(False)
        Me.gbTrafo.ResumeLayout(False)
        Me.fraUBemTrafo.ResumeLayout(False)
        Me.fraUBemTrafo.PerformLayout()
        Me.fraUnUS.ResumeLayout(False)
        Me.fraPk.ResumeLayout(False)
        Me.fraPk.PerformLayout()
        Me.fraSr.ResumeLayout(False)
        Me.fraUnOS.ResumeLayout(False)
        Me.gbBezTrafo.ResumeLayout(False)
        Me.gbBezTrafo.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.fran.ResumeLayout(False)
        Me.fral.ResumeLayout(False)
        Me.fraKabel.ResumeLayout(False)
        Me.fraKabelIn.ResumeLayout(False)
        Me.fraRL.ResumeLayout(False)
        Me.fraRL.PerformLayout()
        Me.fraXL.ResumeLayout(False)
        Me.fraXL.PerformLayout()
        Me.fraBezKabel.ResumeLayout(False)
        Me.fraBezKabel.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.fraPn.ResumeLayout(False)
        Me.fraBezMotor.ResumeLayout(False)
        Me.fraBezMotor.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.fraxd.ResumeLayout(False)
        Me.fraSrG.ResumeLayout(False)
        Me.fraBezGeno.ResumeLayout(False)
        Me.fraBezGeno.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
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
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents gbBezNetz As System.Windows.Forms.GroupBox
    Friend WithEvents txtBezNetz As System.Windows.Forms.TextBox
    Friend WithEvents gbcNetz As System.Windows.Forms.GroupBox
    Friend WithEvents cbocNetz As System.Windows.Forms.ComboBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents gbUnQ As System.Windows.Forms.GroupBox
    Friend WithEvents cboUnQ As System.Windows.Forms.ComboBox
    Friend WithEvents btnOKNetz As System.Windows.Forms.Button
    Friend WithEvents gbTk As System.Windows.Forms.GroupBox
    Friend WithEvents cboTk As System.Windows.Forms.ComboBox
    Friend WithEvents gbIkQ As System.Windows.Forms.GroupBox
    Friend WithEvents cboIkQ As System.Windows.Forms.ComboBox
    Friend WithEvents gbSkQ As System.Windows.Forms.GroupBox
    Friend WithEvents cboSkQ As System.Windows.Forms.ComboBox
    Friend WithEvents lstErgeb As System.Windows.Forms.ListBox
    Friend WithEvents gbTrafo As System.Windows.Forms.GroupBox
    Friend WithEvents cboTrafo As System.Windows.Forms.ComboBox
    Friend WithEvents gbBezTrafo As System.Windows.Forms.GroupBox
    Friend WithEvents txtBezTrafo As System.Windows.Forms.TextBox
    Friend WithEvents fracTrafo As System.Windows.Forms.GroupBox
    Friend WithEvents cbocTrafo As System.Windows.Forms.ComboBox
    Friend WithEvents fraIn As System.Windows.Forms.GroupBox
    Friend WithEvents lblIn As System.Windows.Forms.Label
    Friend WithEvents fraur As System.Windows.Forms.GroupBox
    Friend WithEvents cbour As System.Windows.Forms.ComboBox
    Friend WithEvents frauk As System.Windows.Forms.GroupBox
    Friend WithEvents cbouk As System.Windows.Forms.ComboBox
    Friend WithEvents btnOKTrafo As System.Windows.Forms.Button
    Friend WithEvents fraUBemTrafo As System.Windows.Forms.GroupBox
    Friend WithEvents txtUBemTrafo As System.Windows.Forms.TextBox
    Friend WithEvents fraUnUS As System.Windows.Forms.GroupBox
    Friend WithEvents cboUnUS As System.Windows.Forms.ComboBox
    Friend WithEvents fraPk As System.Windows.Forms.GroupBox
    Friend WithEvents txtPk As System.Windows.Forms.TextBox
    Friend WithEvents fraSr As System.Windows.Forms.GroupBox
    Friend WithEvents cboSr As System.Windows.Forms.ComboBox
    Friend WithEvents fraUnOS As System.Windows.Forms.GroupBox
    Friend WithEvents cboUnOS As System.Windows.Forms.ComboBox
    Friend WithEvents btnOKKabel As System.Windows.Forms.Button
    Friend WithEvents btnOKMotor As System.Windows.Forms.Button
    Friend WithEvents btnOKGeno As System.Windows.Forms.Button
    Friend WithEvents fran As System.Windows.Forms.GroupBox
    Friend WithEvents cbon As System.Windows.Forms.ComboBox
    Friend WithEvents fral As System.Windows.Forms.GroupBox
    Friend WithEvents cbol As System.Windows.Forms.ComboBox
    Friend WithEvents fraKabel As System.Windows.Forms.GroupBox
    Friend WithEvents fraKabelIn As System.Windows.Forms.GroupBox
    Friend WithEvents lblKabelIn As System.Windows.Forms.Label
    Friend WithEvents fraRL As System.Windows.Forms.GroupBox
    Friend WithEvents txtRL As System.Windows.Forms.TextBox
    Friend WithEvents fraXL As System.Windows.Forms.GroupBox
    Friend WithEvents txtXL As System.Windows.Forms.TextBox
    Friend WithEvents cboKabel As System.Windows.Forms.ComboBox
    Friend WithEvents fraBezKabel As System.Windows.Forms.GroupBox
    Friend WithEvents txtBezKabel As System.Windows.Forms.TextBox
    Friend WithEvents fraPn As System.Windows.Forms.GroupBox
    Friend WithEvents cboPn As System.Windows.Forms.ComboBox
    Friend WithEvents fraBezMotor As System.Windows.Forms.GroupBox
    Friend WithEvents txtBezMotor As System.Windows.Forms.TextBox
    Friend WithEvents fraxd As System.Windows.Forms.GroupBox
    Friend WithEvents cboxd As System.Windows.Forms.ComboBox
    Friend WithEvents fraSrG As System.Windows.Forms.GroupBox
    Friend WithEvents cboSrG As System.Windows.Forms.ComboBox
    Friend WithEvents fraBezGeno As System.Windows.Forms.GroupBox
    Friend WithEvents txtBezGeno As System.Windows.Forms.TextBox
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
End Class
