''' <summary>
''' A timed prompt for picking a value: loading the form selects "10", builds the message from
''' frmGame's label and three shared strings, and starts a one-second countdown. Go stores the
''' chosen item in PotString and closes the form, while the timer closes it at zero without
''' assigning PotString.
''' </summary>
Public Class frmInput

    Private Sub frmInput_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        cboPosta.SelectedItem = "10"
        lblPosta.Text = frmGame.lblG1.Text & ", " & InputBox1 & vbNewLine & vbNewLine & InputBox2 & vbNewLine & InputBox3

        ' If the timer is already enabled, the countdown resumes from the label's current value
        ' instead of being reset to 10.
        If TimerInput.Enabled = True Then
            TimerInput.Start()
        Else
            lblTime.Text = "10"
            TimerInput.Start()
        End If

    End Sub

    Private Sub btnGo_Click(sender As Object, e As EventArgs) Handles btnGo.Click
        PotString = cboPosta.SelectedItem.ToString
        Me.Close()
    End Sub


    Private Sub TimerInput_Tick(sender As Object, e As EventArgs) Handles TimerInput.Tick

        TimerInput.Enabled = True
        TimerInput.Start()
        TimerInput.Interval = 1000
        lblTime.ForeColor = Color.Green

        If lblTime.Text = 0 Then
            TimerInput.Stop()
            TimerInput.Enabled = False
            Me.Close()
        Else
            ' Val of the label minus one; for example "6" becomes 5, which also turns the text
            ' red.
            lblTime.Text = Val(lblTime.Text - 1)
            If lblTime.Text <= 5 Then lblTime.ForeColor = Color.Red
            Exit Sub
        End If

    End Sub

End Class
