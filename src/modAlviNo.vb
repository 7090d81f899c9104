' Runs a card betting game between a human at seat 0 and computer seats, and keeps all game state
' in module-level fields shared with the forms. PartitaGame drives one hand: an ante through
' PuntataIniziale, a 39-card shuffle from GeneraCard and MescolaCard, one stake per seat through
' Turno, and matching of raises in AllineaRilanci. At the reveal, suits decide the hand in a
' cycle: P beats F, F beats C and C beats P. When all three suits tie, LoopGame runs a play-off,
' and an ace-and-king case restarts the round limited to one suit. VerificaScartati must run after
' the fold flags change, because the end-of-hand checks read the counts it leaves. Each hand ends
' by merging the best pots with a top-three leaderboard stored in the registry.
Imports System.Math
Imports System.Threading
Imports System.Globalization
Imports System.Security.Permissions
Module modAlviNo
    Public Const AcronymGame As String = "CCG-"
    ''' <summary>
    ''' Deck size, made of three suits of thirteen ranks. The Case ranges in GeneraCard (0 To 12, 13
    ''' To 25, 26 To 38) and the 1–39 draw in MescolaCard both depend on it being 39.
    ''' </summary>
    Public Const NCard As Integer = 39
    ''' <summary>
    ''' Suit letter of an ace-and-king round, set at the reveal in PartitaGame. While FlagLoopNumber
    ''' is set, only seats whose previous card starts with this letter are dealt again.
    ''' </summary>
    Public Simbolo As String
    Public DefaultLang As String
    ''' <summary>
    ''' OrdCard holds the deck in suit order and ShuffleCard holds the same 39 codes in random
    ''' order. Cards are dealt by index from ShuffleCard: seat K gets ShuffleCard(K) in a normal
    ''' hand, and the play-off uses slots 0 to 2.
    ''' </summary>
    Public OrdCard(NCard - 1) As String
    Public ShuffleCard(NCard - 1) As String
    Public CurDir As String = My.Application.Info.DirectoryPath
    Public Avatar As Integer = 3

    ''' <summary>
    ''' Current card code for each seat, with seat 0 being the human. A code is a suit letter
    ''' followed by a rank from 1 to 13, for example "F8" or "C13".
    ''' </summary>
    Public Player(9) As String
    ''' <summary>
    ''' Pot is each seat's chip stack and Bet is its stake in the current round, both indexed by
    ''' seat. Each has one more slot than Player.
    ''' </summary>
    Public Pot(10) As Integer
    Public Bet(10) As Integer
    ''' <summary>
    ''' Count of active seats per suit at the reveal. The Passerella step sets a count to zero when
    ''' that suit has no active best holder, so zero means the suit takes no part in deciding the
    ''' hand.
    ''' </summary>
    Public NPietra As Integer
    Public NForbici As Integer
    Public Ncarta As Integer
    ''' <summary>
    ''' Seat index holding the winning card of each suit, or -1 when there is none. The value comes
    ''' from MaxSeme or MaxSemeLoop and is reset to -1 before each reveal.
    ''' </summary>
    Public PlayerMaxPietra As Integer
    Public PlayerMaxForbici As Integer
    Public PlayerMaxCarta As Integer
    ''' <summary>
    ''' Highest seat index, read from cboPlayer. Seats run from 0 To NPlayer, so there are NPlayer +
    ''' 1 seats including the human. This is why the counts left by VerificaScartati are compared
    ''' with NPlayer and NPlayer - 1.
    ''' </summary>
    Public NPlayer As Integer
    Public NGame As Integer
    ''' <summary>
    ''' Number of play-off rounds in the current hand. Turno lets the banker fold a computer seat
    ''' only while this is 0, and ResetGame shows its dialogs only once it is above 0.
    ''' </summary>
    Public NLoop As Integer
    Public NLoopOld As Integer
    ''' <summary>
    ''' Goes up by one for every betting round, including the extra round after a card change.
    ''' </summary>
    Public PartitaAttuale As Integer
    Public PartitaAttualeOld As Integer
    ''' <summary>
    ''' Seats taking part in the current LoopGame play-off. LoopSeme and MaxSemeLoop read these
    ''' fields directly instead of taking them as parameters.
    ''' </summary>
    Public LP1 As Integer
    Public LP2 As Integer
    Public LP3 As Integer
    ''' <summary>
    ''' Message text, set just before each frmInfo or frmLoop dialog is shown.
    ''' </summary>
    Public Info As String
    Public InfoLN As String
    ''' <summary>
    ''' FlagSG marks a seat as folded for the current hand, and FlagUG marks a seat as out of the
    ''' tournament. Every place in this module that sets FlagUG to True also sets FlagSG, so testing
    ''' FlagSG alone also skips eliminated seats.
    ''' </summary>
    Public FlagSG(10) As Boolean
    Public FlagUG(10) As Boolean
    ''' <summary>
    ''' Highest stake reached in the current betting round. Every seat that stays in must bring its
    ''' Bet up to this value, either in Turno or afterwards in AllineaRilanci.
    ''' </summary>
    Public Rilancio As Integer
    ''' <summary>
    ''' Chips in the middle of the table. Each stake and ante is added here, and the whole amount
    ''' moves to a single seat in Winner or VerificaPosta.
    ''' </summary>
    Public Banco As Integer
    Public FlagScopri As Boolean
    ''' <summary>
    ''' When True, the next PartitaGame skips zeroing Banco and skips the ante, so the pot of a hand
    ''' that everyone folded carries over.
    ''' </summary>
    Public FlagBanco As Boolean
    ''' <summary>
    ''' Set by LoopGame when all three play-off seats folded; PartitaGame then skips its closing
    ''' checks.
    ''' </summary>
    Public FlagLoopSG As Boolean
    ''' <summary>
    ''' Requests an ace-and-king round limited to Simbolo. PartitaGame clears it right after the
    ''' deal it affects.
    ''' </summary>
    Public FlagLoopNumber As Boolean
    ''' <summary>
    ''' True once the human has swapped their card in this hand. The swap offer checks this flag, so
    ''' it is made once per hand.
    ''' </summary>
    Public FlagChangeCard As Boolean
    ''' <summary>
    ''' Both counts are the real count minus one, because VerificaScartati starts them at -1.
    ''' Example: NPlayer = 3 (four seats) with three seats eliminated gives NUsciti = 2 = NPlayer -
    ''' 1, meaning one seat remains.
    ''' </summary>
    Public NScartati As Integer
    Public NUsciti As Integer
    ''' <summary>
    ''' Seat names stored by VerificaScartati when a single seat is left in the tournament or in the
    ''' hand.
    ''' </summary>
    Public VincitoreAssoluto As String
    Public Vincitore As String
    Public ContaRighe As Integer
    Public Msg As String
    Public CodReturn As Integer
    ''' <summary>
    ''' Card-back choice as a digit string from "0" to "9". CambiaCover treats Nothing as "0".
    ''' </summary>
    Public Cover As String
    'Language Text String
    'frmGame and frmGame permanent language string
    Public InfoWinTorneo As String
    Public InfoComplimenti As String
    Public InfoWin As String
    Public InfoWinBanco As String
    Public MsgChangeCard As String
    Public MsgTitle As String
    Public InfoChangeCard As String
    Public InfoScopriCarte As String
    Public InfoPersoTorneo1 As String
    Public InfoPersoTorneo2 As String
    Public InfoPersoPartita As String
    Public InputBox1 As String
    Public InputBox2 As String
    Public InputBox3 As String
    Public lblBet1 As String
    Public lblGameScarto As String
    Public InfoPuntata As String
    Public InfoPuntata2 As String
    Public lblGameGioco As String
    Public lblPot1 As String
    Public lblGameRilancio As String
    Public lblPunto As String
    Public MsgPuntata As String
    Public InfoScartato As String
    Public InfoWinBanco2 As String
    Public lblGameWin As String
    Public InfoPlayOff As String
    Public InfoLoopGame As String
    Public InfoLoopNumberGame As String
    Public InfoPlayerLoop As String
    Public infomischio As String
    Public InfoAttendi As String
    Public InfoWinBancoLoop As String
    Public MsgTermina As String
    Public lblRegistration1 As String
    Public lblRegistration2 As String
    Public msgRiavvio As String
    Public lblMe1 As String
    Public lblMe2 As String
    Public lblMe3 As String
    Public lblValuta As String
    Public Posta As Integer
    Public ActivationID As String
    ''' <summary>
    ''' Text of the human's stake after frmInput closes. Turno treats an empty value as 10.
    ''' </summary>
    Public PotString As String
    Public Puntato As String
    'frmAlviNoSlot permanent language string
    Public lblInfo1 As String
    Public lblInfo2 As String
    Public lblInfo3 As String
    Public lblInfo4 As String
    Public lblInfo5 As String
    Public lblInfo6 As String
    Public lblInfo7 As String
    Public lblInfo8 As String
    Public lblInfo9 As String
    Public lblInfo10 As String
    Public lblInfo11 As String
    Public lblInfo12 As String
    'frmWin permanent language string
    Public WinName As String
    Public WinScore As String
    Public WinImg As Image
    'frmMain permanent language string
    Public msgLicense As String
    Public msgTitleSlot As String
    ''' <summary>
    ''' Each array maps a seat index to that seat's control on frmGame, so element K always belongs
    ''' to seat K, for ten seats (0 to 9). The arrays are built from the frmGame default instance
    ''' when the module's fields are initialized.
    ''' </summary>
    Public imgG() As PictureBox = {frmGame.imgG1, frmGame.imgG2, frmGame.imgG3, frmGame.imgG4, frmGame.imgG5, frmGame.imgG6, frmGame.imgG7, frmGame.imgG8, frmGame.imgG9, frmGame.imgG10}
    Public imgCard() As PictureBox = {frmGame.imgCard1, frmGame.imgCard2, frmGame.imgCard3, frmGame.imgCard4, frmGame.imgCard5, frmGame.imgCard6, frmGame.imgCard7, frmGame.imgCard8, frmGame.imgCard9, frmGame.imgCard10}
    Public imgRett() As PictureBox = {frmGame.imgRettG1, frmGame.imgRettG2, frmGame.imgRettG3, frmGame.imgRettG4, frmGame.imgRettG5, frmGame.imgRettG6, frmGame.imgRettG7, frmGame.imgRettG8, frmGame.imgRettG9, frmGame.imgRettG10}
    Public lbl() As Label = {frmGame.lblG1, frmGame.lblG2, frmGame.lblG3, frmGame.lblG4, frmGame.lblG5, frmGame.lblG6, frmGame.lblG7, frmGame.lblG8, frmGame.lblG9, frmGame.lblG10}
    Public lblPot() As Label = {frmGame.lblPotG1, frmGame.lblPotG2, frmGame.lblPotG3, frmGame.lblPotG4, frmGame.lblPotG5, frmGame.lblPotG6, frmGame.lblPotG7, frmGame.lblPotG8, frmGame.lblPotG9, frmGame.lblPotG10}
    Public lblBet() As Label = {frmGame.lblBetG1, frmGame.lblBetG2, frmGame.lblBetG3, frmGame.lblBetG4, frmGame.lblBetG5, frmGame.lblBetG6, frmGame.lblBetG7, frmGame.lblBetG8, frmGame.lblBetG9, frmGame.lblBetG10}
    Public lblGame() As Label = {frmGame.lblGameG1, frmGame.lblGameG2, frmGame.lblGameG3, frmGame.lblGameG4, frmGame.lblGameG5, frmGame.lblGameG6, frmGame.lblGameG7, frmGame.lblGameG8, frmGame.lblGameG9, frmGame.lblGameG10}
    Public imgChip() As PictureBox = {frmGame.imgChipG1, frmGame.imgChipG2, frmGame.imgChipG3, frmGame.imgChipG4, frmGame.imgChipG5, frmGame.imgChipG6, frmGame.imgChipG7, frmGame.imgChipG8, frmGame.imgChipG9, frmGame.imgChipG10}
    Public lblChip() As Label = {frmGame.lblChipG1, frmGame.lblChipG2, frmGame.lblChipG3, frmGame.lblChipG4, frmGame.lblChipG5, frmGame.lblChipG6, frmGame.lblChipG7, frmGame.lblChipG8, frmGame.lblChipG9, frmGame.lblChipG10}
    ''' <summary>
    ''' Plays one hand from ante to payout, then updates the leaderboard. The outer While repeats
    ''' only through Continue While, for an ace-and-king round. The inner While repeats only when
    ''' the human accepts a card change. Every early end jumps to E, so the no-chips message and the
    ''' leaderboard update run on each exit.
    ''' </summary>
    Public Sub PartitaGame()
        Dim K As Integer
        Dim PlayerNT() As Integer
        Dim PlayerO1, PlayerO2, PlayerO3 As Integer
        Dim IndicePrimo, IndiceSecondo As Integer
        Dim N, Risp As Integer
        Dim IndiceTerzo As Integer
        Dim i As Integer
        Dim L5, L6, L7 As Integer
        '*************************************************************
        NGame = 1
        NPlayer = CInt(Int(frmGame.cboPlayer.Text))
        frmGame.btnGame.Visible = False
        frmGame.btnEsci.Visible = False
        frmGame.mnuGameTool.Enabled = False
        ' If the previous hand's pot is being carried over, the reset and the new ante are both
        ' skipped.
        If FlagBanco = False Then
            Banco = 0
            PuntataIniziale()
        End If
        While 1
            ' Runs at the top of the pass, before the new deal. This way the dialog lists seats by
            ' the cards they held in the hand that was just revealed.
            If FlagLoopNumber = True Then
                LoopNumber()
            End If
            'Azzeramento puntate
            For K = 0 To NPlayer
                Bet(K) = 0
            Next
            'Generazione delle carte e shuffle
            GeneraCard()
            FlagChangeCard = False
            ''Attesa Cambio
            While 1
                'Inizio Partita
                NPietra = 0
                NForbici = 0
                Ncarta = 0
                NLoop = 0
                NLoopOld = 0
                Rilancio = 0
                PartitaAttuale = PartitaAttuale + 1
                'turno
                For K = 0 To NPlayer
                    ' In an ace-and-king round, the test uses the card the seat still holds from
                    ' the reveal. A seat with a different suit is folded; a seat with the matching
                    ' suit gets ShuffleCard(K) and bets. This applies only to the first inner
                    ' pass, because the flag is cleared below.
                    If FlagLoopNumber Then
                        If FlagUG(K) = False And FlagSG(K) = False Then
                            If Simbolo <> (Mid(Player(K), 1, 1)) Then
                                FlagSG(K) = True
                            Else
                                Player(K) = ShuffleCard(K)
                                Turno(K, Player(K))
                            End If

                        End If
                    Else
                        If FlagUG(K) = False And FlagSG(K) = False Then
                            ' After a swap, only the human's card changes, to ShuffleCard(NPlayer
                            ' + 1), which is the first code not dealt to any seat. Other seats
                            ' keep their card from the previous pass because Player(K) is not
                            ' reassigned.
                            If FlagChangeCard Then
                                Player(0) = ShuffleCard(NPlayer + 1)
                            Else
                                Player(K) = ShuffleCard(K)
                            End If
                            Turno(K, Player(K))
                        End If
                    End If
                Next
                FlagLoopNumber = False
                ' Checks run in this order: one seat left in the tournament, then one seat left in
                ' the hand, then every seat eliminated. The first check that matches pays the pot
                ' where needed and ends the hand through E.
                VerificaScartati()
                If NUsciti = (NPlayer - 1) Then
                    VerificaPosta()
                    Info = InfoWinTorneo & " " & VincitoreAssoluto & vbCrLf & InfoComplimenti
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.WinMatch, AudioPlayMode.Background)
                    End If
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = False
                    frmGame.mnuItemGo.Enabled = False
                    GoTo E
                End If
                If NScartati = (NPlayer - 1) Then
                    VerificaPosta()
                    Info = InfoWin & Vincitore
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.WinGame, AudioPlayMode.Background)
                    End If
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.btnGame.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = True
                    frmGame.mnuItemGo.Enabled = False
                    GoTo E
                End If
                If NUsciti = NPlayer Then
                    Info = InfoWinBanco
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = False
                    frmGame.mnuItemGo.Enabled = False
                    GoTo E
                End If
                ' Seats that staked before the final raise are brought up to Rilancio here, or
                ' folded.
                For i = 0 To NPlayer
                    If FlagUG(i) = False And FlagSG(i) = False Then
                        AllineaRilanci(i)
                    End If
                Next
                'Verifica scartati e provvisoriamente uscita 
                VerificaScartati()
                If NUsciti = (NPlayer - 1) Then
                    VerificaPosta()
                    Info = InfoWinTorneo & " " & VincitoreAssoluto & vbCrLf & InfoComplimenti
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.WinMatch, AudioPlayMode.Background)
                    End If
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = False
                    frmGame.mnuItemGo.Enabled = False
                    GoTo E
                End If
                If NScartati = (NPlayer - 1) Then
                    VerificaPosta()
                    Info = InfoWin & " " & Vincitore
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.WinGame, AudioPlayMode.Background)
                    End If
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.btnGame.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = True
                    frmGame.mnuItemGo.Enabled = False
                    GoTo E
                End If
                '************************************
                'Verofica Cambio Carta
                'e redistribuizione
                '************************************
                If FlagChangeCard = False And FlagSG(0) = False And FlagUG(0) = False And Pot(0) > 0 Then
                    Risp = MessageBox.Show(MsgChangeCard, MsgTitle, MessageBoxButtons.YesNo)
                    Select Case Risp
                        'Yes
                        Case 6
                            FlagChangeCard = True
                            CambiaCover(0)
                            Info = InfoChangeCard
                            frmInfo.Timer1.Interval = 2000
                            frmInfo.ShowDialog()
                            ' Clears the stakes shown on screen before the inner While repeats the
                            ' betting round. Banco keeps what was already staked, and Turno
                            ' overwrites each Bet on the next pass.
                            Pulisci()
                        Case 7
                            FlagChangeCard = False
                            Exit While
                    End Select
                Else
                    Exit While
                End If
            End While
            '*************************************************************************************
            'Controllo/Interazione se ci sono tre o i tre/quattro carte dello stesso seme(LOOP)
            '*************************************************************************************
            Rilancio = 0
            PlayerMaxPietra = -1
            PlayerMaxForbici = -1
            PlayerMaxCarta = -1
            'Loop Game
            Info = InfoScopriCarte
            frmInfo.Timer1.Interval = 3000
            frmInfo.ShowDialog()
            For K = 0 To NPlayer
                If FlagUG(K) = False And FlagSG(K) = False Then
                    ScopriCarta(K, Player(K))
                    ' A card code starts with its suit letter. Any other first character shows a
                    ' message and is not counted in any suit.
                    Select Case Left(Player(K), 1)
                        Case "P"
                            NPietra = NPietra + 1
                        Case "F"
                            NForbici = NForbici + 1
                        Case "C"
                            Ncarta = Ncarta + 1
                        Case Else
                            MessageBox.Show("Caso non previsto", "AlviNo", MessageBoxButtons.OK)
                    End Select
                End If
            Next
            'Passerrella
            If NPietra > 0 And MaxSeme("P", NPlayer) <> "" Then
                PlayerMaxPietra = CInt(MaxSeme("P", NPlayer))
            End If
            If NForbici > 0 And MaxSeme("F", NPlayer) <> "" Then
                PlayerMaxForbici = CInt(MaxSeme("F", NPlayer))
            End If
            If Ncarta > 0 And MaxSeme("C", NPlayer) <> "" Then
                PlayerMaxCarta = CInt(MaxSeme("C", NPlayer))
            End If
            'Passerrella
            If PlayerMaxPietra >= 0 Then
                If FlagSG(PlayerMaxPietra) Then
                    NPietra = 0
                End If
            Else
                NPietra = 0
            End If
            If PlayerMaxForbici >= 0 Then
                If FlagSG(PlayerMaxForbici) Then
                    NForbici = 0
                End If
            Else
                NForbici = 0
            End If
            If PlayerMaxCarta >= 0 Then
                If FlagSG(PlayerMaxCarta) Then
                    Ncarta = 0
                End If
            Else
                Ncarta = 0
            End If

            ' Decision table. With one suit present, its best card wins. With two suits, the
            ' winner follows the cycle P over F, F over C, C over P. If the winning suit has at
            ' least three cards and FlagAK finds both its ace and king, the round is dealt again
            ' to that suit's holders instead (Continue While). Example: counts P=2, F=1, C=0 with
            ' no ace-and-king gives Winner(PlayerMaxPietra).
            If NPietra > 0 And NForbici = 0 And Ncarta = 0 Then
                If NPietra >= 3 And FlagAK("P", NPlayer) Then
                    FlagLoopNumber = True
                    Simbolo = "P"
                    Continue While
                Else
                    Winner(PlayerMaxPietra)
                End If
            End If
            If NPietra = 0 And NForbici > 0 And Ncarta = 0 Then
                If NForbici >= 3 And FlagAK("F", NPlayer) Then
                    FlagLoopNumber = True
                    Simbolo = "F"
                    Continue While
                Else
                    Winner(PlayerMaxForbici)
                End If
            End If
            If NPietra = 0 And NForbici = 0 And Ncarta > 0 Then
                If Ncarta >= 3 And FlagAK("C", NPlayer) Then
                    FlagLoopNumber = True
                    Simbolo = "C"
                    Continue While
                Else
                    Winner(PlayerMaxCarta)
                End If
            End If
            If NPietra > 0 And NForbici > 0 And Ncarta = 0 Then
                If NPietra >= 3 And FlagAK("P", NPlayer) Then
                    FlagLoopNumber = True
                    Simbolo = "P"
                    Continue While
                Else
                    Winner(PlayerMaxPietra)
                End If
            End If
            If NPietra > 0 And NForbici = 0 And Ncarta > 0 Then
                If Ncarta >= 3 And FlagAK("C", NPlayer) Then
                    FlagLoopNumber = True
                    Simbolo = "C"
                    Continue While
                Else
                    Winner(PlayerMaxCarta)
                End If
            End If
            If NPietra = 0 And NForbici > 0 And Ncarta > 0 Then
                If NForbici >= 3 And FlagAK("F", NPlayer) Then
                    FlagLoopNumber = True
                    Simbolo = "F"
                    Continue While
                Else
                    Winner(PlayerMaxForbici)
                End If
            End If
            ' All three suits are present, so none wins by the cycle. The best holder of each suit
            ' goes on to a three-seat play-off.
            If NPietra > 0 And NForbici > 0 And Ncarta > 0 Then
                N = PartitaAttuale
                'L5 e l'indice del giocatore con il massimo di Pietra disponibile durante la PartitaAttuale invocata 
                If PlayerMaxPietra = -1 Then
                    L5 = -1
                Else
                    If FlagSG(PlayerMaxPietra) = False Then
                        L5 = PlayerMaxPietra
                    Else
                        L5 = -1
                    End If
                End If
                'L6 e l'indice del giocatore con il massimo di Forbivi disponibile durante la PartitaAttuale invocata 
                If PlayerMaxForbici = -1 Then
                    L6 = -1
                Else
                    If FlagSG(PlayerMaxForbici) = False Then
                        L6 = PlayerMaxForbici
                    Else
                        L6 = -1
                    End If
                End If
                'L7 e l'indice del giocatore con il massimo di Carta disponibile durante la PartitaAttuale invocata 
                If PlayerMaxCarta = -1 Then
                    L7 = -1
                Else
                    If FlagSG(PlayerMaxCarta) = False Then
                        L7 = PlayerMaxCarta
                    Else
                        L7 = -1
                    End If
                End If
                ' NLoop is incremented before ResetGame because ResetGame shows its dialogs only
                ' when NLoop is above 0.
                NLoop = NLoop + 1 'LoopGame
                ResetGame(L5, L6, L7)
                'Verifica scartati e provvisoriamente uscita 
                VerificaScartati()
                If NUsciti = (NPlayer - 1) Then
                    VerificaPosta()
                    Info = InfoWinTorneo & " " & VincitoreAssoluto & vbCrLf & " " & InfoComplimenti
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.WinMatch, AudioPlayMode.Background)
                    End If
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = False
                    frmGame.mnuItemGo.Enabled = False
                    GoTo E
                End If
                '***************************************
                If NScartati = (NPlayer - 1) Then
                    VerificaPosta()
                    Info = InfoWin & " " & Vincitore
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.WinGame, AudioPlayMode.Background)
                    End If
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.btnGame.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = True
                    frmGame.mnuItemGo.Enabled = False
                    GoTo E
                End If
                Rilancio = 0
                ' LoopGame plays the whole play-off, recursing while the three-suit tie persists,
                ' before control returns here.
                LoopGame(N, L5, L6, L7)
            End If
            ' After a play-off in which all three seats folded, LoopGame has already reported the
            ' result, so nothing more is done.
            If FlagLoopSG = True Then
            Else
                If NUsciti = (NPlayer - 1) Then
                    VerificaPosta()
                    Info = InfoWinTorneo & " " & VincitoreAssoluto & vbCrLf & " " & InfoComplimenti
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.WinMatch, AudioPlayMode.Background)
                    End If
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = False
                    frmGame.mnuItemGo.Enabled = False
                Else
                    If NScartati = (NPlayer - 1) Then
                        VerificaPosta()
                        Info = InfoWin & " " & Vincitore
                        If frmGame.chkSound.Checked = True Then
                            My.Computer.Audio.Play(My.Resources.WinGame, AudioPlayMode.Background)
                        End If
                        frmInfo.Timer1.Interval = 3000
                        frmInfo.ShowDialog()
                        frmGame.btnEsci.Visible = True
                        frmGame.btnGame.Visible = True
                        frmGame.mnuGameTool.Enabled = True
                        frmGame.mnuItemEsci.Enabled = True
                        frmGame.mnuItemNew.Enabled = True
                        frmGame.mnuItemGo.Enabled = False
                    Else
                        ' Otherwise no count shows a single seat left, so only the chip markers
                        ' are hidden and the controls for another hand are enabled.
                        For K = 0 To 9
                            lblChip(K).Visible = False
                            imgChip(K).Visible = False
                        Next
                        frmGame.btnEsci.Visible = True
                        frmGame.btnGame.Visible = True
                        frmGame.mnuGameTool.Enabled = True
                        frmGame.mnuItemEsci.Enabled = True
                        frmGame.mnuItemNew.Enabled = True
                        frmGame.mnuItemGo.Enabled = False
                    End If
                End If
            End If
            Exit While
        End While
