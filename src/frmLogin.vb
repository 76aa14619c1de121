''' <summary>
''' Registration form shown as an MDI child of frmMain. On load, if CheckKey accepts the key
''' returned by AesDecrypt, the form closes at once. Otherwise saving hands a typed key that passes
''' CheckKey to AesCrypt and marks the program registered in the status bar and in clsPrint.
''' </summary>
Public Class frmLogin
    Private cKey As New clsKey

    Private Sub frmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            With clsInitStart.fLogin
                .MdiParent = frmMain
                .Left = 20
                .Top = 10
            End With
            Me.Text = My.Application.Info.Title

            ' Hides first so only the message box is visible, then closes.
            If cKey.CheckKey(cKey.AesDecrypt) Then
                Me.Hide()
                MsgBox("Das Programm ist bereits registriert!", MsgBoxStyle.Information, "Hinweis")
                Me.Close()
            End If
        Catch ex As Exception
            ' Any exception here is only shown to the user, and the form stays open.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SaveKey2Registry()
        Try
            If cKey.CheckKey(txtPassword.Text) Then
                ' A rejected key shows an error and leaves the form open for another try.
                cKey.AesCrypt(txtPassword.Text)
                MsgBox("Das Programm wurde registriert!", MsgBoxStyle.Information, "Hinweis")
                frmMain.ToolStripStatusLabelRegistrierung.Image = My.Resources.yes_15x15
                frmMain.ToolStripStatusLabelRegistrierung.Text = "Programm ist registriert!"
                clsPrint.registriert = True
                Me.Close()
            Else
                MsgBox("Ungültiges Kennwort!", MsgBoxStyle.Critical, "Fehler")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub btnAbbrechen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAbbrechen.Click
        Me.Close()
    End Sub

    Private Sub btnSpeichern_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSpeichern.Click
        SaveKey2Registry()
    End Sub
End Class
