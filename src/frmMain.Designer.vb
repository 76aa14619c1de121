<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BerechnungStartenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KompensationInDrehstromsystemenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KurzschlussInStrahlennetzenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnsichtToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SymbolleisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusleisteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoÜberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabelRegistrierung = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.BerechnungStartenToolStripMenuItem, Me.AnsichtToolStripMenuItem, Me.ToolStripMenuItem1})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(621, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSeparator2, Me.RegistrationToolStripMenuItem, Me.ToolStripSeparator3, Me.BeendenToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(146, 6)
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.Image = My.Resources.Resources.Key_16x16
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.RegistrationToolStripMenuItem.Text = "&Registrierung"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(146, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.Image = My.Resources.Resources.Close_16x16
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.BeendenToolStripMenuItem.Text = "&Beenden"
        '
        'BerechnungStartenToolStripMenuItem
        '
        Me.BerechnungStartenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KompensationInDrehstromsystemenToolStripMenuItem, Me.KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem, Me.MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem, Me.ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem, Me.KurzschlussInStrahlennetzenToolStripMenuItem, Me.MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem})
        Me.BerechnungStartenToolStripMenuItem.Name = "BerechnungStartenToolStripMenuItem"
        Me.BerechnungStartenToolStripMenuItem.Size = New System.Drawing.Size(114, 20)
        Me.BerechnungStartenToolStripMenuItem.Text = "&Berechnung starten"
        '
        'KompensationInDrehstromsystemenToolStripMenuItem
        '
        Me.KompensationInDrehstromsystemenToolStripMenuItem.Image = My.Resources.Resources.Kompensation_16x16
        Me.KompensationInDrehstromsystemenToolStripMenuItem.Name = "KompensationInDrehstromsystemenToolStripMenuItem"
        Me.KompensationInDrehstromsystemenToolStripMenuItem.Size = New System.Drawing.Size(481, 22)
        Me.KompensationInDrehstromsystemenToolStripMenuItem.Text = "Kompensation in Drehstromsystemen"
        '
        'KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem
        '
        Me.KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem.Image = My.Resources.Resources.Kabelbuendelung_16x16
        Me.KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem.Name = "KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStrip" & _
            "MenuItem"
        Me.KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem.Size = New System.Drawing.Size(481, 22)
        Me.KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem.Text = "Kurzschlussfeste Bündelung von XLPE isolierten Einleitermittelspannungskabeln"
        '
        'MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem
        '
        Me.MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Image = My.Resources.Resources.Mech_Kurzschluss_16x16
        Me.MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Name = "MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem"
        Me.MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Size = New System.Drawing.Size(481, 22)
        Me.MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Text = "Mechanische Kurzschlussfestigkeit nach VDE 0103"
        '
        'ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem
        '
        Me.ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Image = My.Resources.Resources.Therm_Kurzschluss_16x16
        Me.ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Name = "ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem"
        Me.ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Size = New System.Drawing.Size(481, 22)
        Me.ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Text = "Thermische Kurzschlussfestigkeit nach VDE 0103"
        '
        'KurzschlussInStrahlennetzenToolStripMenuItem
        '
        Me.KurzschlussInStrahlennetzenToolStripMenuItem.Image = My.Resources.Resources.Kurzschluss_16x16
        Me.KurzschlussInStrahlennetzenToolStripMenuItem.Name = "KurzschlussInStrahlennetzenToolStripMenuItem"
        Me.KurzschlussInStrahlennetzenToolStripMenuItem.Size = New System.Drawing.Size(481, 22)
        Me.KurzschlussInStrahlennetzenToolStripMenuItem.Text = "Kurzschluss in Strahlennetzen"
        '
        'MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem
        '
        Me.MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem.Image = My.Resources.Resources.Motor_16x16
        Me.MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem.Name = "MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToo" & _
            "lStripMenuItem"
        Me.MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem.Size = New System.Drawing.Size(481, 22)
        Me.MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem.Text = "Motorhochlauf von Drehstrommotoren bei normalen und erschwerten Bedingun" & _
            "gen"
        '
        'AnsichtToolStripMenuItem
        '
        Me.AnsichtToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SymbolleisteToolStripMenuItem, Me.StatusleisteToolStripMenuItem})
        Me.AnsichtToolStripMenuItem.Name = "AnsichtToolStripMenuItem"
        Me.AnsichtToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.AnsichtToolStripMenuItem.Text = "&Ansicht"
        '
        'SymbolleisteToolStripMenuItem
        '
        Me.SymbolleisteToolStripMenuItem.Checked = True
        Me.SymbolleisteToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SymbolleisteToolStripMenuItem.Name = "SymbolleisteToolStripMenuItem"
        Me.SymbolleisteToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.SymbolleisteToolStripMenuItem.Text = "Symbolleiste"
        '
        'StatusleisteToolStripMenuItem
        '
        Me.StatusleisteToolStripMenuItem.Checked = True
        Me.StatusleisteToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusleisteToolStripMenuItem.Name = "StatusleisteToolStripMenuItem"
        Me.StatusleisteToolStripMenuItem.Size = New System.Drawing.Size(144, 22)
        Me.StatusleisteToolStripMenuItem.Text = "Statusleiste"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HilfeToolStripMenuItem, Me.InfoÜberToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(24, 20)
        Me.ToolStripMenuItem1.Text = "?"
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.Image = My.Resources.Resources.Help_16x16
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        '
        'InfoÜberToolStripMenuItem
        '
        Me.InfoÜberToolStripMenuItem.Image = My.Resources.Resources.Info_16x16
        Me.InfoÜberToolStripMenuItem.Name = "InfoÜberToolStripMenuItem"
        Me.InfoÜberToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.InfoÜberToolStripMenuItem.Text = "Info über ..."
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabelRegistrierung})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 461)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(621, 22)
        Me.StatusStrip1.TabIndex = 1
        Me.StatusStrip1.Text = "Registrierung"
        '
        'ToolStripStatusLabelRegistrierung
        '
        Me.ToolStripStatusLabelRegistrierung.Name = "ToolStripStatusLabelRegistrierung"
        Me.ToolStripStatusLabelRegistrierung.Size = New System.Drawing.Size(11, 17)
        Me.ToolStripStatusLabelRegistrierung.Text = "-"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripSeparator1, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(621, 39)
        Me.ToolStrip1.TabIndex = 3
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
        Me.ToolStripButton2.Image = My.Resources.Resources.Help_32x32
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "Hilfe anzeigen"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = My.Resources.Resources.Komp_32x32
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton3.Text = "Berechnung Kompensatin in Drehstromanlagen starten"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = My.Resources.Resources.Kabel_32x32
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton4.Text = "Berechnung Kabelbündelung starten"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = My.Resources.Resources.MechKurz_32x32
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton5.Text = "Berechnung mechanische Kurzschlussfestigkeit starten"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = My.Resources.Resources.ThermKurz_32x32
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton6.Text = "Berechnung thermische Kurzschlussfestigkeit starten"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = My.Resources.Resources.Kurz_32x32
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton7.Text = "Kurzschlussberechnung in Strahelennetzen starten"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = My.Resources.Resources.Motor_32x32
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton8.Text = "Motorhochlauf von Drehstrommotoren"
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 483)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.Text = "ElAss"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BeendenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BerechnungStartenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KompensationInDrehstromsystemenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnsichtToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KurzschlussInStrahlennetzenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SymbolleisteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusleisteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HilfeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InfoÜberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RegistrationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripStatusLabelRegistrierung As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