E:
        ' Runs on every exit from the hand. A human with no chips left loses the tournament, and
        ' the New item stays disabled.
        If Pot(0) = 0 Then
            Info = lbl(0).Text & " " & vbCrLf & InfoPersoTorneo1 & vbCrLf & InfoPersoTorneo2
            frmInfo.Timer1.Interval = 3000
            frmInfo.ShowDialog()
            frmGame.btnEsci.Visible = True
            frmGame.btnGame.Visible = False
            frmGame.mnuGameTool.Enabled = True
            frmGame.mnuItemEsci.Enabled = True
            frmGame.mnuItemNew.Enabled = False
            frmGame.mnuItemGo.Enabled = False

        End If
        Dim PGiocatore1 As String
        Dim PGiocatore2 As String
        Dim PGiocatore3 As String
        Dim Score1 As Integer
        Dim Score2 As Integer
        Dim Score3 As Integer
        PGiocatore1 = "G1"
        PGiocatore2 = "G2"
        PGiocatore3 = "G3"
        Score1 = 0
        Score2 = 0
        Score3 = 0
        '*********************************************
        If IsNothing(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Primo", Nothing)) Then
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\CCG\Nome")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Primo", "G1")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Secondo", "G2")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Terzo", "G3")
            My.Computer.Registry.CurrentUser.CreateSubKey("SOFTWARE\CCG\Score")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScorePrimo", "0")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScoreSecondo", "0")
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScoreTerzo", "0")
        Else
            PGiocatore1 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Primo", Nothing)
            PGiocatore2 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Secondo", Nothing)
            PGiocatore3 = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Terzo", Nothing)
            Score1 = CInt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScorePrimo", Nothing))
            Score2 = CInt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScoreSecondo", Nothing))
            Score3 = CInt(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScoreTerzo", Nothing))
        End If
        ' PlayerNT holds the current seat pots at 0..NPlayer, followed by the three stored scores.
        ' Each index therefore gives both a value and where that value came from.
        ReDim PlayerNT(0 To NPlayer + 3)
        For i = 0 To NPlayer
            PlayerNT(i) = Pot(i)
        Next
        PlayerNT(NPlayer + 1) = Score1
        PlayerNT(NPlayer + 2) = Score2
        PlayerNT(NPlayer + 3) = Score3
        PlayerO1 = Score1
        PlayerO2 = Score2
        PlayerO3 = Score3
        IndicePrimo = NPlayer + 1
        IndiceSecondo = NPlayer + 2
        IndiceTerzo = NPlayer + 3
        ' Three scans pick first, second and third. Because they use >=, a later entry wins a tie,
        ' so a stored score beats an equal seat pot. Example with NPlayer = 2, pots 150, 80, 0 and
        ' stored scores 120, 100, 90: PlayerNT = 150, 80, 0, 120, 100, 90. First is index 0 (150),
        ' second is index 3 (120), third is index 4 (100).
        For i = 0 To (NPlayer + 3)
            If PlayerNT(i) >= PlayerO1 Then
                PlayerO1 = PlayerNT(i)
                IndicePrimo = i
            End If
        Next

        For i = 0 To (NPlayer + 3)
            ' Excluding IndicePrimo (and IndiceSecondo in the next scan) keeps one entry from
            ' filling two places.
            If PlayerNT(i) >= PlayerO2 And i <> IndicePrimo Then
                PlayerO2 = PlayerNT(i)
                IndiceSecondo = i
            End If
        Next

        For i = 0 To (NPlayer + 3)
            If PlayerNT(i) >= PlayerO3 And i <> IndicePrimo And i <> IndiceSecondo Then
                PlayerO3 = PlayerNT(i)
                IndiceTerzo = i
            End If
        Next
        ' Each place takes the name and score of the entry its scan picked, as stored before any
        ' place was reassigned.
        Dim NomeNT() As String = {PGiocatore1, PGiocatore2, PGiocatore3}
        ' Stored entries are mapped back to their names through NomeNT. A stored place that moves
        ' down keeps its old name; for example, the old first becoming second gives PGiocatore2
        ' the name NomeNT(0).
        Select Case IndicePrimo
            Case NPlayer + 1
                Score1 = PlayerO1
            Case NPlayer + 2
                PGiocatore1 = NomeNT(1)
                Score1 = PlayerO1
            Case NPlayer + 3
                PGiocatore1 = NomeNT(2)
                Score1 = PlayerO1
        End Select
        Select Case IndiceSecondo
            Case NPlayer + 1
                PGiocatore2 = NomeNT(0)
                Score2 = PlayerO2
            Case NPlayer + 2
                Score2 = PlayerO2
            Case NPlayer + 3
                PGiocatore2 = NomeNT(2)
                Score2 = PlayerO2
        End Select
        Select Case IndiceTerzo
            Case NPlayer + 1
                PGiocatore3 = NomeNT(0)
                Score3 = PlayerO3
            Case NPlayer + 2
                PGiocatore3 = NomeNT(1)
                Score3 = PlayerO3
            Case NPlayer + 3
                Score3 = PlayerO3
        End Select

        ' Seat entries take the seat's current name label and pot instead of a stored name.
        For i = 0 To NPlayer
            If IndicePrimo = i Then
                PGiocatore1 = lbl(i).Text
                Score1 = Pot(i)
            End If
            If IndiceSecondo = i Then
                PGiocatore2 = lbl(i).Text
                Score2 = Pot(i)
            End If
            If IndiceTerzo = i Then
                PGiocatore3 = lbl(i).Text
                Score3 = Pot(i)
            End If
        Next

        frmGame.lblScorePrimo.Text = CStr(Score1) & " pt"
        frmGame.lblScoreSecondo.Text = CStr(Score2) & " pt"
        frmGame.lblScoreTerzo.Text = CStr(Score3) & " pt"
        frmGame.lblPrimo.Text = PGiocatore1
        frmGame.lblSecondo.Text = PGiocatore2
        frmGame.lblTerzo.Text = PGiocatore3
        ' Written back after every hand, so the next call merges against the updated top three.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Primo", PGiocatore1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Secondo", PGiocatore2)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Terzo", PGiocatore3)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScorePrimo", Score1)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScoreSecondo", Score2)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScoreTerzo", Score3)
        frmGame.gboScore.Visible = True
    End Sub
    ''' <summary>
    ''' Rebuilds the ordered deck and shuffles it. The rank is derived from the index: K 0–12 gives
    ''' P1–P13, 13–25 gives F1–F13, and 26–38 gives C1–C13. For example, K = 20 gives F8 (20 - 12).
    ''' </summary>
    Public Sub GeneraCard()
        Dim i, K As Integer
        i = 0
        For K = 0 To NCard - 1
            Select Case K
                Case 0 To 12
                    i = K + 1
                    OrdCard(K) = "P" & CStr(i)
                Case 13 To 25
                    i = K - 12
                    OrdCard(K) = "F" & CStr(i)
                Case 26 To 38
                    i = K - 25
                    OrdCard(K) = "C" & CStr(i)
            End Select
        Next
        MescolaCard()
    End Sub
    ''' <summary>
    ''' Builds a random permutation by drawing values from 1 to 39 into a Collection keyed by the
    ''' value's text. Because duplicate keys are rejected, each value appears exactly once in the
    ''' final order.
    ''' </summary>
    Public Function MescolaCard() As Integer
        Dim randomNext As Integer
        Dim colReturn As New Collection
        Dim j As Long
        ' Initialize the random-number generator.
        Randomize()
        For j = 1 To NCard Step 1
            ' Adding a key that already exists raises error 457. Stepping j back repeats that
            ' draw, so the loop finishes only when all 39 values are in, which takes about 166
            ' draws on average.
            On Error GoTo L0
            ' Generate random value between 1 and 39.
            randomNext = CInt(Int((NCard * Rnd()) + 1))
            colReturn.Add(randomNext, CStr(randomNext))
L0:
            If Err.Number = 457 Then
                j = j - 1
            End If
            Resume Next
        Next j
        ' Collection indexes start at 1, so slot j - 1 of ShuffleCard receives OrdCard at the
        ' drawn value minus 1.
        For j = 1 To colReturn.Count
            ShuffleCard(j - 1) = OrdCard((colReturn(j)) - 1)
        Next j
        colReturn = Nothing
    End Function
    ''' <summary>
    ''' Plays one seat's stake for the round. A computer seat draws a stake at random, while the
    ''' human enters one in frmInput. The stake then opens, raises, calls or folds against Rilancio.
    ''' Whatever ends up in Bet(N) is added to Banco at L5.
    ''' </summary>
    Public Function Turno(ByVal N As Integer, ByVal Carta As String)
        Dim Puntata As Integer
        Dim Lucky As Integer
        Dim PMax As Integer
        Dim Flag As Boolean
        Randomize()
        'Controllo Utente Scartato per puntata = 0
        On Error GoTo L3
        If Pot(N) > 0 Then
            If frmGame.chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.GOCarta, AudioPlayMode.Background)
            End If

            ' Random stake in steps of ten: Int(10 * Rnd() + 1) is 1 to 10, so the stake is 10 to
            ' 100.
            Puntata = CInt(Int((10 * Rnd() + 1)) * 10)
            ' Capped at BetMax, the smallest pot among active seats. For example, a draw of 80
            ' with a smallest pot of 50 becomes 50.
            PMax = BetMax()
            If Puntata > PMax Then
                Puntata = PMax
            End If
            If N <> 0 Then
                GoTo L4
            End If
            ' The human sees their own card before choosing a stake.
            ScopriCarta(0, Carta)
