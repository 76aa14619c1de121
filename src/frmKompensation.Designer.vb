<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKompensation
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
        Me.lblU = New System.Windows.Forms.Label()
        Me.txtU = New System.Windows.Forms.TextBox()
        Me.lblSK = New System.Windows.Forms.Label()
        Me.txtSK = New System.Windows.Forms.TextBox()
        Me.lblRX = New System.Windows.Forms.Label()
        Me.txtRX = New System.Windows.Forms.TextBox()
        Me.lblSNT = New System.Windows.Forms.Label()
        Me.txtSNT = New System.Windows.Forms.TextBox()
        Me.lblUK = New System.Windows.Forms.Label()
        Me.txtUK = New System.Windows.Forms.TextBox()
        Me.lblPV = New System.Windows.Forms.Label()
        Me.txtPV = New System.Windows.Forms.TextBox()
        Me.lblSB = New System.Windows.Forms.Label()
        Me.txtSB = New System.Windows.Forms.TextBox()
        Me.lblCOSPHB = New System.Windows.Forms.Label()
        Me.txtCOSPHB = New System.Windows.Forms.TextBox()
        Me.lblcosphiziel = New System.Windows.Forms.Label()
        Me.txtcosphiziel = New System.Windows.Forms.TextBox()
        Me.lblp = New System.Windows.Forms.Label()
        Me.txtp = New System.Windows.Forms.TextBox()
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
        'lblU
        '
        Me.lblU.AutoSize = True
        Me.lblU.Location = New System.Drawing.Point(12, 53)
        Me.lblU.Name = "lblU"
        Me.lblU.TabIndex = 1
        Me.lblU.Text = "Nennspannung U [V]"
        '
        'txtU
        '
        Me.txtU.Location = New System.Drawing.Point(290, 50)
        Me.txtU.Name = "txtU"
        Me.txtU.Size = New System.Drawing.Size(80, 20)
        Me.txtU.TabIndex = 2
        Me.txtU.Text = "400"
        Me.txtU.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSK
        '
        Me.lblSK.AutoSize = True
        Me.lblSK.Location = New System.Drawing.Point(12, 79)
        Me.lblSK.Name = "lblSK"
        Me.lblSK.TabIndex = 3
        Me.lblSK.Text = "Netzkurzschlussleistung SK [MVA]"
        '
        'txtSK
        '
        Me.txtSK.Location = New System.Drawing.Point(290, 76)
        Me.txtSK.Name = "txtSK"
        Me.txtSK.Size = New System.Drawing.Size(80, 20)
        Me.txtSK.TabIndex = 4
        Me.txtSK.Text = "250"
        Me.txtSK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRX
        '
        Me.lblRX.AutoSize = True
        Me.lblRX.Location = New System.Drawing.Point(12, 105)
        Me.lblRX.Name = "lblRX"
        Me.lblRX.TabIndex = 5
        Me.lblRX.Text = "R/X des Netzes"
        '
        'txtRX
        '
        Me.txtRX.Location = New System.Drawing.Point(290, 102)
        Me.txtRX.Name = "txtRX"
        Me.txtRX.Size = New System.Drawing.Size(80, 20)
        Me.txtRX.TabIndex = 6
        Me.txtRX.Text = "0.1"
        Me.txtRX.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSNT
        '
        Me.lblSNT.AutoSize = True
        Me.lblSNT.Location = New System.Drawing.Point(12, 131)
        Me.lblSNT.Name = "lblSNT"
        Me.lblSNT.TabIndex = 7
        Me.lblSNT.Text = "Trafonennleistung SNT [kVA]"
        '
        'txtSNT
        '
        Me.txtSNT.Location = New System.Drawing.Point(290, 128)
        Me.txtSNT.Name = "txtSNT"
        Me.txtSNT.Size = New System.Drawing.Size(80, 20)
        Me.txtSNT.TabIndex = 8
        Me.txtSNT.Text = "630"
        Me.txtSNT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblUK
        '
        Me.lblUK.AutoSize = True
        Me.lblUK.Location = New System.Drawing.Point(12, 157)
        Me.lblUK.Name = "lblUK"
        Me.lblUK.TabIndex = 9
        Me.lblUK.Text = "Kurzschlussspannung uk [%]"
        '
        'txtUK
        '
        Me.txtUK.Location = New System.Drawing.Point(290, 154)
        Me.txtUK.Name = "txtUK"
        Me.txtUK.Size = New System.Drawing.Size(80, 20)
        Me.txtUK.TabIndex = 10
        Me.txtUK.Text = "6"
        Me.txtUK.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblPV
        '
        Me.lblPV.AutoSize = True
        Me.lblPV.Location = New System.Drawing.Point(12, 183)
        Me.lblPV.Name = "lblPV"
        Me.lblPV.TabIndex = 11
        Me.lblPV.Text = "Kurzschlussverluste PV [kW]"
        '
        'txtPV
        '
        Me.txtPV.Location = New System.Drawing.Point(290, 180)
        Me.txtPV.Name = "txtPV"
        Me.txtPV.Size = New System.Drawing.Size(80, 20)
        Me.txtPV.TabIndex = 12
        Me.txtPV.Text = "6.5"
        Me.txtPV.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblSB
        '
        Me.lblSB.AutoSize = True
        Me.lblSB.Location = New System.Drawing.Point(12, 209)
        Me.lblSB.Name = "lblSB"
        Me.lblSB.TabIndex = 13
        Me.lblSB.Text = "Scheinleistung der Last SB [kVA]"
        '
        'txtSB
        '
        Me.txtSB.Location = New System.Drawing.Point(290, 206)
        Me.txtSB.Name = "txtSB"
        Me.txtSB.Size = New System.Drawing.Size(80, 20)
        Me.txtSB.TabIndex = 14
        Me.txtSB.Text = "500"
        Me.txtSB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblCOSPHB
        '
        Me.lblCOSPHB.AutoSize = True
        Me.lblCOSPHB.Location = New System.Drawing.Point(12, 235)
        Me.lblCOSPHB.Name = "lblCOSPHB"
        Me.lblCOSPHB.TabIndex = 15
        Me.lblCOSPHB.Text = "cos φ der Last"
        '
        'txtCOSPHB
        '
        Me.txtCOSPHB.Location = New System.Drawing.Point(290, 232)
        Me.txtCOSPHB.Name = "txtCOSPHB"
        Me.txtCOSPHB.Size = New System.Drawing.Size(80, 20)
        Me.txtCOSPHB.TabIndex = 16
        Me.txtCOSPHB.Text = "0.7"
        Me.txtCOSPHB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblcosphiziel
        '
        Me.lblcosphiziel.AutoSize = True
        Me.lblcosphiziel.Location = New System.Drawing.Point(12, 261)
        Me.lblcosphiziel.Name = "lblcosphiziel"
        Me.lblcosphiziel.TabIndex = 17
        Me.lblcosphiziel.Text = "Ziel-cos φ"
        '
        'txtcosphiziel
        '
        Me.txtcosphiziel.Location = New System.Drawing.Point(290, 258)
        Me.txtcosphiziel.Name = "txtcosphiziel"
        Me.txtcosphiziel.Size = New System.Drawing.Size(80, 20)
        Me.txtcosphiziel.TabIndex = 18
        Me.txtcosphiziel.Text = "0.95"
        Me.txtcosphiziel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblp
        '
        Me.lblp.AutoSize = True
        Me.lblp.Location = New System.Drawing.Point(12, 287)
        Me.lblp.Name = "lblp"
        Me.lblp.TabIndex = 19
        Me.lblp.Text = "Verdrosselungsgrad p [%] (0 = unverdrosselt)"
        '
        'txtp
        '
        Me.txtp.Location = New System.Drawing.Point(290, 284)
        Me.txtp.Name = "txtp"
        Me.txtp.Size = New System.Drawing.Size(80, 20)
        Me.txtp.TabIndex = 20
        Me.txtp.Text = "7"
        Me.txtp.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.lstErgeb.TabIndex = 21
        '
        'frmKompensation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 320)
        Me.Controls.Add(Me.lstErgeb)
        Me.Controls.Add(Me.txtp)
        Me.Controls.Add(Me.lblp)
        Me.Controls.Add(Me.txtcosphiziel)
        Me.Controls.Add(Me.lblcosphiziel)
        Me.Controls.Add(Me.txtCOSPHB)
        Me.Controls.Add(Me.lblCOSPHB)
        Me.Controls.Add(Me.txtSB)
        Me.Controls.Add(Me.lblSB)
        Me.Controls.Add(Me.txtPV)
        Me.Controls.Add(Me.lblPV)
        Me.Controls.Add(Me.txtUK)
        Me.Controls.Add(Me.lblUK)
        Me.Controls.Add(Me.txtSNT)
        Me.Controls.Add(Me.lblSNT)
        Me.Controls.Add(Me.txtRX)
        Me.Controls.Add(Me.lblRX)
        Me.Controls.Add(Me.txtSK)
        Me.Controls.Add(Me.lblSK)
        Me.Controls.Add(Me.txtU)
        Me.Controls.Add(Me.lblU)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmKompensation"
        Me.Text = "  Kompensation in Drehstromsystemen"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents lblU As System.Windows.Forms.Label
    Friend WithEvents txtU As System.Windows.Forms.TextBox
    Friend WithEvents lblSK As System.Windows.Forms.Label
    Friend WithEvents txtSK As System.Windows.Forms.TextBox
    Friend WithEvents lblRX As System.Windows.Forms.Label
    Friend WithEvents txtRX As System.Windows.Forms.TextBox
    Friend WithEvents lblSNT As System.Windows.Forms.Label
    Friend WithEvents txtSNT As System.Windows.Forms.TextBox
    Friend WithEvents lblUK As System.Windows.Forms.Label
    Friend WithEvents txtUK As System.Windows.Forms.TextBox
    Friend WithEvents lblPV As System.Windows.Forms.Label
    Friend WithEvents txtPV As System.Windows.Forms.TextBox
    Friend WithEvents lblSB As System.Windows.Forms.Label
    Friend WithEvents txtSB As System.Windows.Forms.TextBox
    Friend WithEvents lblCOSPHB As System.Windows.Forms.Label
    Friend WithEvents txtCOSPHB As System.Windows.Forms.TextBox
    Friend WithEvents lblcosphiziel As System.Windows.Forms.Label
    Friend WithEvents txtcosphiziel As System.Windows.Forms.TextBox
    Friend WithEvents lblp As System.Windows.Forms.Label
    Friend WithEvents txtp As System.Windows.Forms.TextBox
    Friend WithEvents lstErgeb As System.Windows.Forms.ListBox
End Class
