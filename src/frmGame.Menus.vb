' Handles the game form's menu, button and window events: starting a table, dealing a new hand,
' opening help and side forms, storing language and score settings, and returning to the main form
' on close. Starting a table, from the Go menu item or the Go button (both run the same steps),
' reads the name, stake and player count from the input controls. It then fills each seat's
' picture, pot and card controls and clears the per-seat FlagUG values that the new-hand handler
' later reads. Both the start and new-hand paths set Info, call Pulisci, and show the modal info
' form with a 3000 ms timer interval before handing control to PartitaGame. Language and score
' settings are written as values under HKEY_CURRENT_USER\SOFTWARE\CCG.
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Starts a table from the input panel. The same body is repeated in btnGo_Click_1, so a change
    ''' to one must also be made to the other.
    ''' </summary>
    Private Sub mnuItemGo_Click(sender As Object, e As EventArgs) Handles mnuItemGo.Click


        Me.Refresh()

        gboCommand.Visible = True
        gboGame.Visible = True
        ' An empty name becomes Anonymous before it is copied, so lblG1 never shows a blank name.
        If txtNome.Text = "" Then
            txtNome.Text = "Anonymous"
        End If
        lblG1.Text = txtNome.Text
        gboInput.Visible = False

        ' Only the first four characters of the stake text are converted; text starting with
        ' "1000" gives Posta = 1000. CInt throws InvalidCastException if those characters are not
        ' a number.
        Posta = CInt(Microsoft.VisualBasic.Left(cboPosta.Text, 4))
        SetImgBackground()

        ' Bank and loop flags are cleared so nothing from an earlier table carries into this one.
        Banco = 0
        FlagBanco = False
        FlagLoopSG = False

        ' NPlayer is the highest seat index, not a count: with 3, the loops below show seats 0 to
        ' 3 and hide seats 4 to 9.
        NPlayer = CInt(cboPlayer.Text)

        'disattivo i giocatori rimanenti
        For i = NPlayer + 1 To 9
            ' Only the label and picture of unused seats are hidden here. When NPlayer is 9, this
            ' loop runs zero times.
            lbl(i).Visible = False
            imgG(i).Visible = False
        Next

        'Setto i Player Visibili corrispondenti al NPlayer correct
        For i = 0 To NPlayer

            imgRett(i).Visible = True
            ' Text.Last() throws on an empty string, so every seat label up to NPlayer must have
            ' text. Its ending chooses the even picture set (G2 to G20) or the odd one (G1
            ' to G19).
            lbl(i).Visible = True

            'attivo i player corrispondenti alla qtà selezionata
            If lbl(i).Text.Last() = "a" Or lbl(i).Text.Last() = "e" Or lbl(i).Text.EndsWith("the") Or
                lbl(i).Text.EndsWith("ey") Or lbl(i).Text.EndsWith("ne") Or lbl(i).Text.EndsWith("es") Or
                lbl(i).Text.EndsWith("th") Or lbl(i).Text.EndsWith("te") Or lbl(i).Text.EndsWith("et") Or lbl(i).Text.EndsWith("ly") Then
                ' For seat i from 1 to 9, this branch picks picture G(2i+2), so seat 3 gets G8. If
                ' Avatar equals that number, the seat takes G2 in its place.
                Select Case i
                    ' Seat 0 keeps whatever image it already has; no branch sets it here.
                    Case 0
                    Case 1
                        If Avatar = 4 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G4
                        End If
                    Case 2
                        If Avatar = 6 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G6
                        End If
                    Case 3
                        If Avatar = 8 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G8
                        End If
                    Case 4
                        If Avatar = 10 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G10
                        End If
                    Case 5
                        If Avatar = 12 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G12
                        End If
                    Case 6
                        If Avatar = 14 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G14
                        End If
                    Case 7
                        If Avatar = 16 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G16
                        End If
                    Case 8
                        If Avatar = 18 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G18
                        End If
                    Case 9
                        If Avatar = 20 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G20
                        End If
                End Select
            Else
                ' Odd set: seat i gets G(2i+1), so seat 4 gets G9, or G1 when Avatar equals that
                ' number.
                Select Case i
                    Case 0
                    Case 1
                        If Avatar = 3 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G3
                        End If
                    Case 2
                        If Avatar = 5 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G5
                        End If
                    Case 3
                        If Avatar = 7 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G7
                        End If
                    Case 4
                        If Avatar = 9 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G9
                        End If
                    Case 5
                        If Avatar = 11 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G11
                        End If
                    Case 6
                        If Avatar = 13 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G13
                        End If
                    Case 7
                        If Avatar = 15 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G15
                        End If
                    Case 8
                        If Avatar = 17 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G17
                        End If
                    Case 9
                        If Avatar = 19 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G19
                        End If
                End Select
            End If
            imgG(i).Visible = True

            ' Every active seat starts with its Pot equal to the stake and no bet, so a stake of
            ' 1000 makes lblPot show lblPot1 followed by 1000.
            Pot(i) = Posta
            Bet(i) = 0
            lblPot(i).Text = lblPot1 & Pot(i)
            lblPot(i).Visible = True

            imgCard(i).Visible = True

            ' FlagUG is cleared for every seat up to NPlayer. mnuItemNew_Click later reads it to
            ' decide which seats to show.
            FlagUG(i) = False

            CambiaCover(i)

        Next

        'avvia puntate
        Info = InfoPuntata2
        ' The interval is set before ShowDialog. ShowDialog is modal, so the sound and shuffle
        ' steps below wait until frmInfo closes.
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()

        If chkSound.Checked Then
            ' Background mode returns at once, so the shuffle sound plays while the next dialog is
            ' open.
            My.Computer.Audio.Play(My.Resources.Mischia, AudioPlayMode.Background)
        End If

        ' Info is replaced before the second dialog. Pulisci runs before the dialog is shown, and
        ' PartitaGame runs only after it closes.
        Info = infomischio & vbCrLf & InfoAttendi
        Pulisci()
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        PartitaGame()


    End Sub

    Private Sub mnuItemEsci_Click(sender As Object, e As EventArgs) Handles mnuItemEsci.Click
        Dim Risposta As Integer

        ' MessageBox.Show returns a DialogResult, stored here as its Integer value and compared
        ' with DialogResult.Yes. On No, nothing changes.
        Risposta = MessageBox.Show(MsgTermina, MsgTitle, MessageBoxButtons.YesNo)

        If Risposta = DialogResult.Yes Then
            gboScore.Visible = False
            ' frmMain is shown before Close, and FormClosing also shows and refreshes it.
            frmMain.Show()
            Me.Close()
            Exit Sub
        End If

    End Sub

    Private Sub mnuItemNew_Click(sender As Object, e As EventArgs) Handles mnuItemNew.Click

        ' Starts another hand at the current table: NLoop goes back to 0, and ResetGame gets LP1,
        ' LP2 and LP3 before the seats are laid out again.
        NLoop = 0
        ResetGame(LP1, LP2, LP3)

        Dim i As Integer

        ' The seat bound is read again from cboPlayer.Text and is inclusive, like NPlayer in the
        ' start handlers.
        For i = 0 To CInt(cboPlayer.Text)

            FlagSG(i) = False

            ' Seats with FlagUG False are shown with their bet label hidden and have FlagSG
            ' cleared. Seats with FlagUG True are hidden entirely and get FlagSG True.
            If FlagUG(i) = False Then
                imgRett(i).Visible = True
                lbl(i).Visible = True
                imgG(i).Visible = True
                lblPot(i).Visible = True
                lblBet(i).Visible = False
                imgCard(i).Visible = True
            Else
                FlagSG(i) = True
                imgRett(i).Visible = False
                lbl(i).Visible = False
                imgG(i).Visible = False
                lblPot(i).Visible = False
                lblBet(i).Visible = False
                imgCard(i).Visible = False
            End If
        Next
        ' The score box is hidden, then the same order as at start follows: shuffle sound,
        ' Pulisci, info dialog, PartitaGame. The stake dialog is not shown here.
        gboScore.Visible = False
        If chkSound.Checked Then
            My.Computer.Audio.Play(My.Resources.Mischia, AudioPlayMode.Background)
        End If
        Info = infomischio & vbCrLf & InfoAttendi
        Pulisci()
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        PartitaGame()
    End Sub

    Private Sub mnuItemHelp_Click(sender As Object, e As EventArgs) Handles mnuItemHelp.Click
        Dim Help1 As String
        ' Help.pdf must sit beside the executable. xdg-open opens it with the default PDF handler;
        ' Process.Start throws Win32Exception if xdg-open is missing.
        Help1 = System.IO.Path.Combine(Application.StartupPath, "Help.pdf")
        ' The path is wrapped in double quotes so that a startup folder containing spaces reaches
        ' xdg-open as one argument.
        System.Diagnostics.Process.Start("xdg-open", """" & Help1 & """")
    End Sub

    Private Sub mnuItemLicenza_Click(sender As Object, e As EventArgs) Handles mnuItemLicenza.Click
        ' Show opens the form modelessly, so this form stays usable while it is open.
        frmRegister.Show()
    End Sub

    Private Sub mnuItemAbout_Click(sender As Object, e As EventArgs) Handles mnuItemAbout.Click
        frmAbout.Show()
    End Sub

    Private Sub mnuItemPdf_Click(sender As Object, e As EventArgs)
        Dim Help1 As String
        ' Builds the path with a backslash separator and passes the PDF itself to Process.Start,
        ' unlike mnuItemHelp_Click, which goes through xdg-open and Path.Combine.
        Help1 = Application.StartupPath & "\Help.pdf"
        System.Diagnostics.Process.Start(Help1)
    End Sub

    Private Sub mnuItemCover_Click(sender As Object, e As EventArgs) Handles mnuItemCover.Click
        frmCover.Show()
    End Sub

    Private Sub mnuItemIta_Click(sender As Object, e As EventArgs) Handles mnuItemIta.Click
        ' Registry.SetValue creates the Settings key if it is missing. Only the stored LANG value
        ' changes; nothing on the open forms is relabelled here.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Settings", "LANG", "italiano")
        MessageBox.Show(msgRiavvio, MsgTitle, MessageBoxButtons.OK)
    End Sub

    Private Sub mnuItemEng_Click(sender As Object, e As EventArgs) Handles mnuItemEng.Click

        ' Same as mnuItemIta_Click, but stores "english".
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Settings", "LANG", "english")
        MessageBox.Show(msgRiavvio, MsgTitle, MessageBoxButtons.OK)
    End Sub

    Private Sub txtNome_TextChanged(sender As Object, e As EventArgs) Handles txtNome.TextChanged
        ' Pasting 15 characters leaves the first 12. Setting Text raises TextChanged again, but
        ' the second pass sees a length of 12 and stops.
        If Len(txtNome.Text) > 12 Then
            txtNome.Text = Microsoft.VisualBasic.Left(txtNome.Text, 12)
        End If
    End Sub


    Private Sub frmGame_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Close()
    End Sub

    Private Sub frmGame_Closed(sender As Object, e As FormClosedEventArgs) Handles Me.Closed
        Me.Close()
    End Sub

    Private Sub frmGame_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs whenever this form is closing, including through mnuItemEsci_Click, so frmMain is
        ' shown again each time.
        frmMain.Show()
        frmMain.Refresh()
    End Sub

    Private Sub mnuItemAvatar_Click(sender As Object, e As EventArgs) Handles mnuItemAvatar.Click
        frmAvatar.Show()
    End Sub

    ''' <summary>
    ''' This method has no Handles clause; imgAvatar_Click_1 below is the one bound to imgAvatar.
    ''' </summary>
    Private Sub imgAvatar_Click(sender As Object, e As EventArgs)
        frmAvatar.Show()
    End Sub

    ''' <summary>
    ''' This method has no Handles clause; imgCover_Click_1 below is the one bound to imgCover.
    ''' </summary>
    Private Sub imgCover_Click(sender As Object, e As EventArgs)
        frmCover.Show()
    End Sub

    Private Sub mnuItemScore_Click(sender As Object, e As EventArgs) Handles mnuItemScore.Click

        ' Resets the top three names to G1, G2 and G3 and the three scores to the string "0".
        ' CreateSubKey makes sure each key exists, and because the scores are stored as strings,
        ' code that reads them must convert them.
        My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\CCG\Nome")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Primo", "G1")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Secondo", "G2")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Terzo", "G3")


        My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\CCG\Score")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScorePrimo", "0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScoreSecondo", "0")
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScoreTerzo", "0")

    End Sub

    ''' <summary>
    ''' Same steps as mnuItemGo_Click for the Go button, including the need for non-empty seat
    ''' labels before Text.Last() is called.
    ''' </summary>
    Private Sub btnGo_Click_1(sender As Object, e As EventArgs) Handles btnGo.Click

        Me.Refresh()

        gboCommand.Visible = True
        gboGame.Visible = True
        If txtNome.Text = "" Then
            txtNome.Text = "Anonymous"
        End If
        lblG1.Text = txtNome.Text
        gboInput.Visible = False

        Posta = CInt(Microsoft.VisualBasic.Left(cboPosta.Text, 4))
        SetImgBackground()

        Banco = 0
        FlagBanco = False
        FlagLoopSG = False

        NPlayer = CInt(cboPlayer.Text)

        'disattivo i giocatori rimanenti
        For i = NPlayer + 1 To 9
            lbl(i).Visible = False
            imgG(i).Visible = False
        Next

        'Setto i Player Visibili corrispondenti al NPlayer correct
        For i = 0 To NPlayer

            imgRett(i).Visible = True
            lbl(i).Visible = True

            'attivo i player corrispondenti alla qtà selezionata
            If lbl(i).Text.Last() = "a" Or lbl(i).Text.Last() = "e" Or lbl(i).Text.EndsWith("the") Or
                lbl(i).Text.EndsWith("ey") Or lbl(i).Text.EndsWith("ne") Or lbl(i).Text.EndsWith("es") Or
                lbl(i).Text.EndsWith("th") Or lbl(i).Text.EndsWith("te") Or lbl(i).Text.EndsWith("et") Or lbl(i).Text.EndsWith("ly") Then
                Select Case i
                    Case 0
                    Case 1
                        If Avatar = 4 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G4
                        End If
                    Case 2
                        If Avatar = 6 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G6
                        End If
                    Case 3
                        If Avatar = 8 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G8
                        End If
                    Case 4
                        If Avatar = 10 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G10
                        End If
                    Case 5
                        If Avatar = 12 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G12
                        End If
                    Case 6
                        If Avatar = 14 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G14
                        End If
                    Case 7
                        If Avatar = 16 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G16
                        End If
                    Case 8
                        If Avatar = 18 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G18
                        End If
                    Case 9
                        If Avatar = 20 Then
                            imgG(i).Image = My.Resources.G2
                        Else
                            imgG(i).Image = My.Resources.G20
                        End If
                End Select
            Else
                Select Case i
                    Case 0
                    Case 1
                        If Avatar = 3 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G3
                        End If
                    Case 2
                        If Avatar = 5 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G5
                        End If
                    Case 3
                        If Avatar = 7 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G7
                        End If
                    Case 4
                        If Avatar = 9 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G9
                        End If
                    Case 5
                        If Avatar = 11 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G11
                        End If
                    Case 6
                        If Avatar = 13 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G13
                        End If
                    Case 7
                        If Avatar = 15 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G15
                        End If
                    Case 8
                        If Avatar = 17 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G17
                        End If
                    Case 9
                        If Avatar = 19 Then
                            imgG(i).Image = My.Resources.G1
                        Else
                            imgG(i).Image = My.Resources.G19
                        End If
                End Select
            End If
            imgG(i).Visible = True

            Pot(i) = Posta
            Bet(i) = 0
            lblPot(i).Text = lblPot1 & Pot(i)
            lblPot(i).Visible = True

            imgCard(i).Visible = True

            FlagUG(i) = False

            CambiaCover(i)

        Next

        'avvia puntate
        Info = InfoPuntata2
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()

        If chkSound.Checked Then
            My.Computer.Audio.Play(My.Resources.Mischia, AudioPlayMode.Background)
        End If

        Info = infomischio & vbCrLf & InfoAttendi
        Pulisci()
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        PartitaGame()
    End Sub

    ''' <summary>
    ''' Bound to imgCover.Click and only opens frmCover without blocking.
    ''' </summary>
    Private Sub imgCover_Click_1(sender As Object, e As EventArgs) Handles imgCover.Click
        frmCover.Show()
    End Sub

    ''' <summary>
    ''' Bound to imgAvatar.Click and only opens frmAvatar without blocking.
    ''' </summary>
    Private Sub imgAvatar_Click_1(sender As Object, e As EventArgs) Handles imgAvatar.Click
        frmAvatar.Show()
    End Sub

    ''' <summary>
    ''' Empty; the sound setting is read from chkSound.Checked at the moment a sound would play.
    ''' </summary>
    Private Sub chkSound_CheckedChanged_1(sender As Object, e As EventArgs)

    End Sub

End Class
