Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Title, version and description come from the assembly's information.
        lblTitle.Text = My.Application.Info.Title
        lblVersion.Text = My.Application.Info.Version.ToString()
        lblDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
