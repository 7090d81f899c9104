Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Title, version and description come from the program's assembly information.
        Dim info As New ApplicationServices.AssemblyInfo(GetType(frmAbout).Assembly)
        lblTitle.Text = info.Title
        lblVersion.Text = info.Version.ToString()
        lblDescription.Text = info.Description
    End Sub

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        Me.Close()
    End Sub

End Class