L1:
            frmInput.ShowDialog()
            ' Empty input counts as 10 and 0 folds. A value below 10, above the seat's pot, or
            ' above 100 asks again.
            If PotString = "" Then
                PotString = "10"
            End If
            Puntata = CInt(PotString)
            If Puntata = 0 Then
                FlagSG(N) = True
                Bet(N) = 0
                lblBet(N).Text = lblBet1 & Bet(N)
                lblChip(N).Text = Bet(N)
                lblChip(N).Visible = False
                imgChip(N).Visible = False
                lblGame(N).Text = lblGameScarto
                lblGame(N).ForeColor = Color.LightGray
                lblGame(N).Visible = True
                lblGame(N).BringToFront()
                If frmGame.chkSound.Checked = True Then
                    My.Computer.Audio.Play(My.Resources.Scarto, AudioPlayMode.Background)
                End If
                On Error GoTo L3
                GoTo L5
            ElseIf Puntata < 10 Or Puntata > Pot(N) Or Puntata > 100 Then
                GoTo L1
            End If
        Else
            ' No chips left: the seat leaves the tournament, and all its controls are hidden. The
            ' function returns before L5, so Banco does not change.
            FlagUG(N) = True
            FlagSG(N) = True
            imgRett(N).Visible = False
            lbl(N).Visible = False
            imgG(N).Visible = False
            lblPot(N).Visible = False
            lblBet(N).Visible = False
            lblChip(N).Visible = False
            imgChip(N).Visible = False
            lblGame(N).Visible = False
            imgCard(N).Visible = False
            Bet(N) = 0
            If frmGame.chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.Perso, AudioPlayMode.Background)
            End If
            Info = lbl(N).Text & " " & vbCrLf & InfoPersoPartita
            frmInfo.Timer1.Interval = 3000
            frmInfo.ShowDialog()
            Exit Function
        End If
