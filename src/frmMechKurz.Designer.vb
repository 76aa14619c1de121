<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMechKurz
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
        Me.lblip = New System.Windows.Forms.Label()
        Me.txtip = New System.Windows.Forms.TextBox()
        Me.lbla = New System.Windows.Forms.Label()
        Me.txta = New System.Windows.Forms.TextBox()
        Me.lbll = New System.Windows.Forms.Label()
        Me.txtl = New System.Windows.Forms.TextBox()
        Me.lblb = New System.Windows.Forms.Label()
        Me.txtb = New System.Windows.Forms.TextBox()
        Me.lbld = New System.Windows.Forms.Label()
        Me.txtd = New System.Windows.Forms.TextBox()
        Me.lblLage = New System.Windows.Forms.Label()
        Me.cboLage = New System.Windows.Forms.ComboBox()
        Me.lblRp02 = New System.Windows.Forms.Label()
        Me.txtRp02 = New System.Windows.Forms.TextBox()
        Me.lblStuetzung = New System.Windows.Forms.Label()
        Me.cboStuetzung = New System.Windows.Forms.ComboBox()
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
        'lblip
        '
        Me.lblip.AutoSize = True
        Me.lblip.Location = New System.Drawing.Point(12, 53)
        Me.lblip.Name = "lblip"
        Me.lblip.TabIndex = 1
        Me.lblip.Text = "Stoßkurzschlussstrom ip [kA]"
        '
        'txtip
        '
        Me.txtip.Location = New System.Drawing.Point(290, 50)
        Me.txtip.Name = "txtip"
        Me.txtip.Size = New System.Drawing.Size(80, 20)
        Me.txtip.TabIndex = 2
        Me.txtip.Text = "40"
        Me.txtip.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbla
        '
        Me.lbla.AutoSize = True
        Me.lbla.Location = New System.Drawing.Point(12, 79)
        Me.lbla.Name = "lbla"
        Me.lbla.TabIndex = 3
        Me.lbla.Text = "Hauptleiterabstand a [cm]"
        '
        'txta
        '
        Me.txta.Location = New System.Drawing.Point(290, 76)
        Me.txta.Name = "txta"
        Me.txta.Size = New System.Drawing.Size(80, 20)
        Me.txta.TabIndex = 4
        Me.txta.Text = "20"
        Me.txta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbll
        '
        Me.lbll.AutoSize = True
        Me.lbll.Location = New System.Drawing.Point(12, 105)
        Me.lbll.Name = "lbll"
        Me.lbll.TabIndex = 5
        Me.lbll.Text = "Stützerabstand l [cm]"
        '
        'txtl
        '
        Me.txtl.Location = New System.Drawing.Point(290, 102)
        Me.txtl.Name = "txtl"
        Me.txtl.Size = New System.Drawing.Size(80, 20)
        Me.txtl.TabIndex = 6
        Me.txtl.Text = "100"
        Me.txtl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblb
        '
        Me.lblb.AutoSize = True
        Me.lblb.Location = New System.Drawing.Point(12, 131)
        Me.lblb.Name = "lblb"
        Me.lblb.TabIndex = 7
        Me.lblb.Text = "Schienenhöhe b [mm]"
        '
        'txtb
        '
        Me.txtb.Location = New System.Drawing.Point(290, 128)
        Me.txtb.Name = "txtb"
        Me.txtb.Size = New System.Drawing.Size(80, 20)
        Me.txtb.TabIndex = 8
        Me.txtb.Text = "60"
        Me.txtb.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lbld
        '
        Me.lbld.AutoSize = True
        Me.lbld.Location = New System.Drawing.Point(12, 157)
        Me.lbld.Name = "lbld"
        Me.lbld.TabIndex = 9
        Me.lbld.Text = "Schienendicke d [mm]"
        '
        'txtd
        '
        Me.txtd.Location = New System.Drawing.Point(290, 154)
        Me.txtd.Name = "txtd"
        Me.txtd.Size = New System.Drawing.Size(80, 20)
        Me.txtd.TabIndex = 10
        Me.txtd.Text = "10"
        Me.txtd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblLage
        '
        Me.lblLage.AutoSize = True
        Me.lblLage.Location = New System.Drawing.Point(12, 183)
        Me.lblLage.Name = "lblLage"
        Me.lblLage.TabIndex = 11
        Me.lblLage.Text = "Lage der Schiene"
        '
        'cboLage
        '
        Me.cboLage.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboLage.FormattingEnabled = True
        Me.cboLage.Items.AddRange(New Object() {"hochkant", "flach"})
        Me.cboLage.Location = New System.Drawing.Point(290, 180)
        Me.cboLage.Name = "cboLage"
        Me.cboLage.Size = New System.Drawing.Size(180, 21)
        Me.cboLage.TabIndex = 12
        '
        'lblRp02
        '
        Me.lblRp02.AutoSize = True
        Me.lblRp02.Location = New System.Drawing.Point(12, 209)
        Me.lblRp02.Name = "lblRp02"
        Me.lblRp02.TabIndex = 13
        Me.lblRp02.Text = "Streckgrenze Rp0,2 [N/mm²]"
        '
        'txtRp02
        '
        Me.txtRp02.Location = New System.Drawing.Point(290, 206)
        Me.txtRp02.Name = "txtRp02"
        Me.txtRp02.Size = New System.Drawing.Size(80, 20)
        Me.txtRp02.TabIndex = 14
        Me.txtRp02.Text = "250"
        Me.txtRp02.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblStuetzung
        '
        Me.lblStuetzung.AutoSize = True
        Me.lblStuetzung.Location = New System.Drawing.Point(12, 235)
        Me.lblStuetzung.Name = "lblStuetzung"
        Me.lblStuetzung.TabIndex = 15
        Me.lblStuetzung.Text = "Stützung"
        '
        'cboStuetzung
        '
        Me.cboStuetzung.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboStuetzung.FormattingEnabled = True
        Me.cboStuetzung.Items.AddRange(New Object() {"Einfeldträger, beidseitig gestützt", "Einfeldträger, eingespannt und gestützt", "Einfeldträger, beidseitig eingespannt", "Durchlaufträger, 2 Felder", "Durchlaufträger, 3 und mehr Felder"})
        Me.cboStuetzung.Location = New System.Drawing.Point(290, 232)
        Me.cboStuetzung.Name = "cboStuetzung"
        Me.cboStuetzung.Size = New System.Drawing.Size(180, 21)
        Me.cboStuetzung.TabIndex = 16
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
        Me.lstErgeb.TabIndex = 17
        '
        'frmMechKurz
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 320)
        Me.Controls.Add(Me.lstErgeb)
        Me.Controls.Add(Me.cboStuetzung)
        Me.Controls.Add(Me.lblStuetzung)
        Me.Controls.Add(Me.txtRp02)
        Me.Controls.Add(Me.lblRp02)
        Me.Controls.Add(Me.cboLage)
        Me.Controls.Add(Me.lblLage)
        Me.Controls.Add(Me.txtd)
        Me.Controls.Add(Me.lbld)
        Me.Controls.Add(Me.txtb)
        Me.Controls.Add(Me.lblb)
        Me.Controls.Add(Me.txtl)
        Me.Controls.Add(Me.lbll)
        Me.Controls.Add(Me.txta)
        Me.Controls.Add(Me.lbla)
        Me.Controls.Add(Me.txtip)
        Me.Controls.Add(Me.lblip)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMechKurz"
        Me.Text = "  Mechanische Kurzschlussfestigkeit nach VDE 0103"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblip As System.Windows.Forms.Label
    Friend WithEvents txtip As System.Windows.Forms.TextBox
    Friend WithEvents lbla As System.Windows.Forms.Label
    Friend WithEvents txta As System.Windows.Forms.TextBox
    Friend WithEvents lbll As System.Windows.Forms.Label
    Friend WithEvents txtl As System.Windows.Forms.TextBox
    Friend WithEvents lblb As System.Windows.Forms.Label
    Friend WithEvents txtb As System.Windows.Forms.TextBox
    Friend WithEvents lbld As System.Windows.Forms.Label
    Friend WithEvents txtd As System.Windows.Forms.TextBox
    Friend WithEvents lblLage As System.Windows.Forms.Label
    Friend WithEvents cboLage As System.Windows.Forms.ComboBox
    Friend WithEvents lblRp02 As System.Windows.Forms.Label
    Friend WithEvents txtRp02 As System.Windows.Forms.TextBox
    Friend WithEvents lblStuetzung As System.Windows.Forms.Label
    Friend WithEvents cboStuetzung As System.Windows.Forms.ComboBox
    Friend WithEvents lstErgeb As System.Windows.Forms.ListBox
End Class
