Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Runtime.ExceptionServices
Imports System.Threading

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs every test on one UI thread, as the program runs on one, so that frmMain's default instance
''' and the forms in clsInitStart are the program's own; answers the modal dialogs that a job opens.
''' </summary>
Friend Module Ui
    Private ReadOnly Auftraege As New BlockingCollection(Of Action)
    Private ReadOnly Faden As Thread = StarteFaden()

    Private Function StarteFaden() As Thread
        Dim t As New Thread(Sub()
                                For Each Auftrag As Action In Auftraege.GetConsumingEnumerable()
                                    Auftrag()
                                Next
                            End Sub)
        ' FormatNumber writes in the culture the program runs in; the expected lines are invariant.
        t.CurrentCulture = Globalization.CultureInfo.InvariantCulture
        t.IsBackground = True
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        Return t
    End Function

    ''' <summary>Runs the test on the UI thread and closes the forms it left open.</summary>
    Friend Sub Run(ByVal Test As Action)
        Dim Fehler As Exception = Nothing
        Using Fertig As New ManualResetEventSlim
            Auftraege.Add(Sub()
                              ' The forms read Kabel.txt and Trafo.txt from Application.StartupPath, which
                              ' under dotnet test is the test host's folder: the files are put there for
                              ' the test and taken away after it.
                              Dim Dateien() As String = {}
                              Try
                                  Dateien = {"Kabel.txt", "Trafo.txt"}.Select(Function(n) IO.Path.Combine(Application.StartupPath, n)).
                                      Where(Function(d) Not IO.File.Exists(d)).ToArray()
                                  For Each d As String In Dateien
                                      IO.File.Copy(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, IO.Path.GetFileName(d)), d)
                                  Next
                                  Test()
                              Catch ex As Exception
                                  Fehler = ex
                              Finally
                                  Try
                                      For Each f As Form In Hauptfenster.MdiChildren
                                          f.Close()
                                      Next
                                      If clsInitStart.fPrint IsNot Nothing Then clsInitStart.fPrint.Close()
                                      Application.DoEvents()
                                      Array.ForEach(Dateien, AddressOf IO.File.Delete)
                                  Catch ex As Exception
                                      If Fehler Is Nothing Then Fehler = ex
                                  End Try
                                  Fertig.Set()
                              End Try
                          End Sub)
            If Not Fertig.Wait(TimeSpan.FromSeconds(30)) Then
                Throw New TimeoutException("Der Test blieb stehen.")
            End If
        End Using
        If Fehler IsNot Nothing Then ExceptionDispatchInfo.Capture(Fehler).Throw()
    End Sub

    ''' <summary>frmMain's default instance, shown as the program shows its main form.</summary>
    Friend Function Hauptfenster() As frmMain
        Dim f As frmMain = Global.ElAss.My.MyProject.Forms.frmMain
        If Not f.Visible Then f.Show()
        Return f
    End Function

    ''' <summary>Calls Antwort on a timer until it has answered the dialog that is open.</summary>
    Friend Sub Beantworte(ByVal Antwort As Func(Of Boolean))
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               If Antwort() Then t.Dispose()
                           End Sub
        t.Start()
    End Sub

    ''' <summary>Closes the next message box and gives its caption through Titel.</summary>
    Friend Function Meldung() As Func(Of String)
        Dim Titel As String = Nothing
        Beantworte(Function()
                       For Each f As Form In Application.OpenForms
                           If f.GetType().Name = "MessageBoxForm" Then
                               Titel = f.Text
                               f.Close()
                               Return True
                           End If
                       Next
                       Return False
                   End Function)
        Return Function() Titel
    End Function

    ''' <summary>Clicks Knopf and answers the open or save dialog that it shows with Pfad.</summary>
    Friend Sub DateiWaehlen(ByVal Knopf As ToolStripButton, ByVal Dialog As FileDialog, ByVal Pfad As String)
        Dim Feld = Function(Name As String) GetType(FileDialog).GetField(Name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Dialog)
        Dim Fenster As Form = Feld("form")
        Dim Ticks As Integer = 0
        Using t As New System.Windows.Forms.Timer With {.Interval = 50}
            ' The dialog fills in its own name after it shows: Pfad is entered once it has stood open
            ' for a few ticks.
            AddHandler t.Tick, Sub()
                                   Ticks = If(Fenster.Visible, Ticks + 1, 0)
                                   If Ticks < 3 Then Exit Sub
                                   CType(Feld("fileNameComboBox"), ComboBox).Text = Pfad
                                   CType(Feld("openSaveButton"), Button).PerformClick()
                               End Sub
            t.Start()
            Knopf.PerformClick()
        End Using
    End Sub

    ''' <summary>Clicks the button as a user does: its tab page is brought to the front first.</summary>
    Friend Sub Klicke(ByVal Knopf As Button)
        Dim Seite As TabPage = TryCast(Knopf.Parent, TabPage)
        If Seite IsNot Nothing Then CType(Seite.Parent, TabControl).SelectedTab = Seite
        Knopf.PerformClick()
    End Sub

    ''' <summary>The line of the list that holds Text, or Nothing.</summary>
    Friend Function Zeile(ByVal Liste As ListBox, ByVal Text As String) As String
        Return Liste.Items.Cast(Of Object)().Select(Function(o) CStr(o)).LastOrDefault(Function(s) s.Contains(Text))
    End Function
End Module