L4:
        ' Tells the human the stake to match when Rilancio is higher than what they entered.
        If Pot(N) > 0 And N = 0 Then
            If Rilancio > Puntata Then
                Info = InfoPuntata & " " & Rilancio
                frmInfo.Timer1.Interval = 3000
                frmInfo.ShowDialog()
            End If
        End If
        'scelta del giocatore di freddare l'avversario
        'da parte del "banchiere"
        Lucky = CInt(Int((4 * Rnd()) + 1))
        If Lucky = 4 Then
            If NLoop = 0 And (NPlayer - NUsciti) > 3 Then
                Flag = True
            End If
        Else
            Flag = False
        End If
        If N > 0 And Flag = True Then
            FlagSG(N) = True
            Bet(N) = 0
            lblBet(N).Text = lblBet1 & Bet(N)
            lblChip(N).Text = Bet(N)
            lblChip(N).Visible = False
            imgChip(N).Visible = False
            lblGame(N).Text = lblGameScarto
            lblGame(N).ForeColor = Color.LightGray
            lblGame(N).Visible = True
            lblGame(N).BringToFront()
            If frmGame.chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.Scarto, AudioPlayMode.Background)
            End If
        Else
            ' When the pot is not above the stake, the seat folds if it cannot cover Rilancio.
            ' Otherwise it calls Rilancio, or opens with its stake when nobody has bet yet, which
            ' also sets Rilancio.
            If Pot(N) <= Puntata Then
                If Rilancio > Pot(N) Then
                    FlagSG(N) = True
                    Bet(N) = 0
                    lblBet(N).Text = lblBet1 & " " & Bet(N)
                    lblChip(N).Text = Bet(N)
                    lblChip(N).Visible = False
                    imgChip(N).Visible = False
                    lblGame(N).Text = lblGameScarto
                    lblGame(N).ForeColor = Color.LightGray
                    lblGame(N).Visible = True
                    lblGame(N).BringToFront()
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.Scarto, AudioPlayMode.Background)
                    End If
                Else
                    FlagSG(N) = False
                    If Rilancio > 0 Then
                        Bet(N) = Rilancio
                    Else
                        Bet(N) = Puntata
                        Rilancio = Puntata
                    End If
                    Pot(N) = Pot(N) - Bet(N)
                    lblPot(N).Text = lblPot1 & " " & Pot(N)
                    lblPot(N).Visible = True
                    lblBet(N).Text = lblBet1 & " " & Bet(N)
                    lblChip(N).Text = Bet(N)
                    lblBet(N).Visible = False
                    If Bet(N) > 0 Then
                        lblChip(N).Visible = True
                        imgChip(N).Visible = True
                    End If
                    ' Information GamePlay
                    lblGame(N).Text = lblGameGioco
                    lblGame(N).ForeColor = Color.LightGreen
                    lblGame(N).Visible = True
                    lblGame(N).BringToFront()
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.Puntata, AudioPlayMode.Background)
                    End If
                End If
            Else
                'Pot(N)>Puntata
                If Puntata > Rilancio Then
                    Pot(N) = Pot(N) - (Puntata)

                    Bet(N) = Puntata

                    lblPot(N).Text = lblPot1 & " " & Pot(N)
                    lblPot(N).Visible = True
                    lblBet(N).Text = lblBet1 & " " & Bet(N)
                    lblChip(N).Text = Bet(N)
                    lblBet(N).Visible = False
                    If Bet(N) > 0 Then
                        lblChip(N).Visible = True
                        imgChip(N).Visible = True
                    End If

                    If Rilancio > 0 Then
                        If frmGame.chkSound.Checked = True Then
                            ' WaitToComplete blocks until the raise sound ends, so the raise label
                            ' appears afterwards.
                            My.Computer.Audio.Play(My.Resources.Rilancio, AudioPlayMode.WaitToComplete)
                        End If
                        lblGame(N).Text = lblGameRilancio & " " & (Puntata - Rilancio)
                        lblGame(N).ForeColor = Color.LightSalmon
                        lblGame(N).BringToFront()
                        lblChip(N).Text = Puntata
                    Else
                        ' Informazione per FirstGroup
                        If frmGame.chkSound.Checked = True Then
                            My.Computer.Audio.Play(My.Resources.Puntata, AudioPlayMode.Background)
                        End If
                        lblGame(N).Text = lblPunto & " " & Puntata - Rilancio
                        lblGame(N).ForeColor = Color.LightGreen
                        lblGame(N).BringToFront()
                        lblChip(N).Text = Puntata
                    End If
                    lblGame(N).Visible = True
                    lblGame(N).BringToFront()
                    Rilancio = Puntata
                    FlagSG(N) = False
                ElseIf Pot(N) < Rilancio Then
                    FlagSG(N) = True
                    Bet(N) = 0
                    lblBet(N).Text = lblBet1 & " " & Bet(N)
                    lblChip(N).Visible = False
                    imgChip(N).Visible = False
                    lblGame(N).Text = lblGameScarto
                    lblGame(N).ForeColor = Color.LightGray
                    lblGame(N).Visible = True
                    lblGame(N).BringToFront()
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.Scarto, AudioPlayMode.Background)
                    End If

                Else
                    ' Call: Bet matches Rilancio and the pot pays it. Example: Rilancio 50, pot
                    ' 100, stake 40 gives Bet 50 and pot 50.
                    Bet(N) = Rilancio
                    Pot(N) = Pot(N) - Rilancio

                    lblPot(N).Text = lblPot1 & " " & Pot(N)
                    lblPot(N).Visible = True

                    lblBet(N).Text = lblBet1 & " " & Bet(N)
                    lblBet(N).Visible = False
                    lblChip(N).Text = Bet(N)
                    If Bet(N) > 0 Then
                        lblChip(N).Visible = True
                        imgChip(N).Visible = True
                    End If
                    ' Informazione per FirstGroup
                    lblGame(N).Text = lblGameGioco
                    lblGame(N).ForeColor = Color.LightGreen
                    lblGame(N).Visible = True
                    lblGame(N).BringToFront()
                    FlagSG(N) = False
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.Puntata, AudioPlayMode.Background)
                    End If
                End If
            End If
        End If

L5:
        ' A folded seat has Bet 0, so only real stakes reach Banco. DoEvents and the one-second
        ' pause let the table repaint between seats.
        Banco = Banco + Bet(N)
        frmGame.lblBanco.Text = Banco
        Application.DoEvents()
        Thread.Sleep(1000)
        Exit Function
