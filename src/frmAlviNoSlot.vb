''' <summary>
''' Runs a three-reel slot machine built on rock-paper-scissors signs: the player picks a sign with
''' btnChoice, bets one to three credits with btnBetOne or btnBetMax, then spins. btnSpin starts
''' tmrSlots, which redraws one reel per phase; tmrPause moves Col to the next reel between phases,
''' and after the last phase calls Winner, which scores the three stopped reels against Choice and
''' Bet. The handlers share form-level state (Credits, Bet, Choice, the SeedCol letters, Col,
''' TimeCounter and fgLoop) and enable or disable buttons to force that order of steps. When credits
''' run out, btnCoin refills them, and btnReset empties them to end the session.
''' </summary>
Public Class frmAlviNoSlot

    ''' <summary>
    ''' Indexes 0 to 2 hold the three scoring signs, which the tick handler maps to "P", "C" and
    ''' "F"; indexes 3 to 9 are fillers that score as "N". btnChoice_Click reassigns 0 to 2 from the
    ''' same resources.
    ''' </summary>
    Dim arrImages(9) As Image
    Dim RandGen As Random
    Dim RandIndex As Integer
    ''' <summary>
    ''' Each column is a one-element array holding the single PictureBox created in Load; Spin and
    ''' the tick handler only ever use element 0.
    ''' </summary>
    Dim Column1(0) As PictureBox
    Dim Column2(0) As PictureBox
    Dim Column3(0) As PictureBox
    ''' <summary>
    ''' Reel now spinning, from 1 to 3; tmrPause_Tick raises it to 4 before wrapping it back to 1
    ''' and scoring.
    ''' </summary>
    Dim Col As Integer = 1
    ''' <summary>
    ''' Counts tmrSlots ticks for the current reel phase; tmrPause_Tick resets it to 0 before each
    ''' new phase.
    ''' </summary>
    Dim TimeCounter As Integer
    ''' <summary>
    ''' Cycles 1, 2, 3 over btnChoice clicks to select P, C, F; Winner sets it back to 0 after a
    ''' scored round.
    ''' </summary>
    Dim Counter As Integer
    ''' <summary>
    ''' Running count of btnBetOne clicks, copied into Bet; it wraps to 0 at 3, and Winner also
    ''' resets it.
    ''' </summary>
    Dim CounterBet As Integer
    Dim Choice As String
    ''' <summary>
    ''' Sets both the starting and refill credits and the odds in Spin, so changing it changes both.
    ''' </summary>
    Dim CreditoMax As Integer = 10
    Dim RandNum As Double
    Dim Credits As Integer
    Dim Win As Integer = 0
    Dim Bet As Integer = 0
    ''' <summary>
    ''' Letter of the last image shown on each reel; Winner reads only these, not the images.
    ''' </summary>
    Dim SeedCol1 As String
    Dim SeedCol2 As String
    Dim SeedCol3 As String
    ''' <summary>
    ''' Set by Winner when the reels show one of each sign; the next choice then enables Spin
    ''' directly and the placed bet carries over.
    ''' </summary>
    Dim fgLoop As Boolean


    ''' <summary>
    ''' Draws a double in [0, 1): above 7 / CreditoMax it picks a filler index 3 to 9, otherwise 0
    ''' to 2. With CreditoMax at 10 the threshold is 0.7, so about 70% of draws land on a scoring
    ''' sign, split evenly among the three. At 7 or less the threshold reaches 1, and fillers never
    ''' appear. The result is left in RandIndex, which the caller reads right after this call.
    ''' </summary>
    Private Sub Spin(ByVal Col() As PictureBox)

        RandNum = RandGen.NextDouble() 'Valore Random 0.0 - 1.0
        If (RandNum > (7 / CreditoMax)) Then
            RandIndex = RandGen.Next(3, 10) ' Valori random 3 - 9
        Else
            RandIndex = RandGen.Next(0, 3)
        End If
        Col(0).Image = arrImages(RandIndex)
    End Sub

    Private Sub picSpin_Click(sender As Object, e As EventArgs)
        RandGen = New Random(CInt(DateTime.Now.Ticks))   'Variabile di Random in base all'ora corrente
        tmrSlots.Enabled = True

    End Sub

    ''' <summary>
    ''' For the first 200 ticks of a phase it redraws the reel in Col and lights its panel red. The
    ''' reel's letter is overwritten on every tick, so the stored letter is that of the last image
    ''' drawn. On tick 201 it hands control to tmrPause.
    ''' </summary>
    Private Sub tmrSlots_Tick(sender As Object, e As EventArgs) Handles tmrSlots.Tick
        TimeCounter += 1
        If (TimeCounter <= 200) Then
            ' Col 4 matches no case, so that phase runs its 200 ticks without changing any reel
            ' before tmrPause scores the round.
            Select Case Col
                Case 1
                    Spin(Column1)
                    Panel1.BackColor = Color.Red

                    Select Case RandIndex
                        Case 0
                            SeedCol1 = "P" ' pietra
                        Case 1
                            SeedCol1 = "C" ' carta
                        Case 2
                            SeedCol1 = "F" ' forbici
                        ' Filler indexes 3 to 9 record "N", which Winner counts toward no sign.
                        Case Else
                            SeedCol1 = "N"
                    End Select

                Case 2
                    Spin(Column2)
                    Panel1.BackColor = Color.Black
                    Panel2.BackColor = Color.Red

                    Select Case RandIndex
                        Case 0
                            SeedCol2 = "P" ' pietra
                        Case 1
                            SeedCol2 = "C" ' carta
                        Case 2
                            SeedCol2 = "F" ' forbici
                        Case Else
                            SeedCol2 = "N"
                    End Select

                Case 3
                    Spin(Column3)
                    Panel1.BackColor = Color.Black
                    Panel2.BackColor = Color.Black
                    Panel3.BackColor = Color.Red

                    Select Case RandIndex
                        Case 0
                            SeedCol3 = "P" ' pietra
                        Case 1
                            SeedCol3 = "C" ' carta
                        Case 2
                            SeedCol3 = "F" ' forbici
                        Case Else
                            SeedCol3 = "N"
                    End Select

            End Select
        Else
            tmrSlots.Enabled = False
            tmrPause.Enabled = True
        End If


    End Sub


    ''' <summary>
    ''' The images must be loaded before the PictureBoxes below take arrImages(0) to arrImages(2) as
    ''' their starting pictures.
    ''' </summary>
    Private Sub frmAlviNoSlot_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.WindowState = FormWindowState.Normal
        Refresh()
        ' Image
        DefaultLang = LangVerify(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Settings", "LANG", Nothing))
        LangStringSlot()
        arrImages(0) = My.Resources.Pietra
        arrImages(1) = My.Resources.Carta
        arrImages(2) = My.Resources.forbici
        arrImages(3) = My.Resources.Corna
        arrImages(4) = My.Resources.dito_medio
        arrImages(5) = My.Resources.rock
        arrImages(6) = My.Resources.pollice_down
        arrImages(7) = My.Resources.pistola
        arrImages(8) = My.Resources.spock
        arrImages(9) = My.Resources.lucertola

        ' Random
        Credits = CreditoMax
        lblCredits.Text = CStr(CreditoMax) & " €"
        ' Seeding from the millisecond gives only 1000 possible seeds; btnSpin reseeds the same
        ' way before every spin.
        RandGen = New Random(Now.Millisecond)

        ' The three reels are created once here and reused for every spin; later code only changes
        ' their Image.
        Column1(0) = New PictureBox
        Column2(0) = New PictureBox
        Column3(0) = New PictureBox

        lblInfo.Text = lblInfo12

        With Column1(0)
            .Width = 63
            .Height = 88
            .SizeMode = PictureBoxSizeMode.StretchImage
            .Image = arrImages(0)
            .BackColor = Color.White
            .BorderStyle = BorderStyle.Fixed3D
            .Top = 3
            .Visible = True
        End With
        With Column2(0)
            .Width = 63
            .Height = 88
            .SizeMode = PictureBoxSizeMode.StretchImage
            .Image = arrImages(1)
            .BackColor = Color.White
            .BorderStyle = BorderStyle.Fixed3D
            .Top = 3
            .Visible = True
        End With
        With Column3(0)
            .Width = 63
            .Height = 88
            .SizeMode = PictureBoxSizeMode.StretchImage
            .Image = arrImages(2)
            .BackColor = Color.White
            .BorderStyle = BorderStyle.Fixed3D
            .Top = 3
            .Visible = True
        End With


        ' Each reel sits inside its own panel, so the panel's BackColor around it serves as the
        ' red highlight.
        Panel1.Controls.Add(Column1(0))
        Panel2.Controls.Add(Column2(0))
        Panel3.Controls.Add(Column3(0))

        My.Computer.Audio.Play(My.Resources.Playnow, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Runs between reel phases. While Col is 3 or less it moves to the next column and restarts
    ''' tmrSlots, so Col steps 1, 2, 3, 4. The call after the idle Col 4 phase wraps Col to 1,
    ''' clears both timers and scores the round, so Winner runs only after four slot phases.
    ''' </summary>
    Private Sub tmrPause_Tick(sender As Object, e As EventArgs) Handles tmrPause.Tick
        If (Col <= 3) Then
            Col += 1
            TimeCounter = 0
            tmrPause.Enabled = False
            tmrSlots.Enabled = True
        Else
            Col = 1
            TimeCounter = 0
            tmrPause.Enabled = False
            tmrSlots.Enabled = False
            ' Choice is re-enabled before Winner runs, because Winner may disable it again when
            ' credits reach 0.
            btnChoice.Enabled = True
            Panel3.BackColor = Color.Black

            Winner()
        End If
    End Sub

    ''' <summary>
    ''' Locks betting and choice for the whole spin; tmrPause_Tick brings back Choice, and
    ''' btnChoice_Click brings back the bet buttons. It relies on Col = 1 and TimeCounter = 0 being
    ''' left by the last wrap in tmrPause_Tick.
    ''' </summary>
    Private Sub btnSpin_Click(sender As Object, e As EventArgs) Handles btnSpin.Click
        Panel1.BackColor = Color.Black
        Panel2.BackColor = Color.Black
        Panel3.BackColor = Color.Black
        btnBetOne.Enabled = False
        btnBetMax.Enabled = False
        btnChoice.Enabled = False
        RandGen = New Random(Now.Millisecond)

        My.Computer.Audio.Play(My.Resources.Spin2, AudioPlayMode.Background)

        tmrSlots.Enabled = True
        btnSpin.Enabled = False
    End Sub

    ''' <summary>
    ''' Each click cycles the chosen sign P, C, F, P, highlights the matching panel and sets the
    ''' reels back to the three signs. Example: Counter 2 becomes 3, which selects "F"; Counter is
    ''' then set to 0, so the next click selects "P".
    ''' </summary>
    Private Sub btnChoice_Click(sender As Object, e As EventArgs) Handles btnChoice.Click
        arrImages(0) = My.Resources.Pietra
        arrImages(1) = My.Resources.Carta
        arrImages(2) = My.Resources.forbici
        Column1(0).Image = arrImages(0)
        Column2(0).Image = arrImages(1)
        Column3(0).Image = arrImages(2)
        Win = 0
        lblWin.Text = "0 €"
        lblWin.ForeColor = Color.White
        btnCoin.Visible = False
        btnReset.Visible = False

        Counter += 1


        Select Case Counter
            Case 1
                Panel1.BackColor = Color.Red
                Panel2.BackColor = Color.Black
                Panel3.BackColor = Color.Black
                Choice = "P" ' pietra
                lblInfo.Text = lblInfo1 'Vuole giocare su Pietra
                imgSelect.Image = arrImages(0)
            Case 2
                Panel1.BackColor = Color.Black
                Panel2.BackColor = Color.Red
                Panel3.BackColor = Color.Black
                Choice = "C" '  carta
                lblInfo.Text = lblInfo2 'Vuole giocare su Carta
                imgSelect.Image = arrImages(1)
            Case 3
                Panel1.BackColor = Color.Black
                Panel2.BackColor = Color.Black
                Panel3.BackColor = Color.Red
                Choice = "F" ' forbici
                lblInfo.Text = lblInfo3 'Vuole giocare su Forbici
                imgSelect.Image = arrImages(2)
        End Select

        If (Counter = 3) Then Counter = 0

        ' After a loop round the bet is still placed, so this click enables Spin and clears the
        ' flag. Otherwise a bet must come first, and btnBetOne or btnBetMax then enable Spin.
        If (fgLoop = False) Then
            btnBetOne.Enabled = True
            btnBetMax.Enabled = True
        Else
            btnSpin.Enabled = True
            fgLoop = False
        End If

        My.Computer.Audio.Play(My.Resources.Choice, AudioPlayMode.Background)

    End Sub

    ''' <summary>
    ''' Adds one credit to the bet, up to 3, and only while credits remain. Example: with Credits
    ''' 10, three clicks give Bet 1, 2, 3 and Credits 7; a fourth click exits because Bet is 3. When
    ''' CounterBet wraps to 0 Bet does not drop, since the guard blocks clicks until Winner clears
    ''' Bet.
    ''' </summary>
    Private Sub btnBetOne_Click(sender As Object, e As EventArgs) Handles btnBetOne.Click
        If (Bet = 3 Or Credits = 0) Then Exit Sub

        CounterBet += 1
        lblBet.Text = CStr(CounterBet)
        Bet = CounterBet
        Credits -= 1
        lblCredits.Text = CStr(Credits) & " €"
        If (CounterBet = 3) Then
            CounterBet = 0
        End If

        btnSpin.Enabled = True
        My.Computer.Audio.Play(My.Resources.Bet_One, AudioPlayMode.Background)
    End Sub

    ''' <summary>
    ''' Tops the bet up to 3 and charges only the difference, computed as Credits - 3 + previous
    ''' bet. Example: Bet 1 and Credits 9 give 9 - 3 + 1 = 7. It refuses whenever fewer than 3
    ''' credits remain, even if part of the bet is already placed. When Bet is already 3 it only
    ''' re-enables Spin; CounterBet is never changed here.
    ''' </summary>
    Private Sub btnBetMax_Click(sender As Object, e As EventArgs) Handles btnBetMax.Click
        If (Credits < 3) Then
            lblInfo.Text = lblInfo4 '"IL GIOCO  NECESSITA DI MINIMO 3 €"
            Exit Sub
        End If

        Dim BetPrev As Integer
        If (Bet < 3) Then
            lblBet.Text = CStr(3)
            BetPrev = Bet
            Credits = (Credits - 3) + (BetPrev)
            lblCredits.Text = CStr(Credits) & " €"
            ' The sound depends on how many credits this click added: 3, 2 or 1.
            Select Case BetPrev
                Case 0
                    My.Computer.Audio.Play(My.Resources.Bet_Max, AudioPlayMode.Background)
                Case 1
                    My.Computer.Audio.Play(My.Resources.Bet_Two, AudioPlayMode.Background)
                Case 2
                    My.Computer.Audio.Play(My.Resources.Bet_One, AudioPlayMode.Background)
            End Select
            Bet = 3
        End If
        btnSpin.Enabled = True


    End Sub

    ''' <summary>
    ''' Counts how many reels show each sign, then either declares a loop or pays for the chosen
    ''' sign. Fillers add to no count, so the three counts can total less than 3.
    ''' </summary>
    Private Sub Winner()
        Dim NumPietra As Integer = 0
        Dim NumCarta As Integer = 0
        Dim NumForbici As Integer = 0
        Win = 0
        Dim P_Simbol = False

        ' Each count is of the reels showing its own sign, and each choice below is scored against
        ' the reels of its own letter.
        Select Case SeedCol1
            Case "C"
                NumCarta += 1
            Case "F"
                NumForbici += 1
            Case "P"
                NumPietra += 1
        End Select
        Select Case SeedCol2
            Case "C"
                NumCarta += 1
            Case "F"
                NumForbici += 1
            Case "P"
                NumPietra += 1
        End Select
        Select Case SeedCol3
            Case "C"
                NumCarta += 1
            Case "F"
                NumForbici += 1
            Case "P"
                NumPietra += 1
        End Select

        ' One of each sign is a loop: nothing is paid, Bet is kept, and Counter and CounterBet
        ' stay as they are, because their resets are in the Else branch.
        If ((NumPietra = 1) And (NumForbici = 1) And (NumCarta = 1)) Then
            lblInfo.Text = lblInfo5 ' LOOP
            fgLoop = True
            My.Computer.Audio.Play(My.Resources.LoopGame, AudioPlayMode.Background)
        Else

            ' Choice selects which count is scored and which sign beats it: "C" is beaten by "F",
            ' "P" by "C" and "F" by "P". Three matches pay 18/45/72 for Bet 1/2/3, two pay 3/6/9
            ' and one pays 1/2/3. A count of 0, or a Bet outside 1 to 3, matches no case, and Win
            ' stays 0.
            Select Case Choice
                Case "C"
                    Select Case NumCarta
                        Case 3
                            Select Case Bet
                                Case 1
                                    Win = 18
                                    ' Credits gains Win plus the stake returned, because the stake
                                    ' was deducted when the bet was placed. Example: Bet 3 with
                                    ' three "C" reels adds 72 + 3 = 75.
                                    Credits = Credits + Win + Bet
                                Case 2
                                    Win = 45
                                    Credits = Credits + Win + Bet
                                Case 3
                                    Win = 72
                                    Credits = Credits + Win + Bet
                            End Select
                        ' For two or one matches, any reel showing the beating sign turns the hit
                        ' into a RISCHIO with no pay. P_Simbol stops that message from being
                        ' overwritten by the plain loss message below.
                        Case 2
                            If (NumForbici = 0) Then
                                Select Case Bet
                                    Case 1
                                        Win = 3
                                        Credits = Credits + Win + Bet
                                    Case 2
                                        Win = 6
                                        Credits = Credits + Win + Bet
                                    Case 3
                                        Win = 9
                                        Credits = Credits + Win + Bet
                                End Select
                            Else
                                lblInfo.Text = lblInfo6 ' RISCHIO
                                P_Simbol = True
                            End If
                        Case 1
                            If (NumForbici = 0) Then
                                Select Case Bet
                                    Case 1
                                        Win = 1
                                        Credits = Credits + Win + Bet
                                    Case 2
                                        Win = 2
                                        Credits = Credits + Win + Bet
                                    Case 3
                                        Win = 3
                                        Credits = Credits + Win + Bet
                                End Select
                            Else
                                lblInfo.Text = lblInfo6 ' RISCHIO
                                P_Simbol = True
                            End If
                    End Select

                Case "P"
                    Select Case NumPietra
                        Case 3
                            Select Case Bet
                                Case 1
                                    Win = 18
                                    Credits = Credits + Win + Bet
                                Case 2
                                    Win = 45
                                    Credits = Credits + Win + Bet
                                Case 3
                                    Win = 72
                                    Credits = Credits + Win + Bet
                            End Select
                        ' Example: Choice "P", reels P, P, N and Bet 2 give NumPietra 2 and
                        ' NumCarta 0, so Win is 6 and Credits rises by 8.
                        Case 2
                            ' Here the beating sign is "C", which NumCarta counts.
                            If (NumCarta = 0) Then
                                Select Case Bet
                                    Case 1
                                        Win = 3
                                        Credits = Credits + Win + Bet
                                    Case 2
                                        Win = 6
                                        Credits = Credits + Win + Bet
                                    Case 3
                                        Win = 9
                                        Credits = Credits + Win + Bet
                                End Select
                            Else
                                lblInfo.Text = lblInfo7 ' RISCHIO
                                P_Simbol = True
                            End If
                        Case 1
                            If (NumCarta = 0) Then
                                Select Case Bet
                                    Case 1
                                        Win = 1
                                        Credits = Credits + Win + Bet
                                    Case 2
                                        Win = 2
                                        Credits = Credits + Win + Bet
                                    Case 3
                                        Win = 3
                                        Credits = Credits + Win + Bet
                                End Select
                            Else
                                lblInfo.Text = lblInfo7 'RISCHIO
                                P_Simbol = True
                            End If
                    End Select

                Case "F"
                    Select Case NumForbici
                        Case 3
                            Select Case Bet
                                Case 1
                                    Win = 18
                                    Credits = Credits + Win + Bet
                                Case 2
                                    Win = 45
                                    Credits = Credits + Win + Bet
                                Case 3
                                    Win = 72
                                    Credits = Credits + Win + Bet
                            End Select
                        Case 2
                            ' Here the beating sign is "P", which NumPietra counts.
                            If (NumPietra = 0) Then
                                Select Case Bet
                                    Case 1
                                        Win = 3
                                        Credits = Credits + Win + Bet
                                    Case 2
                                        Win = 6
                                        Credits = Credits + Win + Bet
                                    Case 3
                                        Win = 9
                                        Credits = Credits + Win + Bet
                                End Select
                            Else
                                lblInfo.Text = lblInfo8 'RISCHIO
                                P_Simbol = True
                            End If
                        Case 1
                            If (NumPietra = 0) Then
                                Select Case Bet
                                    Case 1
                                        Win = 1
                                        Credits = Credits + Win + Bet
                                    Case 2
                                        Win = 2
                                        Credits = Credits + Win + Bet
                                    Case 3
                                        Win = 3
                                        Credits = Credits + Win + Bet
                                End Select
                            Else
                                lblInfo.Text = lblInfo8 'RISCHIO
                                P_Simbol = True
                            End If
                    End Select
            End Select

            If (Win > 0) Then ' Win
                lblWin.Text = CStr(Win) & " €"
                lblWin.ForeColor = Color.Red
                lblCredits.Text = CStr(Credits) & " €"
                lblInfo.Text = lblInfo9 ' COMPLIMENTI OTTIMA MOSSA
                My.Computer.Audio.Play(My.Resources.win, AudioPlayMode.Background)
            Else ' Lose
                ' With credits left, the loss message appears unless a RISCHIO message already
                ' stands, and btnReset offers to cash out. With none left, every play button is
                ' disabled and only btnCoin can restart play.
                If (Credits > 0) Then
                    If (P_Simbol = False) Then lblInfo.Text = lblInfo10 ' PROVA ALTRA MOSSA
                    btnReset.Visible = True
                Else
                    lblInfo.Text = lblInfo11 ' INSERISCI UNA MONETA PER CONTINUARE A GIOCARE
                    btnBetMax.Enabled = False
                    btnBetOne.Enabled = False
                    btnChoice.Enabled = False
                    btnSpin.Enabled = False
                    btnCoin.Visible = True
                    btnReset.Visible = False
                    My.Computer.Audio.Play(My.Resources.Perso, AudioPlayMode.Background)
                End If
            End If

            ' Clearing Bet forces a new bet before the next spin; a loop round skips this branch
            ' and keeps its bet.
            If (fgLoop = False) Then
                Bet = 0
                lblBet.Text = CStr(Bet) & " €"
            End If


            ' Resetting Counter makes the next choice click start at "P", and resetting CounterBet
            ' makes btnBetOne count from 1 again.
            Counter = 0
            CounterBet = 0
        End If

    End Sub
    ''' <summary>
    ''' Refills credits to CreditoMax. WaitToComplete blocks this handler until the sound ends, so
    ''' the labels and buttons update only after it.
    ''' </summary>
    Private Sub btnCoin_Click(sender As Object, e As EventArgs) Handles btnCoin.Click
        Win = 0
        Credits = CreditoMax
        lblWin.Text = CStr(Win) & " €"


        My.Computer.Audio.Play(My.Resources.Bet_Max, AudioPlayMode.WaitToComplete)


        lblCredits.Text = CStr(Credits) & " €"
        btnChoice.Enabled = True
        btnCoin.Visible = False
        btnReset.Visible = False
    End Sub

    ''' <summary>
    ''' Cashes out: credits and win drop to zero, choice is disabled, and only btnCoin is left to
    ''' start again.
    ''' </summary>
    Private Sub btnReset_Click(sender As Object, e As EventArgs) Handles btnReset.Click
        My.Computer.Audio.Play(My.Resources.Payout, AudioPlayMode.Background)
        Credits = 0
        Win = 0
        lblCredits.Text = CStr(Credits) & " €"
        lblWin.Text = CStr(Win) & " €"
        btnCoin.Visible = True
        btnChoice.Enabled = False
        btnReset.Visible = False
        lblInfo.Text = ""

    End Sub

    Private Sub frmAlviNoSlot_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Close()
    End Sub

    Private Sub frmAlviNoSlot_ClientSizeChanged(sender As Object, e As EventArgs) Handles Me.ClientSizeChanged
    End Sub

    ''' <summary>
    ''' Shows and repaints the default frmMain instance, so closing the game returns to that form.
    ''' </summary>
    Private Sub frmAlviNoSlot_Closing(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.Closing
        frmMain.Show()
        frmMain.Refresh()

    End Sub
End Class
