' Shows WinName, WinScore and WinImg in its labels and picture box, then closes itself when the
' timer started on load first ticks.
Imports System.Media

Public Class frmWin

    'Load frmWin
    Private Sub frmWin_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lblNameGWin.Text = WinName
        Me.lblWinScore.Text = WinScore
        Me.picAvatar.Image = WinImg
        Me.tmrWin.Start()
    End Sub

    'Timer frmWin
    Private Sub tmrWin_Tick(sender As Object, e As EventArgs) Handles tmrWin.Tick
        Me.Close()
    End Sub

End Class
