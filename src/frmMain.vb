' The main MDI window for the calculation forms. At load it checks the stored key, shows the
' result in the status bar and hands it to clsPrint. It then hooks the MDI client so the toolbar
' and menu come back when children go away, and it restores the window bounds that FormClosing
' saved. Each calculation form can be opened from a menu entry and from a toolbar button. Both
' paths share one instance per form, kept in a shared field of clsInitStart. While any child is
' active, the toolbar is hidden and the calculation entries are disabled.
Imports System.IO

Public Class frmMain
    ''' <summary>
    ''' Key checker created with the form; CheckKey below uses it once during Load.
    ''' </summary>
    Dim cKey As clsKey = New clsKey

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Runs before the layout restore, so the status label and clsPrint.registriert are set
        ' before any child form can be opened.
        Call CheckKey()
        ' Mono raises no MdiChildActivate when the last child closes; a child leaving the MDI client
        ' runs the same handler, so the toolbar and the menu entries come back.
        AddHandler Controls.OfType(Of MdiClient)().First().ControlRemoved, AddressOf frm_main_MdiChildActivate
        ' Restores the bounds that FormClosing stored; the setting name frmMainHight is used as it
        ' stands and must match the settings file.
        Me.Left = My.Settings.frmMainLeft
        Me.Top = My.Settings.frmMainTop
        Me.Width = My.Settings.frmMainWidth
        Me.Height = My.Settings.frmMainHight
    End Sub
    ''' <summary>
    ''' Stores the window's normal bounds, which Load restores on the next start; a minimized or
    ''' maximized window keeps them in RestoreBounds.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        With If(Me.WindowState = FormWindowState.Normal, Me.Bounds, Me.RestoreBounds)
            My.Settings.frmMainLeft = .Left
            My.Settings.frmMainTop = .Top
            My.Settings.frmMainWidth = .Width
            My.Settings.frmMainHight = .Height
        End With
    End Sub
    ''' <summary>
    ''' Passes the result of cKey.AesDecrypt to cKey.CheckKey. True gives the "yes" image and text,
    ''' and False gives the "no" ones. The outcome is stored in the shared flag
    ''' clsPrint.registriert, so it holds for the whole session until this method runs again.
    ''' </summary>
    Private Sub CheckKey()
        If cKey.CheckKey(cKey.AesDecrypt) = True Then
            ToolStripStatusLabelRegistrierung.Image = My.Resources.yes_15x15
            ToolStripStatusLabelRegistrierung.Text = "Programm ist registriert!"
            clsPrint.registriert = (True)
        Else
            ToolStripStatusLabelRegistrierung.Image = My.Resources.no_15x15
            ToolStripStatusLabelRegistrierung.Text = "Programm ist nicht registriert!"
            clsPrint.registriert = (False)
        End If
    End Sub

    ''' <summary>
    ''' Called on MdiChildActivate and, through the AddHandler in Load, on ControlRemoved of the MDI
    ''' client. ActiveMdiChild being Nothing means no child is left in front, so the toolbar and the
    ''' calculation entries are restored. Entries not listed here, such as Beenden, Registration,
    ''' Statusleiste and Info, are never disabled.
    ''' </summary>
    Private Sub frm_main_MdiChildActivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MdiChildActivate
        If Me.ActiveMdiChild Is Nothing Then

            ' Set to True regardless of SymbolleisteToolStripMenuItem.Checked, so a toolbar the
            ' user had hidden becomes visible again once the last child closes.
            ToolStrip1.Visible = True

            SymbolleisteToolStripMenuItem.Enabled = True
            HilfeToolStripMenuItem.Enabled = True
            KompensationInDrehstromsystemenToolStripMenuItem.Enabled = True
            KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem.Enabled = True
            MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Enabled = True
            ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Enabled = True
            KurzschlussInStrahlennetzenToolStripMenuItem.Enabled = True
            MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem.Enabled = True
        Else

            ' Hiding the toolbar removes its buttons, and disabling the menu entries does the same
            ' for the menu. Together they block starting another calculation form while one is
            ' active.
            ToolStrip1.Visible = False


            SymbolleisteToolStripMenuItem.Enabled = False
            HilfeToolStripMenuItem.Enabled = False
            KompensationInDrehstromsystemenToolStripMenuItem.Enabled = False
            KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem.Enabled = False
            MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Enabled = False
            ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Enabled = False
            KurzschlussInStrahlennetzenToolStripMenuItem.Enabled = False
            MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Application.Exit asks every open form to close, which raises FormClosing here and so saves
    ''' the window bounds.
    ''' </summary>
    Private Sub BeendenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BeendenToolStripMenuItem.Click
        Application.Exit()
        Me.Close()
    End Sub
    Private Sub RegistrationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RegistrationToolStripMenuItem.Click
        ' A closed non-modal form is disposed, but the shared field still points to it. Checking
        ' IsDisposed as well as Nothing makes a fresh form in that case. Otherwise the existing
        ' one is shown again instead of opening a second copy.
        If clsInitStart.fLogin Is Nothing OrElse clsInitStart.fLogin.IsDisposed Then
            ' Setting MdiParent puts the form inside this window's MDI client, which is what makes
            ' the activate handler above react to it.
            clsInitStart.fLogin = New frmLogin With {.MdiParent = Me}
        End If
        clsInitStart.fLogin.Show()
    End Sub
    Private Sub KompensationInDrehstromsystemenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KompensationInDrehstromsystemenToolStripMenuItem.Click
        ' Same reuse pattern as the login form. ToolStripButton3 uses the same field, so the menu
        ' entry and the toolbar button cannot create two instances of this form.
        If clsInitStart.fKompensation Is Nothing OrElse clsInitStart.fKompensation.IsDisposed Then
            clsInitStart.fKompensation = New frmKompensation With {.MdiParent = Me}
        End If
        clsInitStart.fKompensation.Show()
    End Sub
    Private Sub KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KurzschlussfesteBündelungVonXLPEIsoliertenEinleitermittelspannungskabelnToolStripMenuItem.Click
        If clsInitStart.fKabelbuendelung Is Nothing OrElse clsInitStart.fKabelbuendelung.IsDisposed Then
            clsInitStart.fKabelbuendelung = New frmKabelbuendelung With {.MdiParent = Me}
        End If
        clsInitStart.fKabelbuendelung.Show()
    End Sub
    Private Sub MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MechanischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Click
        If clsInitStart.fMechKurz Is Nothing OrElse clsInitStart.fMechKurz.IsDisposed Then
            clsInitStart.fMechKurz = New frmMechKurz With {.MdiParent = Me}
        End If
        clsInitStart.fMechKurz.Show()
    End Sub
    Private Sub ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThermischeKurzschlussfestigkeitNachVDE0103ToolStripMenuItem.Click
        If clsInitStart.fThermKurz Is Nothing OrElse clsInitStart.fThermKurz.IsDisposed Then
            clsInitStart.fThermKurz = New frmThermKurz With {.MdiParent = Me}
        End If
        clsInitStart.fThermKurz.Show()
    End Sub

    Private Sub KurzschlussInStrahlennetzenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KurzschlussInStrahlennetzenToolStripMenuItem.Click
        If clsInitStart.fKurzschluss Is Nothing OrElse clsInitStart.fKurzschluss.IsDisposed Then
            clsInitStart.fKurzschluss = New frmKurzschluss With {.MdiParent = Me}
        End If
        clsInitStart.fKurzschluss.Show()
    End Sub
    Private Sub SymbolleisteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SymbolleisteToolStripMenuItem.Click
        ' Checked mirrors the toolbar's visibility; each click flips both together, so the two
        ' stay in step.
        If SymbolleisteToolStripMenuItem.Checked Then
            ToolStrip1.Visible = False
            SymbolleisteToolStripMenuItem.Checked = False
        Else
            ToolStrip1.Visible = True
            SymbolleisteToolStripMenuItem.Checked = True
        End If
    End Sub
    Private Sub StatusleisteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusleisteToolStripMenuItem.Click
        ' Same toggle for the status bar. Nothing else in this class hides it, so Checked stays
        ' accurate.
        If StatusleisteToolStripMenuItem.Checked Then
            StatusStrip1.Visible = False
            StatusleisteToolStripMenuItem.Checked = False
        Else
            StatusStrip1.Visible = True
            StatusleisteToolStripMenuItem.Checked = True
        End If
    End Sub
    Private Sub HilfeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HilfeToolStripMenuItem.Click
        ' The help file is looked up in the program's startup folder. If it is missing, a warning
        ' is shown instead of letting ShowHelp fail on the path.
        If File.Exists(Application.StartupPath & "\ElAssAllgemein.chm") Then
            Help.ShowHelp(Me, Application.StartupPath & "\ElAssAllgemein.chm")
        Else
            MessageBox.Show("Die Hilfedatei (ElAssAllgemein.chm) konnte " & vbCrLf & "im Anwenderverzeichnis nicht gefunden werden!", "Hinweis ...", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    Private Sub InfoÜberToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InfoÜberToolStripMenuItem.Click
        ' The Try covers creating and showing the About form. Any exception is reported in a
        ' message box and does not end the program.
        Try
            If clsInitStart.fAbout Is Nothing OrElse clsInitStart.fAbout.IsDisposed Then
                clsInitStart.fAbout = New frmAbout With {.MdiParent = Me}
            End If
            clsInitStart.fAbout.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MotorhochlaufVonDrehstrommotorenBeiNormalenUndErschwertenBedingungenToolStripMenuItem.Click
        If clsInitStart.fMotor Is Nothing OrElse clsInitStart.fMotor.IsDisposed Then
            clsInitStart.fMotor = New frmMotor With {.MdiParent = Me}
        End If
        clsInitStart.fMotor.Show()
    End Sub

    ''' <summary>
    ''' Toolbar counterpart of BeendenToolStripMenuItem_Click; it takes the same exit path, so the
    ''' bounds are saved here too.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Application.Exit()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Same help lookup as the menu entry. Both use the identical path, so a change to the file
    ''' name has to be made in both places.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        If File.Exists(Application.StartupPath & "\ElAssAllgemein.chm") Then
            Help.ShowHelp(Me, Application.StartupPath & "\ElAssAllgemein.chm")
        Else
            MessageBox.Show("Die Hilfedatei (ElAssAllgemein.chm) konnte " & vbCrLf & "im Anwenderverzeichnis nicht gefunden werden!", "Hinweis ...", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub
    ''' <summary>
    ''' Toolbar path to the compensation form through the same clsInitStart field as the menu entry.
    ''' This button is only reachable while no child is active, because the toolbar is hidden
    ''' otherwise.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        If clsInitStart.fKompensation Is Nothing OrElse clsInitStart.fKompensation.IsDisposed Then
            clsInitStart.fKompensation = New frmKompensation With {.MdiParent = Me}
        End If
        clsInitStart.fKompensation.Show()
    End Sub
    ''' <summary>
    ''' Toolbar path to the cable bundling form; it shares clsInitStart.fKabelbuendelung with the
    ''' menu entry.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        If clsInitStart.fKabelbuendelung Is Nothing OrElse clsInitStart.fKabelbuendelung.IsDisposed Then
            clsInitStart.fKabelbuendelung = New frmKabelbuendelung With {.MdiParent = Me}
        End If
        clsInitStart.fKabelbuendelung.Show()
    End Sub
    ''' <summary>
    ''' Toolbar path to the mechanical short-circuit form; it shares clsInitStart.fMechKurz with the
    ''' menu entry.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        If clsInitStart.fMechKurz Is Nothing OrElse clsInitStart.fMechKurz.IsDisposed Then
            clsInitStart.fMechKurz = New frmMechKurz With {.MdiParent = Me}
        End If
        clsInitStart.fMechKurz.Show()
    End Sub
    ''' <summary>
    ''' Toolbar path to the thermal short-circuit form; it shares clsInitStart.fThermKurz with the
    ''' menu entry.
    ''' </summary>
    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton6.Click
        If clsInitStart.fThermKurz Is Nothing OrElse clsInitStart.fThermKurz.IsDisposed Then
            clsInitStart.fThermKurz = New frmThermKurz With {.MdiParent = Me}
        End If
        clsInitStart.fThermKurz.Show()
    End Sub
    ''' <summary>
    ''' Toolbar path to the short-circuit form; it shares clsInitStart.fKurzschluss with the menu
    ''' entry.
    ''' </summary>
    Private Sub ToolStripButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton7.Click
        If clsInitStart.fKurzschluss Is Nothing OrElse clsInitStart.fKurzschluss.IsDisposed Then
            clsInitStart.fKurzschluss = New frmKurzschluss With {.MdiParent = Me}
        End If
        clsInitStart.fKurzschluss.Show()
    End Sub
    ''' <summary>
    ''' Toolbar path to the motor start form; it shares clsInitStart.fMotor with the menu entry, so
    ''' the same instance is reused.
    ''' </summary>
    Private Sub ToolStripButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton8.Click
        If clsInitStart.fMotor Is Nothing OrElse clsInitStart.fMotor.IsDisposed Then
            clsInitStart.fMotor = New frmMotor With {.MdiParent = Me}
        End If
        clsInitStart.fMotor.Show()
    End Sub
End Class
