Imports Microsoft.Win32

Public Class MainTests
    ''' <summary>Clears the stored key for the test and puts back what was stored before.</summary>
    Private Shared Sub OhneSchluessel(ByVal Test As Action)
        ' The previous value is read before anything is deleted, and it is Nothing when no key was
        ' stored.
        Dim Vorher As Object = Registry.GetValue("HKEY_CURRENT_USER\Software\ElAss", "Key", Nothing)
        ' With False as its second argument, DeleteSubKeyTree does not throw when the key is
        ' absent.
        Registry.CurrentUser.DeleteSubKeyTree("Software\ElAss", False)
        Try
            Test()
        Finally
            ' The tree is deleted again so that nothing the test wrote survives. The old Key value
            ' is written back only if there was one.
            Registry.CurrentUser.DeleteSubKeyTree("Software\ElAss", False)
            If Vorher IsNot Nothing Then Registry.SetValue("HKEY_CURRENT_USER\Software\ElAss", "Key", Vorher)
        End Try
    End Sub

    <Fact>
    Public Sub Start_OhneOderMitFalschemSchluessel_BleibtUnregistriert()
        OhneSchluessel(Sub()
                           ' The first pass runs with no stored key, and the second with a key
                           ' encrypted from a text that is not a valid key.
                           For Each Gespeichert As String In {Nothing, "falscher Schluessel"}
                               If Gespeichert IsNot Nothing Then Call New clsKey().AesCrypt(Gespeichert)
                               Run(Sub()
                                       Dim f As frmMain = Hauptfenster()
                                       ' Closing the default instance makes Hauptfenster create
                                       ' and show a new main window, which is built with the key
                                       ' state just stored.
                                       f.Close()
                                       f = Hauptfenster()
                                       Assert.True(f.IsMdiContainer)
                                       Assert.Equal("Programm ist nicht registriert!", f.ToolStripStatusLabelRegistrierung.Text)
                                       Assert.NotNull(f.ToolStripStatusLabelRegistrierung.Image)
                                       Assert.False(clsPrint.registriert)
                                   End Sub)
                           Next
                       End Sub)
    End Sub

    <Fact>
    Public Sub Hauptfenster_KommtBeimNaechstenStartDortWiederWoEsGeschlossenWurde()
        Run(Sub()
                Dim f As frmMain = Hauptfenster()
                ' Saving and reloading the settings after the close stands in for a restart, and
                ' the new window must open with exactly the bounds it was closed at.
                f.SetBounds(40, 30, 700, 560)
                f.Close()
                Global.ElAss.My.MySettings.Default.Save()
                Global.ElAss.My.MySettings.Default.Reload()
                f = Hauptfenster()
                Assert.Equal(New Drawing.Rectangle(40, 30, 700, 560), f.Bounds)
            End Sub)
    End Sub

    <Fact>
    Public Sub ErsterStart_JedesBerechnungsfensterLiegtGanzImMdiBereich()
        Run(Sub()
                Hauptfenster().Close()
                ' Reset drops any stored window bounds, so the main window opens as on a first
                ' start.
                Global.ElAss.My.MySettings.Default.Reset()
                Dim f As frmMain = Hauptfenster()
                Dim Bereich As MdiClient = f.Controls.OfType(Of MdiClient)().First()
                ' Each of the six buttons must open exactly one MDI child, since Single throws
                ' otherwise. That child must lie wholly inside the MDI client area.
                For Each Knopf As ToolStripButton In {f.ToolStripButton3, f.ToolStripButton4, f.ToolStripButton5,
                                                      f.ToolStripButton6, f.ToolStripButton7, f.ToolStripButton8}
                    Knopf.PerformClick()
                    Dim Kind As Form = f.MdiChildren.Single()
                    Assert.True(Bereich.ClientRectangle.Contains(Kind.Bounds), Kind.Name & " " & Kind.Bounds.ToString)
                    Kind.Close()
                    ' The child is closed and the queued messages are handled before the next
                    ' click, so that Single sees only the new form.
                    Application.DoEvents()
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub Registrierung_FalschesOderLeeresKennwort_WirdAbgelehntUndNichtGespeichert()
        OhneSchluessel(Sub()
                           Run(Sub()
                                   Hauptfenster().RegistrationToolStripMenuItem.PerformClick()
                                   Dim fLogin As frmLogin = clsInitStart.fLogin
                                   Assert.Same(Hauptfenster(), fLogin.MdiParent)
                                   Assert.Equal(Global.ElAss.My.MyProject.Application.Info.Title, fLogin.Text)
                                   For Each Kennwort As String In {"", "kein gueltiger Schluessel"}
                                       fLogin.txtPassword.Text = Kennwort
                                       ' Meldung arms the timer before the click because the
                                       ' message box is modal and PerformClick returns only once
                                       ' it has been closed.
                                       Dim Titel = Meldung()
                                       fLogin.btnSpeichern.PerformClick()
                                       Assert.Equal("Fehler", Titel())
                                       Assert.False(fLogin.IsDisposed)
                                   Next
                                   ' Neither password was stored: with no key, AesDecrypt returns
                                   ' an empty string.
                                   Assert.Equal("", New clsKey().AesDecrypt())
                                   Assert.False(clsPrint.registriert)
                                   fLogin.btnAbbrechen.PerformClick()
                                   Assert.True(fLogin.IsDisposed)
                               End Sub)
                       End Sub)
    End Sub

    <Fact>
    Public Sub Schluessel_AesCryptUndAesDecrypt_GebenDenTextZurueck()
        OhneSchluessel(Sub()
                           Dim Key As New clsKey
                           ' With no stored value AesDecrypt returns "". A round trip keeps
                           ' umlauts and digits, and a stored value that is not Base64 also yields
                           ' "" instead of an exception.
                           Assert.Equal("", Key.AesDecrypt())
                           Key.AesCrypt("Text äöü 123")
                           Assert.Equal("Text äöü 123", Key.AesDecrypt())
                           Registry.SetValue("HKEY_CURRENT_USER\Software\ElAss", "Key", "kein Base64")
                           Assert.Equal("", Key.AesDecrypt())
                       End Sub)
    End Sub

    <Fact>
    Public Sub InfoUeber_ZeigtTitelVersionCopyrightUndLogo_OKSchliesst()
        Run(Sub()
                Hauptfenster().InfoÜberToolStripMenuItem.PerformClick()
                Dim fAbout As frmAbout = clsInitStart.fAbout
                Dim Info = Global.ElAss.My.MyProject.Application.Info
                Assert.Same(Hauptfenster(), fAbout.MdiParent)
                Assert.Equal(Info.Title, fAbout.lblTitel.Text)
                Assert.Contains(Info.Version.ToString, fAbout.lblVersion.Text)
                Assert.Equal(Info.Copyright, fAbout.lblCopyright.Text)
                Assert.NotNull(fAbout.LogoPictureBox.Image)
                fAbout.btnOK.PerformClick()
                Assert.True(fAbout.IsDisposed)
            End Sub)
    End Sub
End Class