' Resume L1 goes back into the human's input loop.
L3:
        Select Case Err.Number
            Case 13
                Resume L1
        End Select
        MessageBox.Show("Errore: n. " & Err.Number & " " & Err.Description)
    End Function
    ''' <summary>
    ''' Smallest pot among active seats, never above 100 because S starts there. A smallest pot of 0
    ''' is turned into 10. Example: pots 250, 70 and 400 give 70.
    ''' </summary>
    Public Function BetMax() As Integer

        Dim S As Integer
        S = 100
        For A = 0 To NPlayer
            If S > Pot(A) And FlagSG(A) = False And FlagUG(A) = False Then
                S = Pot(A)
            End If
        Next
        If S = 0 Then
            S = 10
        End If
        BetMax = S
    End Function
    ''' <summary>
    ''' After every seat has staked once, brings a seat still in up to the final Rilancio, or folds
    ''' it. Bet(N) is what the seat has already staked, so only the difference is paid.
    ''' </summary>
    Public Sub AllineaRilanci(ByVal N As Integer)
        Dim PotAll As Integer
        Dim BetAll As Integer
        Dim Risposta As Integer

        ' The human is asked only when there is a raise to match and they have more chips than
        ' Rilancio. Without the question, Risposta stays 0 and the seat goes on to the payment
        ' below.
        If N = 0 Then
            If Rilancio > Bet(N) And Pot(N) > Rilancio Then
                Risposta = MessageBox.Show(MsgPuntata, MsgTitle, MessageBoxButtons.YesNo)
            End If

            If Risposta = 7 Then
                Info = lbl(N).Text & " " & InfoScartato
                FlagSG(N) = True
                imgRett(N).Visible = True
                lbl(N).Visible = True
                imgG(N).Visible = True
                lblGame(N).Text = lblGameScarto
                lblGame(N).ForeColor = Color.LightGray
                lblGame(N).Visible = True
                lblGame(N).BringToFront()
                lblChip(N).Visible = False
                imgCard(N).Visible = False
                imgChip(N).Visible = False
                If frmGame.chkSound.Checked = True Then
                    My.Computer.Audio.Play(My.Resources.Scarto, AudioPlayMode.Background)
                End If
                Exit Sub
            End If
        End If
        PotAll = Pot(N)
        BetAll = Bet(N)
        ' Computer cards are turned face down again, while the human's card stays visible.
        If N > 0 Then
            CambiaCover(N)
        End If
        Select Case Pot(N)
            ' No chips left while a raise is still unmatched: the seat leaves the tournament.
            ' Chips it already staked stay in Banco.
            Case 0
                If Rilancio > PotAll And Rilancio > BetAll Then
                    FlagUG(N) = True
                    FlagSG(N) = True
                    imgRett(N).Visible = False
                    lbl(N).Visible = False
                    imgG(N).Visible = False
                    lblPot(N).Visible = False
                    lblBet(N).Visible = False
                    lblChip(N).Visible = False
                    imgChip(N).Visible = False
                    imgCard(N).Visible = False
                    Bet(N) = 0
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.Perso, AudioPlayMode.Background)
                    End If
                    Info = lbl(N).Text & " " & vbCrLf & InfoPersoPartita
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                End If

            Case Is > 0
                ' The seat cannot cover the raise even with its current stake, so it folds. What
                ' it has already staked stays in Banco.
                If Rilancio > (PotAll + BetAll) Then
                    FlagSG(N) = True
                    imgRett(N).Visible = True
                    lbl(N).Visible = True
                    imgG(N).Visible = True
                    lblGame(N).Text = lblGameScarto
                    lblGame(N).ForeColor = Color.LightGray
                    lblGame(N).Visible = True
                    lblGame(N).BringToFront()
                    lblChip(N).Visible = False
                    imgChip(N).Visible = False
                    If frmGame.chkSound.Checked = True Then
                        My.Computer.Audio.Play(My.Resources.Scarto, AudioPlayMode.Background)
                    End If
                Else
                    ' Pays only the difference. Example: Bet 30, Rilancio 50, pot 100 gives pot
                    ' 80, Banco +20, Bet 50. A seat already at Rilancio is left unchanged.
                    If Rilancio > BetAll Then
                        Pot(N) = PotAll - (Rilancio - BetAll)
                        Banco = Banco + Rilancio - BetAll
                        Bet(N) = Rilancio
                        lblPot(N).Text = lblPot1 & " " & Pot(N)

                        lblBet(N).Text = lblBet1 & " " & Bet(N)
                        lblBet(N).Visible = False
                        lblChip(N).Text = Bet(N)
                        If Bet(N) > 0 Then
                            lblChip(N).Visible = True
                            imgChip(N).Visible = True
                        End If
                        ' Informazione per FirstGroup
                        lblGame(N).Text = lblGameGioco
                        lblGame(N).ForeColor = Color.LightGreen
                        lblGame(N).Visible = True
                        lblGame(N).BringToFront()
                        frmGame.lblBanco.Text = Banco
                        FlagSG(N) = False
                        If frmGame.chkSound.Checked = True Then
                            My.Computer.Audio.Play(My.Resources.Puntata, AudioPlayMode.Background)
                        End If
                    End If
                End If
        End Select

        Application.DoEvents()
        Thread.Sleep(1000)
    End Sub
    ''' <summary>
    ''' Recounts eliminated and folded seats from the flags and handles the cases where every seat
    ''' is out. Callers then compare NUsciti and NScartati with NPlayer - 1 to detect a single
    ''' remaining seat.
    ''' </summary>
    Public Sub VerificaScartati()
        Dim X As Integer
        NUsciti = -1
        NScartati = -1
        For X = 0 To NPlayer
            If FlagUG(X) = True Then
                NUsciti = NUsciti + 1
            End If
            If FlagSG(X) = True Or FlagUG(X) = True Then
                NScartati = NScartati + 1
            End If
        Next
        ' Every seat eliminated: the banker wins the tournament.
        If NUsciti = NPlayer Then
            Info = InfoWinBanco
            frmInfo.Timer1.Interval = 3000
            frmInfo.ShowDialog()
            frmGame.btnEsci.Visible = True
            frmGame.mnuGameTool.Enabled = True
            frmGame.mnuItemEsci.Enabled = True
            frmGame.mnuItemNew.Enabled = False
            frmGame.mnuItemGo.Enabled = False
        Else
            ' Every seat folded: the banker takes the hand, and FlagBanco keeps the pot for the
            ' next hand.
            If NScartati = NPlayer Then
                Info = InfoWinBanco2
                frmInfo.Timer1.Interval = 3000
                frmInfo.ShowDialog()
                frmGame.btnGame.Visible = True
                frmGame.btnEsci.Visible = True
                frmGame.mnuGameTool.Enabled = True
                frmGame.mnuItemEsci.Enabled = True
                frmGame.mnuItemNew.Enabled = True
                frmGame.mnuItemGo.Enabled = False
                FlagBanco = True
            Else
                ' One seat left in the tournament. The loop stores the name of the last seat not
                ' eliminated, which here is the only one.
                If (NPlayer - NUsciti) = 1 Then
                    For X = 0 To NPlayer
                        If FlagUG(X) = False Then
                            VincitoreAssoluto = lbl(X).Text

                        End If
                    Next
                End If
                If (NPlayer - NScartati) = 1 Then
                    For X = 0 To NPlayer
                        If FlagSG(X) = False Then
                            Vincitore = lbl(X).Text
                        End If
                    Next
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Pays Banco to the first seat in index order that has not folded, then zeroes Banco, so any
    ''' later unfolded seat adds 0. Callers use it when the counts show a single remaining seat.
    ''' </summary>
    Public Sub VerificaPosta()
        Dim i As Integer
        For i = 0 To NPlayer
            If FlagSG(i) = False Then
                Pot(i) = Pot(i) + Banco
                Banco = 0
                frmGame.lblBanco.Text = Banco
                lblPot(i).Text = lblPot1 & " " & Pot(i)
                lblGame(i).Text = lblGameWin
                lblGame(i).Visible = True
                lblGame(i).ForeColor = Color.Orange
                lblGame(i).BringToFront()
            End If
        Next
    End Sub
    ''' <summary>
    ''' Shows a seat's card face by loading the image resource named after the card code. In
    ''' languages other than Italian, ranks 11–13 use the resource with "_en" appended. Right(Carta,
    ''' 2) is "11" for P11 but "P1" for P1, so low ranks never match. The two-second pause runs even
    ''' for inactive seats.
    ''' </summary>
    Public Sub ScopriCarta(ByVal N As Integer, ByVal Carta As String)
        Dim CartaScoperta As String
        CartaScoperta = Carta
        If FlagSG(N) = False And FlagUG(N) = False Then
            If DefaultLang <> "it-IT" Then
                Select Case Right(Carta, 2)
                    Case "11", "12", "13"
                        CartaScoperta = Carta & "_en"
                    Case Else

                End Select
            End If
            If frmGame.chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.ScopriCarta, AudioPlayMode.Background)
            End If
            imgCard(N).Image = CType(My.Resources.ResourceManager.GetObject(CartaScoperta), System.Drawing.Image)
        End If

        Application.DoEvents()
        Thread.Sleep(2000)
    End Sub
    ''' <summary>
    ''' Returns the seat index, as a string, of the highest rank in suit Segno among active seats,
    ''' or "" when there is none. When the highest is 13 and an active seat also holds rank 1, the
    ''' ace holder wins instead. Example: seat 2 with P13, seat 4 with P1 and seat 1 with P7 gives
    ''' "4".
    ''' </summary>
    Public Function MaxSeme(ByVal Segno As String, ByVal NGiocatori As Integer) As String
        'Massimo dei valori PL1, PL2, PL3, solo se 13 
        Dim TempSeme As String
        Dim P, PM2 As Integer
        Dim P1 As Integer
        Dim Asso As Boolean
        Dim Re As Boolean
        TempSeme = ""
        P = 0
        PM2 = 0
        Asso = False
        Re = False
        For K = 0 To NGiocatori
            If FlagUG(K) = False And FlagSG(K) = False Then
                If Left(Player(K), 1) = Segno Then
                    ' Mid(Player(K), 2, 2) takes the rank digits, whether one or two.
                    P = (CInt(Int(Mid(Player(K), 2, 2))))
                    If P > PM2 Then
                        PM2 = P
                        'Indice del Player
                        TempSeme = K
                    End If
                    If P = 1 Then
                        Asso = True
                        P1 = K
                    End If
                    If P = 13 Then
                        Re = True
                    End If
                End If
            End If
        Next
        If PM2 = 13 And Asso = True And Re = True Then
            TempSeme = P1
        End If
        MaxSeme = TempSeme
    End Function
    ''' <summary>
    ''' True only when active seats hold both rank 1 and rank 13 of the suit; otherwise the default
    ''' False is returned.
    ''' </summary>
    Public Function FlagAK(ByVal Segno As String, ByVal NGiocatori As Integer) As Boolean
        Dim P As Integer
        Dim Asso As Boolean
        Dim Re As Boolean
        P = 0
        Asso = False
        Re = False
        For K = 0 To NGiocatori
            If FlagUG(K) = False And FlagSG(K) = False Then
                If Left(Player(K), 1) = Segno Then
                    P = (CInt(Int(Mid(Player(K), 2, 2))))
                    If P = 1 Then
                        Asso = True
                    End If
                    If P = 13 Then
                        Re = True
                    End If
                End If
            End If
        Next
        If Asso = True And Re = True Then
            FlagAK = True
        End If
    End Function
    ''' <summary>
    ''' Turns every card face down and announces a play-off. The dialogs appear only once NLoop is
    ''' above 0 and at least three seats remain in the hand. With a -1 among the seats, InfoPlayOff
    ''' is shown and Info is left unchanged for the second dialog. Otherwise the round number is
    ''' shown, then the three names.
    ''' </summary>
    Public Sub ResetGame(ByVal LPlayer1 As Integer, ByVal LPlayer2 As Integer, ByVal LPlayer3 As Integer)
        Dim L As Integer
        For L = 0 To NPlayer
            CambiaCover(L)
        Next
        If NLoop > 0 Then
            If (NPlayer - NScartati) < 3 Then
                'Emeregenza controllo conteggio giocatori
            Else
                If LPlayer1 = -1 Or LPlayer2 = -1 Or LPlayer3 = -1 Then
                    Info = InfoPlayOff
                Else
                    Info = CStr(NLoop) & InfoLoopGame
                End If
                If frmGame.chkSound.Checked = True Then
                    My.Computer.Audio.Play(My.Resources.LoopGame, AudioPlayMode.Background)
                End If
                frmLoop.tmrLoop.Interval = 3000
                frmLoop.ShowDialog()
                If LPlayer1 = -1 Or LPlayer2 = -1 Or LPlayer3 = -1 Then
                Else
                    Info = InfoPlayerLoop & vbCrLf & lbl(LPlayer1).Text & vbCrLf & lbl(LPlayer2).Text & vbCrLf & lbl(LPlayer3).Text
                End If
                frmLoop.tmrLoop.Interval = 3000
                frmLoop.ShowDialog()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Awards Banco to seat Gi, after a card-flip animation and frmWin, but only if the seat is
    ''' active. In every case, the status and chip markers of all other seats are hidden. WinScore
    ''' is captured before Banco is moved and zeroed.
    ''' </summary>
    Public Sub Winner(ByVal Gi As Integer)
        If FlagSG(Gi) = False And FlagUG(Gi) = False Then
            If frmGame.chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.WinGame, AudioPlayMode.Background)
            End If
            Info = InfoWin & " " & lbl(Gi).Text & vbCrLf & vbCrLf & InfoComplimenti
            RuotaCarta(Gi)
            WinName = lbl(Gi).Text
            WinScore = CStr(Banco)
            WinImg = imgG(Gi).Image
            frmWin.tmrWin.Interval = 10000
            frmWin.ShowDialog()
            lblPot(Gi).Text = lblPot1 & (Pot(Gi) + Banco)
            Pot(Gi) = Pot(Gi) + Banco
            Banco = 0
            frmGame.lblBanco.Text = Banco
            imgRett(Gi).Visible = True
            lbl(Gi).Visible = True
            imgG(Gi).Visible = True
            lblPot(Gi).Visible = True
            lblGame(Gi).Text = lblGameWin
            lblGame(Gi).ForeColor = Color.Orange
            lblGame(Gi).Visible = True
            lblGame(Gi).BringToFront()
            imgCard(Gi).Visible = True
            lblChip(Gi).Visible = False
            imgChip(Gi).Visible = False
        End If
        For J As Integer = 0 To NPlayer
            If J <> Gi Then
                lblGame(J).Visible = False
                imgChip(J).Visible = False
                lblChip(J).Visible = False
            End If
        Next
    End Sub
    ''' <summary>
    ''' Plays a three-seat play-off. It deals a new deck, giving the first three shuffled cards to
    ''' LP1..LP3, then runs a betting round and raise matching among those three only. The reveal is
    ''' decided as in PartitaGame. Another three-suit tie recurses with the new best holders,
    ''' dealing a fresh deck at each level.
    ''' </summary>
    Public Sub LoopGame(ByVal LPartita As Integer, ByVal LPlayer1 As Integer, ByVal LPlayer2 As Integer, ByVal LPlayer3 As Integer)

        Dim Seme1, Seme2, Seme3 As String
        Dim x As Integer
        For x = 0 To NPlayer
            Bet(x) = 0
        Next
        LP1 = LPlayer1
        LP2 = LPlayer2
        LP3 = LPlayer3
        GeneraCard()
        ' The three seats take ShuffleCard(0), (1) and (2); LoopSeme later reads the suits from
        ' those same slots.
        Player(LP1) = ShuffleCard(0)
        Player(LP2) = ShuffleCard(1)
        Player(LP3) = ShuffleCard(2)
        For x = 0 To NPlayer
            ' Seats outside the play-off are hidden completely while it runs.
            If x = LP1 Or x = LP2 Or x = LP3 Then
                If FlagSG(x) = False And FlagUG(x) = False Then
                    imgRett(x).Visible = True
                    lbl(x).Visible = True
                    imgG(x).Visible = True
                    lblPot(x).Visible = True
                    lblGame(x).Text = lblGameGioco
                    lblGame(x).Visible = False
                    lblBet(x).Visible = False
                    lblChip(x).Visible = False
                End If
            Else
                imgRett(x).Visible = False
                lbl(x).Visible = False
                imgG(x).Visible = False
                lblPot(x).Visible = False
                lblBet(x).Visible = False
                lblChip(x).Visible = False
                imgChip(x).Visible = False
                lblGame(x).Visible = False
                imgCard(x).Visible = False
            End If
        Next
        If frmGame.chkSound.Checked = True Then
            My.Computer.Audio.Play(My.Resources.Mischia, AudioPlayMode.Background)
        End If
        Info = infomischio & vbCrLf & InfoAttendi
        Pulisci()
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        Rilancio = 0
        If FlagSG(LP1) = False And FlagUG(LP1) = False Then
            Turno(LP1, Player(LP1))
        End If
        If FlagSG(LP2) = False And FlagUG(LP2) = False Then
            Turno(LP2, Player(LP2))
        End If
        If FlagSG(LP3) = False And FlagUG(LP3) = False Then
            Turno(LP3, Player(LP3))
        End If
        If FlagSG(LP1) = False And FlagUG(LP1) = False Then
            AllineaRilanci(LP1)
        End If
        If FlagSG(LP2) = False And FlagUG(LP2) = False Then
            AllineaRilanci(LP2)
        End If
        If FlagSG(LP3) = False And FlagUG(LP3) = False Then
            AllineaRilanci(LP3)
        End If

        VerificaScartati()
        If NUsciti = (NPlayer - 1) Then
            VerificaPosta()
            Info = InfoWinTorneo & " " & VincitoreAssoluto & vbCrLf & InfoComplimenti
            If frmGame.chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.WinMatch, AudioPlayMode.Background)
            End If
            frmInfo.Timer1.Interval = 3000
            frmInfo.ShowDialog()
            frmGame.btnEsci.Visible = True
            frmGame.mnuGameTool.Enabled = True
            frmGame.mnuItemEsci.Enabled = True
            frmGame.mnuItemNew.Enabled = False
            frmGame.mnuItemGo.Enabled = False
            Exit Sub
        End If
        If NScartati = (NPlayer - 1) Then
            VerificaPosta()
            Info = InfoWin & " " & Vincitore
            If frmGame.chkSound.Checked = True Then
                My.Computer.Audio.Play(My.Resources.WinGame, AudioPlayMode.Background)
            End If
            frmInfo.Timer1.Interval = 3000
            frmInfo.ShowDialog()
            frmGame.btnEsci.Visible = True
            frmGame.btnGame.Visible = True
            frmGame.mnuGameTool.Enabled = True
            frmGame.mnuItemEsci.Enabled = True
            frmGame.mnuItemNew.Enabled = True
            frmGame.mnuItemGo.Enabled = False
            Exit Sub
        Else
            If NUsciti = NPlayer Then
                Info = InfoWinBanco
                frmInfo.Timer1.Interval = 3000
                frmInfo.ShowDialog()
                frmGame.btnEsci.Visible = True
                frmGame.mnuGameTool.Enabled = True
                frmGame.mnuItemEsci.Enabled = True
                frmGame.mnuItemNew.Enabled = False
                frmGame.mnuItemGo.Enabled = False
            Else
                ' All three folded: the banker takes the hand. FlagLoopSG stops the closing checks
                ' in PartitaGame, and FlagBanco carries the pot over.
                If FlagSG(LP1) = True And FlagSG(LP2) = True And FlagSG(LP3) = True Then
                    Info = InfoWinBanco2
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    frmGame.btnEsci.Visible = True
                    frmGame.mnuGameTool.Enabled = True
                    frmGame.mnuItemEsci.Enabled = True
                    frmGame.mnuItemNew.Enabled = False
                    frmGame.mnuItemGo.Enabled = False
                    FlagLoopSG = True
                    FlagBanco = True
                Else
                    ' The maxima are reset to -1 so LoopSeme sets only the suits that appear among
                    ' the three seats.
                    Rilancio = 0
                    PlayerMaxPietra = -1
                    PlayerMaxForbici = -1
                    PlayerMaxCarta = -1
                    'Loop Game
                    Info = InfoScopriCarte
                    frmInfo.Timer1.Interval = 3000
                    frmInfo.ShowDialog()
                    If FlagSG(LP1) = False And FlagUG(LP1) = False Then
                        ScopriCarta(LP1, Player(LP1))
                    End If
                    If FlagSG(LP2) = False And FlagUG(LP2) = False Then
                        ScopriCarta(LP2, Player(LP2))
                    End If
                    If FlagSG(LP3) = False And FlagUG(LP3) = False Then
                        ScopriCarta(LP3, Player(LP3))
                    End If
                    Seme1 = Left(ShuffleCard(0), 1)
                    Seme2 = Left(ShuffleCard(1), 1)
                    Seme3 = Left(ShuffleCard(2), 1)
                    LoopSeme(Seme1, Seme2, Seme3)
                    'Passerrella
                    If PlayerMaxPietra >= 0 Then
                        If FlagSG(PlayerMaxPietra) Then
                            NPietra = 0
                        End If
                    Else
                        NPietra = 0
                    End If
                    If PlayerMaxForbici >= 0 Then
                        If FlagSG(PlayerMaxForbici) Then
                            NForbici = 0
                        End If
                    Else
                        NForbici = 0
                    End If
                    If PlayerMaxCarta >= 0 Then
                        If FlagSG(PlayerMaxCarta) Then
                            Ncarta = 0
                        End If
                    Else
                        Ncarta = 0
                    End If
                    ' Same cycle as in PartitaGame, without the ace-and-king replay.
                    If NPietra > 0 And NForbici = 0 And Ncarta = 0 Then
                        Winner(PlayerMaxPietra)
                    End If
                    If NPietra = 0 And NForbici > 0 And Ncarta = 0 Then
                        Winner(PlayerMaxForbici)
                    End If
                    If NPietra = 0 And NForbici = 0 And Ncarta > 0 Then
                        Winner(PlayerMaxCarta)
                    End If
                    If NPietra > 0 And NForbici > 0 And Ncarta = 0 Then
                        Winner(PlayerMaxPietra)
                    End If
                    If NPietra > 0 And NForbici = 0 And Ncarta > 0 Then
                        Winner(PlayerMaxCarta)
                    End If
                    If NPietra = 0 And NForbici > 0 And Ncarta > 0 Then
                        Winner(PlayerMaxForbici)
                    End If
                    ' Still one card of each suit, so each seat is its suit's best holder and the
                    ' same three seats play again with new cards.
                    If NPietra > 0 And NForbici > 0 And Ncarta > 0 Then
                        If PlayerMaxPietra = -1 Then
                            LP1 = -1
                        Else
                            If FlagSG(PlayerMaxPietra) = False Then
                                LP1 = PlayerMaxPietra
                            Else
                                LP1 = -1
                            End If
                        End If
                        If PlayerMaxForbici = -1 Then
                            LP2 = -1
                        Else
                            If FlagSG(PlayerMaxForbici) = False Then
                                LP2 = PlayerMaxForbici
                            Else
                                LP2 = -1
                            End If
                        End If
                        If PlayerMaxCarta = -1 Then
                            LP3 = -1
                        Else
                            If FlagSG(PlayerMaxCarta) = False Then
                                LP3 = PlayerMaxCarta
                            Else
                                LP3 = -1
                            End If
                        End If

                        NLoop = NLoop + 1 'LoopGame
                        ResetGame(LP1, LP2, LP3)
                        'Verifica scartati e provvisoriamente uscita 
                        VerificaScartati()
                        If NUsciti = (NPlayer - 1) Then
                            VerificaPosta()
                            Info = InfoWinTorneo & " " & VincitoreAssoluto & vbCrLf & InfoComplimenti
                            If frmGame.chkSound.Checked = True Then
                                My.Computer.Audio.Play(My.Resources.WinMatch, AudioPlayMode.Background)
                            End If
                            frmInfo.Timer1.Interval = 3000
                            frmInfo.ShowDialog()
                            frmGame.btnEsci.Visible = True
                            frmGame.mnuGameTool.Enabled = True
                            frmGame.mnuItemEsci.Enabled = True
                            frmGame.mnuItemNew.Enabled = False
                            frmGame.mnuItemGo.Enabled = False
                            Exit Sub
                        End If
                        If NScartati = (NPlayer - 1) Then
                            VerificaPosta()
                            Info = InfoWin & " " & Vincitore
                            If frmGame.chkSound.Checked = True Then
                                My.Computer.Audio.Play(My.Resources.WinGame, AudioPlayMode.Background)
                            End If
                            frmInfo.Timer1.Interval = 3000
                            frmInfo.ShowDialog()
                            frmGame.btnEsci.Visible = True
                            frmGame.btnGame.Visible = True
                            frmGame.mnuGameTool.Enabled = True
                            frmGame.mnuItemEsci.Enabled = True
                            frmGame.mnuItemNew.Enabled = True
                            frmGame.mnuItemGo.Enabled = False
                            Exit Sub
                        End If
                        Rilancio = 0
                        LoopGame(LPartita, LP1, LP2, LP3)
                    End If
                    ' All three play-off seats have no chips left: the banker wins, and the pot
                    ' carries over.
                    If Pot(LP1) = 0 And Pot(LP2) = 0 And Pot(LP3) = 0 Then
                        Info = InfoWinBancoLoop
                        frmInfo.Timer1.Interval = 3000
                        frmInfo.ShowDialog()
                        frmGame.btnEsci.Visible = True
                        frmGame.mnuGameTool.Enabled = True
                        frmGame.mnuItemEsci.Enabled = True
                        frmGame.mnuItemNew.Enabled = False
                        frmGame.mnuItemGo.Enabled = False
                        FlagBanco = True
                    End If
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Counts suits among the three play-off seats that are still active, and records each suit's
    ''' best holder through MaxSemeLoop. The suit letters are passed in rather than read from
    ''' Player.
    ''' </summary>
    Public Sub LoopSeme(ByVal SLP1 As String, ByVal SLP2 As String, ByVal SLP3 As String)
        NPietra = 0
        NForbici = 0
        Ncarta = 0
        If FlagSG(LP1) = False And FlagUG(LP1) = False Then
            Select Case SLP1
                Case "P"
                    NPietra = NPietra + 1
                Case "F"
                    NForbici = NForbici + 1
                Case "C"
                    Ncarta = Ncarta + 1
                Case Else
                    MessageBox.Show("Caso non previsto", "AlviNo", MessageBoxButtons.OK)
            End Select
        End If
        If FlagSG(LP2) = False And FlagUG(LP2) = False Then
            Select Case SLP2
                Case "P"
                    NPietra = NPietra + 1
                Case "F"
                    NForbici = NForbici + 1
                Case "C"
                    Ncarta = Ncarta + 1
                Case Else
                    MessageBox.Show("Caso non previsto", "AlviNo", MessageBoxButtons.OK)
            End Select
        End If
        If FlagSG(LP3) = False And FlagUG(LP3) = False Then
            Select Case SLP3
                Case "P"
                    NPietra = NPietra + 1
                Case "F"
                    NForbici = NForbici + 1
                Case "C"
                    Ncarta = Ncarta + 1
                Case Else
                    MessageBox.Show("Caso non previsto", "AlviNo", MessageBoxButtons.OK)
            End Select
        End If
        If NPietra > 0 And MaxSemeLoop("P") <> "" Then
            PlayerMaxPietra = CInt(MaxSemeLoop("P"))
        End If
        If NForbici > 0 And MaxSemeLoop("F") <> "" Then
            PlayerMaxForbici = CInt(MaxSemeLoop("F"))
        End If
        If Ncarta > 0 And MaxSemeLoop("C") <> "" Then
            PlayerMaxCarta = CInt(MaxSemeLoop("C"))
        End If
    End Sub
    ''' <summary>
    ''' Same rule as MaxSeme, checked over LP1, LP2 and LP3 only. The Integer seat index is
    ''' converted to String on return, and "" means no active holder.
    ''' </summary>
    Public Function MaxSemeLoop(ByVal Segno As String) As String
        'Massimo dei valori PL1, PL2, PL3, solo se 13 
        Dim P, PM2 As Integer
        Dim P1 As Integer
        Dim Asso, Re As Boolean
        P = 0
        PM2 = 0
        MaxSemeLoop = ""
        Asso = False
        Re = False
        If Left(Player(LP1), 1) = Segno And FlagSG(LP1) = False And FlagUG(LP1) = False Then
            P = (CInt(Int(Mid(Player(LP1), 2, 2))))
            If P > PM2 Then
                PM2 = P
                MaxSemeLoop = LP1
            End If
            If P = 1 Then
                Asso = True
                P1 = LP1
            End If
            If P = 13 Then
                Re = True
            End If
        End If
        If Left(Player(LP2), 1) = Segno And FlagSG(LP2) = False And FlagUG(LP2) = False Then
            P = (CInt(Int(Mid(Player(LP2), 2, 2))))
            If P > PM2 Then
                PM2 = P
                MaxSemeLoop = LP2
            End If
            If P = 1 Then
                Asso = True
                P1 = LP2
            End If
            If P = 13 Then
                Re = True
            End If
        End If
        If Left(Player(LP3), 1) = Segno And FlagSG(LP3) = False And FlagUG(LP3) = False Then
            P = (CInt(Int(Mid(Player(LP3), 2, 2))))
            If P > PM2 Then
                PM2 = P
                MaxSemeLoop = LP3
            End If
            If P = 1 Then
                Asso = True
                P1 = LP3
            End If
            If P = 13 Then
                Re = True
            End If
        End If

        If PM2 = 13 And Asso = True And Re = True Then
            MaxSemeLoop = P1
        End If
    End Function
    ''' <summary>
    ''' Announces an ace-and-king round. It covers every card and builds InfoLN as " / name" for
    ''' each active seat whose card starts with Simbolo. With two such seats, A and C, this gives "
    ''' / A / C". It then shows two frmLoop dialogs and clears the stake display.
    ''' </summary>
    Public Sub LoopNumber()
        Dim Z As Integer
        For Z = 0 To NPlayer
            CambiaCover(Z)
        Next
        InfoLN = ""
        For K = 0 To NPlayer
            If FlagLoopNumber Then
                If FlagUG(K) = False And FlagSG(K) = False Then
                    If Simbolo = (Mid(Player(K), 1, 1)) Then
                        InfoLN = InfoLN & " / " & lbl(K).Text
                    End If
                End If
            End If
        Next
        Info = InfoLoopNumberGame
        If frmGame.chkSound.Checked = True Then
            My.Computer.Audio.Play(My.Resources.Numeric_Loop, AudioPlayMode.Background)
        End If
        frmLoop.tmrLoop.Interval = 3000
        frmLoop.ShowDialog()
        Info = InfoPlayerLoop & InfoLN
        frmLoop.tmrLoop.Interval = 3000
        frmLoop.ShowDialog()
        Pulisci()
    End Sub
    ''' <summary>
    ''' Clears the stake and chip displays of all ten seats. A status label showing the fold text is
    ''' kept, so folded seats stay marked.
    ''' </summary>
    Public Sub Pulisci()
        Dim i As Integer
        For i = 0 To 9
            lblBet(i).Text = ""
            lblChip(i).Text = ""
            imgChip(i).Visible = False
            If lblGame(i).Text <> lblGameScarto Then
                lblGame(i).Text = ""
            End If
        Next
    End Sub

    ''' <summary>
    ''' Flip animation for the winning card. Each step mirrors the image horizontally, then applies
    ''' Rotate180FlipX; together these equal a half turn. Twenty pairs make an even number of half
    ''' turns, so the image ends in its starting orientation after about two seconds (40 × 50 ms).
    ''' </summary>
    Private Sub RuotaCarta(ByVal Gi As Integer)
        Dim tempo As Integer = 50
        Dim max As Integer = 20
        For i As Integer = 1 To max
            imgCard(Gi).Image.RotateFlip(RotateFlipType.RotateNoneFlipX)
            imgCard(Gi).Refresh()
            Thread.Sleep(tempo)
            imgCard(Gi).Image.RotateFlip(RotateFlipType.Rotate180FlipX)
            imgCard(Gi).Refresh()
            Thread.Sleep(tempo)
        Next
    End Sub
    ''' <summary>
    ''' Picks a random line from the names resource, using the English list when DefaultLang is
    ''' "en". Int(i * Rnd()) gives 0 to i - 1, a valid index into the split array.
    ''' </summary>
    Public Function GeneraNomi(ByVal K As Integer) As String
        Dim i, randomNext As Integer
        Dim Item() As String
        Randomize()
        Select Case DefaultLang
            Case "en"
                i = Split(My.Resources.Nomi_en, vbLf).Count
                Item = Split(My.Resources.Nomi_en, vbLf)
            Case Else
                i = Split(My.Resources.Nomi, vbLf).Count
                Item = Split(My.Resources.Nomi, vbLf)
        End Select

        randomNext = CInt(Int(i * Rnd()))
        GeneraNomi = Item(randomNext)
    End Function
    ''' <summary>
    ''' Chooses one of four backgrounds at random, then replaces it on fixed month and day pairs.
    ''' Last, it replaces it on the day that easter_calc.EasterDate gives for the current year; that
    ''' check runs last, so it takes precedence.
    ''' </summary>
    Public Sub SetImgBackground()
        Dim actualMonth, actualDay As String
        Dim x As Integer = 4
        Randomize()
        Dim ch As Integer = CInt(Int(x * Rnd() + 1))
        Select Case ch
            Case 1
                frmGame.BackgroundImage = My.Resources.Ambiente
            Case 2
                frmGame.BackgroundImage = My.Resources.Ambiente2
            Case 3
                frmGame.BackgroundImage = My.Resources.Ambiente3
            Case 4
                frmGame.BackgroundImage = My.Resources.Ambiente4
            Case Else
                MessageBox.Show("Caso non previsto!")
        End Select
        ' Month and day are kept as strings; Select Case compares them with the integer cases
        ' through VB conversion.
        actualMonth = CStr(Now.Month)
        actualDay = CStr(Now.Day)
        Select Case actualMonth
            Case 1 ' gennaio
                Select Case actualDay
                    Case 1 'capodanno
                        frmGame.BackgroundImage = My.Resources.AmbienteCapodanno
                    Case 6 'Epifania
                        frmGame.BackgroundImage = My.Resources.AmbienteBefana
                End Select
            Case 4 ' Aprile
                Select Case actualDay
                    Case 1 'aprile fish
                        frmGame.BackgroundImage = My.Resources.AmbienteFish
                End Select
            Case 8 'agosto
                Select Case actualDay
                    Case 15
                        frmGame.BackgroundImage = My.Resources.AmbienteFerragosto
                End Select
            Case 10
                Select Case actualDay
                    Case 31
                        frmGame.BackgroundImage = My.Resources.AmbienteHalloween
                End Select
            Case 12
                Select Case actualDay
                    Case 25
                        frmGame.BackgroundImage = My.Resources.AmbienteXMas
                End Select
        End Select
        Select Case actualMonth
            Case easter_calc.EasterDate(Now.Year, easter_calc.CalendarType.Gregorian).Month
                Select Case actualDay
                    Case easter_calc.EasterDate(Now.Year, easter_calc.CalendarType.Gregorian).Day
                        frmGame.BackgroundImage = My.Resources.AmbienteEaster
                End Select
        End Select
    End Sub
    ''' <summary>
    ''' Shows the chosen card back on seat NN and on the cover preview. A Cover value outside "0" to
    ''' "9" leaves both images as they were.
    ''' </summary>
    Public Sub CambiaCover(ByVal NN As Integer)
        If IsNothing(Cover) Then
            Cover = "0"
        End If
        Select Case Cover
            Case "0"
                imgCard(NN).Image = My.Resources.cover_logo
                frmGame.imgCover.Image = My.Resources.cover_logo
            Case "1"
                imgCard(NN).Image = My.Resources.cover6
                frmGame.imgCover.Image = My.Resources.cover6
            Case "2"
                imgCard(NN).Image = My.Resources.cover7
                frmGame.imgCover.Image = My.Resources.cover7
            Case "3"
                imgCard(NN).Image = My.Resources.cover9
                frmGame.imgCover.Image = My.Resources.cover9
            Case "4"
                imgCard(NN).Image = My.Resources.cover8
                frmGame.imgCover.Image = My.Resources.cover8
            Case "5"
                imgCard(NN).Image = My.Resources.cover5
                frmGame.imgCover.Image = My.Resources.cover5
            Case "6"
                imgCard(NN).Image = My.Resources.cover3
                frmGame.imgCover.Image = My.Resources.cover3
            Case "7"
                imgCard(NN).Image = My.Resources.cover10
                frmGame.imgCover.Image = My.Resources.cover10
            Case "8"
                imgCard(NN).Image = My.Resources.cover4
                frmGame.imgCover.Image = My.Resources.cover4
            Case "9"
                imgCard(NN).Image = My.Resources.cover2
                frmGame.imgCover.Image = My.Resources.cover2
        End Select
    End Sub
    ''' <summary>
    ''' Maps the setting "english" to the culture name "en"; any other value gives "it-IT".
    ''' </summary>
    Public Function LangVerify(ByVal langDef As String) As String
        Select Case langDef
            Case "english"
                Return "en"
            Case Else
                Return "it-IT"
        End Select
    End Function
    ''' <summary>
    ''' Sets the UI culture from DefaultLang, so ResourceManager returns the frmGame strings for
    ''' that culture. DefaultLang must be set before this runs, because CultureInfo throws on
    ''' Nothing.
    ''' </summary>
    Public Sub LangString()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(DefaultLang)
        Dim RSM As Resources.ResourceManager = New Resources.ResourceManager("ValdeVan.frmGame", GetType(frmGame).Assembly)
        InfoWinTorneo = RSM.GetString("InfoWinTorneo")
        InfoComplimenti = RSM.GetString("InfoComplimenti")
        InfoWin = RSM.GetString("InfoWin")
        InfoWinBanco = RSM.GetString("InfoWinBanco")
        MsgChangeCard = RSM.GetString("MsgChangeCard")
        MsgTitle = RSM.GetString("MsgTitle")
        InfoChangeCard = RSM.GetString("InfoChangeCard")
        InfoScopriCarte = RSM.GetString("InfoScopriCarte")
        InfoPersoTorneo1 = RSM.GetString("InfoPersoTorneo1")
        InfoPersoTorneo2 = RSM.GetString("InfoPersoTorneo2")
        InfoPersoPartita = RSM.GetString("InfoPersoPartita")
        InputBox1 = RSM.GetString("InputBox1")
        InputBox2 = RSM.GetString("InputBox2")
        InputBox3 = RSM.GetString("InputBox3")
        lblBet1 = RSM.GetString("lblBet1")
        lblGameScarto = RSM.GetString("lblGameScarto")
        InfoPuntata = RSM.GetString("InfoPuntata")
        InfoPuntata2 = RSM.GetString("InfoPuntata2")
        lblGameGioco = RSM.GetString("lblGameGioco")
        lblPot1 = RSM.GetString("lblPot1")
        lblGameRilancio = RSM.GetString("lblGameRilancio")
        lblPunto = RSM.GetString("lblPunto")
        MsgPuntata = RSM.GetString("MsgPuntata")
        InfoScartato = RSM.GetString("InfoScartato")
        InfoWinBanco2 = RSM.GetString("InfoWinBanco2")
        lblGameWin = RSM.GetString("lblGameWin")
        InfoPlayOff = RSM.GetString("InfoPlayOff")
        InfoLoopGame = RSM.GetString("InfoLoopGame")
        InfoLoopNumberGame = RSM.GetString("InfoLoopNumberGame")
        InfoPlayerLoop = RSM.GetString("InfoPlayerLoop")
        infomischio = RSM.GetString("infomischio")
        InfoAttendi = RSM.GetString("InfoAttendi")
        InfoWinBancoLoop = RSM.GetString("InfoWinBancoLoop")
        MsgTermina = RSM.GetString("MsgTermina")
        msgRiavvio = RSM.GetString("msgRiavvio")
        lblMe1 = RSM.GetString("lblMe1")
        lblMe2 = RSM.GetString("lblMe2")
        lblMe3 = RSM.GetString("lblMe3")
        lblValuta = RSM.GetString("lblValuta")
    End Sub
    ''' <summary>
    ''' Same pattern as LangString, for the frmAlviNoSlot texts.
    ''' </summary>
    Public Sub LangStringSlot()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(DefaultLang)
        Dim RSMSlot As Resources.ResourceManager = New Resources.ResourceManager("ValdeVan.frmAlviNoSlot", GetType(frmAlviNoSlot).Assembly)
        lblInfo1 = RSMSlot.GetString("lblInfo1")
        lblInfo2 = RSMSlot.GetString("lblInfo2")
        lblInfo3 = RSMSlot.GetString("lblInfo3")
        lblInfo4 = RSMSlot.GetString("lblInfo4")
        lblInfo5 = RSMSlot.GetString("lblInfo5")
        lblInfo6 = RSMSlot.GetString("lblInfo6")
        lblInfo7 = RSMSlot.GetString("lblInfo7")
        lblInfo8 = RSMSlot.GetString("lblInfo8")
        lblInfo9 = RSMSlot.GetString("lblInfo9")
        lblInfo10 = RSMSlot.GetString("lblInfo10")
        lblInfo11 = RSMSlot.GetString("lblInfo11")
        lblInfo12 = RSMSlot.GetString("lblInfo12")
    End Sub
    ''' <summary>
    ''' Loads the frmMain texts; the resource key msgTitle is stored in msgTitleSlot.
    ''' </summary>
    Public Sub LangStringMain()
        System.Threading.Thread.CurrentThread.CurrentUICulture = New System.Globalization.CultureInfo(DefaultLang)
        Dim RSMMain As Resources.ResourceManager = New Resources.ResourceManager("ValdeVan.frmMain", GetType(frmMain).Assembly)
        msgLicense = RSMMain.GetString("msgLicense")
        msgTitleSlot = RSMMain.GetString("msgTitle")

    End Sub
    ''' <summary>
    ''' Resets the ten seat displays and the frmGame controls before a new setup, including emptying
    ''' both combo boxes and removing the background.
    ''' </summary>
    Public Sub PulisciFrm()
        For K As Integer = 0 To 9
            lbl(K).Text = ""
            imgCard(K).Visible = False
            lblChip(K).Visible = False
            imgRett(K).Visible = False
            lblBet(K).Text = ""
            lblPot(K).Text = ""
            lblGame(K).Text = ""
        Next
        frmGame.btnEsci.Visible = False
        frmGame.btnGame.Visible = False
        frmGame.gboGame.Visible = False
        frmGame.cboPlayer.Items.Clear()
        frmGame.cboPosta.Items.Clear()
        frmGame.BackgroundImage = Nothing
    End Sub
    ''' <summary>
    ''' Takes an ante of 10 from each active seat with at least 10 chips and adds it to Banco.
    ''' Example: pot 45 becomes 35, and Banco gains 10. Other seats are hidden and their fold flag
    ''' is cleared, and a seat with no chips is marked as out of the tournament.
    ''' </summary>
    Public Sub PuntataIniziale()
        Dim i As Integer
        For i = 0 To NPlayer
            If FlagUG(i) = False And FlagSG(i) = False And Pot(i) >= 10 Then
                If frmGame.chkSound.Checked = True Then
                    My.Computer.Audio.Play(My.Resources.Puntata, AudioPlayMode.Background)
                End If
                frmInfo.Timer1.Interval = 3000
                lblChip(i).Text = 10
                lblChip(i).Visible = True
                imgChip(i).Visible = True
                Banco = Banco + 10
                Pot(i) = Pot(i) - 10
                lblPot(i).Text = lblPot1 & " " & Pot(i)
                frmGame.lblBanco.Text = Banco
                lblPot(i).BringToFront()
                lblGame(i).BringToFront()
                lbl(i).BringToFront()
                frmGame.Refresh()
            Else
                lblChip(i).Visible = False
                imgChip(i).Visible = False
                imgRett(i).Visible = False
                lblPot(i).Visible = False
                FlagSG(i) = False
                If Pot(i) <= 0 Then
                    FlagUG(i) = True
                    FlagSG(i) = True
                End If

            End If
        Next
        ' Once every seat has paid, the ante chip markers are hidden again.
        For i = 0 To NPlayer
            frmInfo.Timer1.Interval = 500
            lblChip(i).Visible = False
            imgChip(i).Visible = False
        Next
    End Sub
End Module
