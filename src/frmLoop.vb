' Shows the text in Info on a label, then closes itself when the timer started on load first
' ticks.
Imports System.Media

Public Class frmLoop

    'Load frmLoop
    Private Sub frmLoop_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.lblLoop.Text = Info
        Me.tmrLoop.Start()
    End Sub

    'Tempo frmLoop
    Private Sub tmrLoop_Tick(sender As Object, e As EventArgs) Handles tmrLoop.Tick
        Me.Close()
    End Sub

End Class
