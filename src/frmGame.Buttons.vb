' Handles the game form's new-game and exit buttons and disposes its components. A new game resets
' the round state and shows or hides each seat's controls according to FlagUG. It then shows two
' info dialogs, the bet notice and then the shuffle notice, before PartitaGame starts play.
Imports System.Media
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    'Richiesto da Progettazione Windows Form

    Private Sub btnGame_Click_1(sender As Object, e As EventArgs)

        ' nuova partita
        NLoop = 0
        ResetGame(LP1, LP2, LP3)



        ' The bound is inclusive, so a cboPlayer value of 3 visits seats 0 through 3, which is
        ' four seats.
        For I = 0 To CInt(cboPlayer.Text)
            FlagSG(I) = False

            'giocatori uguali FlagUG = True
            If Not FlagUG(I) Then
                lbl(I).Visible = True
                imgG(I).Visible = True
                lblPot(I).Visible = True
                lblBet(I).Visible = False
                imgCard(I).Visible = True
                imgRett(I).Visible = True
                CambiaCover(I)
            Else
                ' Seats flagged in FlagUG are marked in FlagSG and have all their controls hidden.
                FlagSG(I) = True
                imgRett(I).Visible = False
                lbl(I).Visible = False
                imgG(I).Visible = False
                lblPot(I).Visible = False
                lblBet(I).Visible = False
                imgCard(I).Visible = False
            End If
            lblChip(I).Visible = False
            imgChip(I).Visible = False
        Next

        gboScore.Visible = False

        ' Info puntata
        Info = InfoPuntata2
        ' tempo messaggio
        frmInfo.Timer1.Interval = 3000

        ' ShowDialog blocks, so the shuffle notice and PartitaGame run only after this dialog
        ' closes.
        frmInfo.ShowDialog()

        'suono mischio
        If chkSound.Checked Then My.Computer.Audio.Play(My.Resources.Mischia, AudioPlayMode.Background)
        Info = infomischio + vbNewLine + InfoAttendi

        Pulisci()
        ' tempo messaggio
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        PartitaGame()

    End Sub

    Private Sub btnEsci_Click_1(sender As Object, e As EventArgs)

        Dim Esci As Integer

        Esci = MessageBox.Show(MsgTermina, MsgTitle, MessageBoxButtons.YesNo)

        ' vbYes has the same value as DialogResult.Yes, which is 6, so the integer comparison
        ' matches a Yes click.
        If Esci = vbYes Then
            gboScore.Visible = False
            frmMain.Show()
            Me.Close()
        End If

    End Sub
    Private Sub gboGame_Enter(sender As Object, e As EventArgs) Handles gboGame.Enter

    End Sub

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block means the base Dispose runs even if disposing the components throws.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
