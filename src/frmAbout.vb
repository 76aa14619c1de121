''' <summary>
''' Info über ...: title, version and copyright from the assembly's properties beside the logo.
''' </summary>
Public Class frmAbout
    Private Sub frmAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With clsInitStart.fAbout
            .MdiParent = frmMain
            .Left = 20
            .Top = 10
        End With
        Me.Text = "Info über " & My.Application.Info.Title
        lblTitel.Text = My.Application.Info.Title
        lblVersion.Text = "Version " & My.Application.Info.Version.ToString
        lblCopyright.Text = My.Application.Info.Copyright
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub
End Class
