<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmThermKurz
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.lblIk = New System.Windows.Forms.Label()
        Me.txtIk = New System.Windows.Forms.TextBox()
        Me.lblkappa = New System.Windows.Forms.Label()
        Me.txtkappa = New System.Windows.Forms.TextBox()
        Me.lblTk = New System.Windows.Forms.Label()
        Me.txtTk = New System.Windows.Forms.TextBox()
        Me.lblA = New System.Windows.Forms.Label()
        Me.txtA = New System.Windows.Forms.TextBox()
        Me.lblWerkstoff = New System.Windows.Forms.Label()
        Me.cboWerkstoff = New System.Windows.Forms.ComboBox()
        Me.lblThetab = New System.Windows.Forms.Label()
        Me.txtThetab = New System.Windows.Forms.TextBox()
        Me.lblThetae = New System.Windows.Forms.Label()
        Me.txtThetae = New System.Windows.Forms.TextBox()
        Me.lstErgeb = New System.Windows.Forms.ListBox()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripSeparator1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(860, 39)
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = My.Resources.Resources.OK_32x32
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(36, 36)
        Me.ToolStripButton2.Text = "Berechnung starten"
        '
        'lblIk
        '
        Me.lblIk.AutoSize = True
        Me.lblIk.Location = New System.Drawing.Point(12, 53)
        Me.lblIk.Name = "lblIk"
        Me.lblIk.TabIndex = 1
        Me.lblIk.Text = "Anfangs-Kurzschlusswechselstrom I""k [kA]"
        '
        'txtIk
        '
        Me.txtIk.Location = New System.Drawing.Point(290, 50)
        Me.txtIk.Name = "txtIk"
        Me.txtIk.Size = New System.Drawing.Size(80, 20)
        Me.txtIk.TabIndex = 2
        Me.txtIk.Text = "20"
        Me.txtIk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblkappa
        '
        Me.lblkappa.AutoSize = True
        Me.lblkappa.Location = New System.Drawing.Point(12, 79)
        Me.lblkappa.Name = "lblkappa"
        Me.lblkappa.TabIndex = 3
        Me.lblkappa.Text = "Stoßfaktor κ"
        '
        'txtkappa
        '
        Me.txtkappa.Location = New System.Drawing.Point(290, 76)
        Me.txtkappa.Name = "txtkappa"
        Me.txtkappa.Size = New System.Drawing.Size(80, 20)
        Me.txtkappa.TabIndex = 4
        Me.txtkappa.Text = "1.8"
        Me.txtkappa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTk
        '
        Me.lblTk.AutoSize = True
        Me.lblTk.Location = New System.Drawing.Point(12, 105)
        Me.lblTk.Name = "lblTk"
        Me.lblTk.TabIndex = 5
        Me.lblTk.Text = "Kurzschlussdauer Tk [s]"
        '
        'txtTk
        '
        Me.txtTk.Location = New System.Drawing.Point(290, 102)
        Me.txtTk.Name = "txtTk"
        Me.txtTk.Size = New System.Drawing.Size(80, 20)
        Me.txtTk.TabIndex = 6
        Me.txtTk.Text = "1"
        Me.txtTk.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblA
        '
        Me.lblA.AutoSize = True
        Me.lblA.Location = New System.Drawing.Point(12, 131)
        Me.lblA.Name = "lblA"
        Me.lblA.TabIndex = 7
        Me.lblA.Text = "Leiterquerschnitt A [mm²]"
        '
        'txtA
        '
        Me.txtA.Location = New System.Drawing.Point(290, 128)
        Me.txtA.Name = "txtA"
        Me.txtA.Size = New System.Drawing.Size(80, 20)
        Me.txtA.TabIndex = 8
        Me.txtA.Text = "600"
        Me.txtA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblWerkstoff
        '
        Me.lblWerkstoff.AutoSize = True
        Me.lblWerkstoff.Location = New System.Drawing.Point(12, 157)
        Me.lblWerkstoff.Name = "lblWerkstoff"
        Me.lblWerkstoff.TabIndex = 9
        Me.lblWerkstoff.Text = "Werkstoff"
        '
        'cboWerkstoff
        '
        Me.cboWerkstoff.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboWerkstoff.FormattingEnabled = True
        Me.cboWerkstoff.Items.AddRange(New Object() {"Kupfer", "Aluminium", "Stahl"})
        Me.cboWerkstoff.Location = New System.Drawing.Point(290, 154)
        Me.cboWerkstoff.Name = "cboWerkstoff"
        Me.cboWerkstoff.Size = New System.Drawing.Size(180, 21)
        Me.cboWerkstoff.TabIndex = 10
        '
        'lblThetab
        '
        Me.lblThetab.AutoSize = True
        Me.lblThetab.Location = New System.Drawing.Point(12, 183)
        Me.lblThetab.Name = "lblThetab"
        Me.lblThetab.TabIndex = 11
        Me.lblThetab.Text = "Anfangstemperatur θb [°C]"
        '
        'txtThetab
        '
        Me.txtThetab.Location = New System.Drawing.Point(290, 180)
        Me.txtThetab.Name = "txtThetab"
        Me.txtThetab.Size = New System.Drawing.Size(80, 20)
        Me.txtThetab.TabIndex = 12
        Me.txtThetab.Text = "70"
        Me.txtThetab.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblThetae
        '
        Me.lblThetae.AutoSize = True
        Me.lblThetae.Location = New System.Drawing.Point(12, 209)
        Me.lblThetae.Name = "lblThetae"
        Me.lblThetae.TabIndex = 13
        Me.lblThetae.Text = "Endtemperatur θe [°C]"
        '
        'txtThetae
        '
        Me.txtThetae.Location = New System.Drawing.Point(290, 206)
        Me.txtThetae.Name = "txtThetae"
        Me.txtThetae.Size = New System.Drawing.Size(80, 20)
        Me.txtThetae.TabIndex = 14
        Me.txtThetae.Text = "200"
        Me.txtThetae.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lstErgeb
        '
        Me.lstErgeb.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstErgeb.FormattingEnabled = True
        Me.lstErgeb.HorizontalScrollbar = True
        Me.lstErgeb.ItemHeight = 14
        Me.lstErgeb.Location = New System.Drawing.Point(480, 50)
        Me.lstErgeb.Name = "lstErgeb"
        Me.lstErgeb.Size = New System.Drawing.Size(370, 260)
        Me.lstErgeb.TabIndex = 15
        '
        'frmThermKurz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 320)
        Me.Controls.Add(Me.lstErgeb)
        Me.Controls.Add(Me.txtThetae)
        Me.Controls.Add(Me.lblThetae)
        Me.Controls.Add(Me.txtThetab)
        Me.Controls.Add(Me.lblThetab)
        Me.Controls.Add(Me.cboWerkstoff)
        Me.Controls.Add(Me.lblWerkstoff)
        Me.Controls.Add(Me.txtA)
        Me.Controls.Add(Me.lblA)
        Me.Controls.Add(Me.txtTk)
        Me.Controls.Add(Me.lblTk)
        Me.Controls.Add(Me.txtkappa)
        Me.Controls.Add(Me.lblkappa)
        Me.Controls.Add(Me.txtIk)
        Me.Controls.Add(Me.lblIk)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmThermKurz"
        Me.Text = "  Thermische Kurzschlussfestigkeit nach VDE 0103"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblIk As System.Windows.Forms.Label
    Friend WithEvents txtIk As System.Windows.Forms.TextBox
    Friend WithEvents lblkappa As System.Windows.Forms.Label
    Friend WithEvents txtkappa As System.Windows.Forms.TextBox
    Friend WithEvents lblTk As System.Windows.Forms.Label
    Friend WithEvents txtTk As System.Windows.Forms.TextBox
    Friend WithEvents lblA As System.Windows.Forms.Label
    Friend WithEvents txtA As System.Windows.Forms.TextBox
    Friend WithEvents lblWerkstoff As System.Windows.Forms.Label
    Friend WithEvents cboWerkstoff As System.Windows.Forms.ComboBox
    Friend WithEvents lblThetab As System.Windows.Forms.Label
    Friend WithEvents txtThetab As System.Windows.Forms.TextBox
    Friend WithEvents lblThetae As System.Windows.Forms.Label
    Friend WithEvents txtThetae As System.Windows.Forms.TextBox
    Friend WithEvents lstErgeb As System.Windows.Forms.ListBox
End Class
