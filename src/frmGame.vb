' Drives the game table window: on load it translates the controls, checks the license serial and
' then sets up the options panel in full, blocked or limited mode. The Go button reads the chosen
' player count and stake, shows one seat per player with an avatar and a starting pot, shows two
' timed info dialogs and then starts a round through PartitaGame. The Game button restarts a round
' on the seats Go prepared, keeping hidden any seat whose FlagUG is set. Counters, flags, pots and
' the control arrays lbl, imgG and lblPot are shared module state, so Load must run before either
' button.
Imports System.Globalization
Imports System.Math
Imports System.Resources
Imports System.Threading
Partial Public Class frmGame
    Inherits System.Windows.Forms.Form

#Region "Attributi"
    Dim rs As Resizer = New Resizer()
#End Region

    ''' <summary>
    ''' InitializeComponent must run first, because the Load handler and both buttons use the
    ''' controls and control arrays it creates.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Metodi"
    'Avvio di Form
    Private Sub form_load(sender As Object, e As EventArgs) Handles Me.Load
        PulisciFrm()
        ' The main menu form is hidden while the table is open and is shown again by the Exit
        ' button.
        frmMain.Hide()
        Me.Refresh()
        ' GetValue returns Nothing when the key or value is missing, and LangVerify turns that
        ' result into the culture name used below.
        DefaultLang = LangVerify(My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Settings", "LANG", Nothing))
        ' The UI culture is set before the ResourceManager lookups, so each GetString call returns
        ' the text for the chosen language.
        Thread.CurrentThread.CurrentUICulture = New CultureInfo(DefaultLang)
        '# Assegna il testo ai controlli
        Dim rm As ResourceManager = New ResourceManager("ValdeVan.frmGame", GetType(frmGame).Assembly)
        Me.Text = rm.GetString("this.text")
        mnuItemLicenza.Text = rm.GetString("mnuItemLicenza.Text")
        btnGame.Text = rm.GetString("btnGame.Text")
        mnuGame.Text = rm.GetString("mnuGame.Text")
        mnuGameHelp.Text = rm.GetString("mnuGameHelp.Text")
        lblPosta.Text = rm.GetString("lblPosta.Text")
        mnuItemEsci.Text = rm.GetString("mnuItemEsci.Text")
        mnuItemOption.Text = rm.GetString("mnuItemOption.Text")
        btnGo.Text = rm.GetString("btnGo.Text")
        lblPlayer.Text = rm.GetString("lblPlayer.Text")
        lblAvatar.Text = rm.GetString("lblAvatar.Text")
        lblCover.Text = rm.GetString("lblCover.Text")
        btnEsci.Text = rm.GetString("btnEsci.Text")
        mnuItemNew.Text = rm.GetString("mnuItemNew.Text")
        mnuItemAbout.Text = rm.GetString("mnuItemAbout.Text")
        mnuItemHelp.Text = rm.GetString("mnuItemHelp.Text")
        mnuItemCover.Text = rm.GetString("mnuItemCover.Text")
        mnuGameTool.Text = rm.GetString("mnuGameTool.Text")
        lblNome.Text = rm.GetString("lblNome.Text")
        mnuItemGo.Text = rm.GetString("mnuItemGo.Text")
        mnuItemLingua.Text = rm.GetString("mnuItemLingua.Text")
        mnuItemIta.Text = rm.GetString("mnuItemIta.Text")
        mnuItemEng.Text = rm.GetString("mnuItemEng.Text")
        mnuItemAvatar.Text = rm.GetString("mnuItemAvatar.Text")
        mnuItemScore.Text = rm.GetString("mnuItemScore.Text")
        ' LangString runs after the culture switch, so whatever it reads also follows the selected
        ' language.
        LangString()
        'Stringhe per la protezione
        Dim appName As String = "Loop"
        Dim appLicense As String = CStr(256)
        'Recupera le informazioni dal file License.ini
        Dim ini As FileIni = New FileIni(Application.StartupPath & "\License.ini")
        ini.Carica()
        ' The Username, Serial and ActivationID values are read from the [License] group of
        ' License.ini next to the executable.
        Dim username As String = ini.GetGruppoByNome("[License]").GetChiaveByNome("Username").Valore
        Dim serialN As String = ini.GetGruppoByNome("[License]").GetChiaveByNome("Serial").Valore
        ActivationID = ini.GetGruppoByNome("[License]").GetChiaveByNome("ActivationID").Valore
        ' When no ActivationID is stored, one is built from the same fixed prefix and this
        ' machine's address.
        If ActivationID = "" Then
            ActivationID = "CCG-" + getMacAddress()
        End If
        Dim uuid As String = getMacAddress()
        'Elabora le informazioni recuperate con una funzione hush per poter effettuare un confronto
        Dim ohash As String = GetHash(username)
        ' This hash uses the address read at run time, not the stored ActivationID, so the
        ' expected serial depends on the machine the program runs on.
        Dim aHash As String = GetHash("CCG-" + uuid)
        Dim pHash As String = GetHash(appName)
        Dim lHash As String = GetHash(appLicense)
        ' The four hashes are joined and hashed again, so changing the user name, address, app
        ' name or license string gives a different serial.
        Dim sHash As String = GetHash(ohash + aHash + pHash + lHash)
        'Genera il serial numero convertendolo dal esadecimale(hush) in decimale
        sHash = FormatKeyCode(sHash, 4)
        ' The comparison is an exact string match against the Serial value from the ini file, so
        ' any difference in formatting counts as unlicensed.
        If sHash = serialN Then
            gboInput.Visible = True
            Me.Text = "Loop"
            ' A valid license resets the loop and match counters and all flags, so each game
            ' starts from zero.
            NLoop = 0
            NLoopOld = 0
            PartitaAttuale = 0
            PartitaAttualeOld = 0
            FlagSG(0) = False
            FlagUG(0) = False
            ' Slots 1 to 9 are filled with player counts 1 to 9 and stakes 100 to 900, and each
            ' seat label gets a generated name with carriage returns removed.
            For i As Integer = 1 To 9
                cboPlayer.Items.Add(i)
                cboPosta.Items.Add(i * 100)
                FlagSG(i) = False
                FlagUG(i) = False
                lbl(i).Text = GeneraNomi(i)
                lbl(i).Text = Replace(GeneraNomi(i), vbCr, "")
            Next
            ' 1000 is added after the loop, so the stake list holds ten entries from 100 to 1000.
            cboPosta.Items.Add(1000)
            ' Item 3 of the player list is 4 and item 4 of the stake list is 500, which are the
            ' default selections.
            cboPlayer.Text = cboPlayer.Items.Item(3)
            cboPosta.Text = cboPosta.Items.Item(4)
        Else
            ' When ExpireTrialVerify returns True, the options panel is hidden and the
            ' registration form is shown, with the table minimized and the tools menu disabled.
            If ExpireTrialVerify() Then
                Me.Text = lblMe1
                gboInput.Visible = False
                'Visualizza il form con la richiesta della registrazione
                frmRegister.Show()
                Me.WindowState = FormWindowState.Minimized
                mnuGameTool.Enabled = False
            Else
                'Se la versione Trial è scaduta mostro il form ridotto ad un solo dealer
                'e con tutti gli elementi non più modificabili
                Me.Text = lblMe2 & " " & DRes & " " & lblMe3
                ' In this branch the table stays playable, but with both combos locked.
                gboInput.Visible = True
                NLoop = 0
                NLoopOld = 0
                PartitaAttuale = 0
                PartitaAttualeOld = 0
                FlagSG(0) = False
                FlagUG(0) = False
                For i As Integer = 1 To 9
                    cboPlayer.Items.Add(i)
                    cboPosta.Items.Add(i * 100)
                    FlagSG(i) = False
                    FlagUG(i) = False
                    lbl(i).Text = GeneraNomi(i)
                    lbl(i).Text = Replace(GeneraNomi(i), vbCr, "")
                Next
                ' With both combos locked, the fixed choices are item 1 of the players list (2
                ' players) and item 0 of the stake list (100); 1000 is never added here.
                cboPlayer.Enabled = False
                cboPosta.Enabled = False
                cboPlayer.Text = cboPlayer.Items.Item(1)
                cboPosta.Text = cboPosta.Items.Item(0)
            End If
        End If
    End Sub
    'Pulsante Go(Conferma parametri)
    Private Sub btnGo_Click(sender As Object, e As EventArgs)
        Me.Refresh()
        gboCommand.Visible = True
        gboGame.Visible = True
        ' An empty name field is replaced so the human seat label never shows blank.
        If txtNome.Text = "" Then txtNome.Text = "Anonymous"
        lblG1.Text = txtNome.Text
        gboInput.Visible = False
        ' Left takes at most four characters of the stake text, for example "1000" gives 1000 and
        ' "500" gives 500.
        Posta = CInt(Microsoft.VisualBasic.Left(cboPosta.Text, 4))
        SetImgBackground()
        Banco = 0
        FlagBanco = False
        FlagLoopSG = False
        ' NPlayer gets the selected count through implicit conversion from the combo text.
        NPlayer = cboPlayer.Text
        ' Seats after NPlayer are hidden; for example, with 4 players, seats 5 to 9 are hidden and
        ' seats 0 to 4 are shown in the next loop.
        For i As Integer = NPlayer + 1 To 9
            lbl(i).Visible = False
            imgG(i).Visible = False
        Next
        For i As Integer = 0 To NPlayer
            imgRett(i).Visible = True
            lbl(i).Visible = True
            ' Names ending in any of these letters or pairs get the even-numbered image set, and
            ' all other names get the odd-numbered set.
            If lbl(i).Text.Last = "a" Or lbl(i).Text.Last = "e" Or lbl(i).Text.EndsWith("the") Or
                lbl(i).Text.EndsWith("ey") Or lbl(i).Text.EndsWith("ne") Or lbl(i).Text.EndsWith("es") Or
                lbl(i).Text.EndsWith("th") Or lbl(i).Text.EndsWith("te") Or lbl(i).Text.EndsWith("et") Or
                lbl(i).Text.EndsWith("ly") Then
                ' Seat 0 is skipped in both sets, so its image stays as it was. For seat n the
                ' image is G(2n+2) or G(2n+1), but if that is the avatar the human picked, G2 or
                ' G1 is used instead so the avatar never appears twice.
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
            ' Each seat starts with a pot equal to the chosen stake and no bet placed.
            Pot(i) = Posta
            Bet(i) = 0
            lblPot(i).Text = lblPot1
            lblPot(i).Visible = True
            imgCard(i).Visible = True
            ' Clearing FlagUG puts every shown seat back in play; the Game button later uses it to
            ' decide which seats stay hidden.
            FlagUG(i) = False

            CambiaCover(i)
        Next
        Info = InfoPuntata2
        ' The timer interval is set before each modal dialog. ShowDialog blocks until the dialog
        ' closes, so the shuffle message and PartitaGame come only after the first notice.
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        If chkSound.Checked = True Then
            My.Computer.Audio.Play(My.Resources.Mischia, AudioPlayMode.Background)
        End If
        ' Info is set before the dialog opens, because frmInfo shows whatever Info holds at that
        ' moment.
        Info = infomischio & vbCrLf & InfoAttendi
        Pulisci()
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        ' PartitaGame runs only after both dialogs have closed and Pulisci has cleared the table.
        PartitaGame()
    End Sub
    'Pulsante Game(Reset del game)
    Private Sub btnGame_Click(sender As Object, e As EventArgs) Handles btnGame.Click
        NLoop = 0
        ' The loop counter is reset before ResetGame so a new game starts counting from zero.
        ResetGame(LP1, LP2, LP3)
        ' Seats 0 up to the selected count are reset; seats flagged with FlagUG stay hidden and
        ' get FlagSG set, so they are left out of the new game.
        For i As Integer = 0 To CInt(cboPlayer.Text)
            FlagSG(i) = False
            If FlagUG(i) = False Then
                lbl(i).Visible = True
                imgG(i).Visible = True
                lblPot(i).Visible = True
                lblBet(i).Visible = False
                imgCard(i).Visible = True
                imgRett(i).Visible = True
                CambiaCover(i)
            Else
                FlagSG(i) = True
                imgRett(i).Visible = False
                lbl(i).Visible = False
                imgG(i).Visible = False
                lblPot(i).Visible = False
                lblBet(i).Visible = False
                imgCard(i).Visible = False
            End If
            ' Chip labels and images are hidden for every seat in the range, whether or not the
            ' seat is still in play.
            lblChip(i).Visible = False
            imgChip(i).Visible = False
        Next
        gboScore.Visible = False
        Info = InfoPuntata2
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        If chkSound.Checked = True Then
            My.Computer.Audio.Play(My.Resources.Mischia, AudioPlayMode.Background)
        End If
        Info = infomischio & vbCrLf & InfoAttendi
        Pulisci()
        frmInfo.Timer1.Interval = 3000
        frmInfo.ShowDialog()
        PartitaGame()
    End Sub
    'Pulsante Chiudi
    Private Sub btnEsci_Click(sender As Object, e As EventArgs) Handles btnEsci.Click
        Dim si As Integer = MessageBox.Show(MsgTermina, MsgTitle, MessageBoxButtons.YesNo)
        ' A value of 6 is DialogResult.Yes, so only a Yes answer closes the table.
        If si = 6 Then
            gboScore.Visible = False
            ' The main form is shown before Close because Load hid it; without this step no window
            ' would remain visible.
            frmMain.Show()
            Me.Close()
        End If
    End Sub
    'CheckBox suono On/Off
    Private Sub chkSound_CheckedChanged(sender As Object, e As EventArgs) Handles chkSound.CheckedChanged
        ' Only the icon changes here; the shuffle sound checks chkSound.Checked each time it would
        ' play.
        If chkSound.Checked Then
            imgSound.Image = My.Resources.Audio_on
        Else
            imgSound.Image = My.Resources.Audio_off
        End If
    End Sub

#End Region

End Class
