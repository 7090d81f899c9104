Imports System.Globalization
Imports System.Resources
''' <summary>
''' One test for each job of the program, driven through its own windows as a player drives them.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Builds a ResourceManager over the program's assembly for the form's resources and reads the
    ''' key in the named culture, so a test can compare on-screen text with what a given language
    ''' should show, whatever language is current.
    ''' </summary>
    Private Shared Function Resx(ByVal form As String, ByVal key As String, ByVal culture As String) As String
        Return New ResourceManager("ValdeVan." & form, GetType(frmMain).Assembly).GetString(key, New CultureInfo(culture))
    End Function

    ''' <summary>
    ''' Looks an image up by name in the program's resources; callers compare it with SameArt, which
    ''' checks only the top-left pixel of the two bitmaps.
    ''' </summary>
    Private Shared Function Art(ByVal name As String) As Image
        Return ValdeVan.My.Resources.ResourceManager.GetObject(name)
    End Function

    <Fact>
    Public Sub Start_OpensTheMainWindowInTheStoredLanguage()
        FreshRegistry()
        ' The language is written before frmMain is constructed and shown, so the form's start-up
        ' reads it from the registry rather than falling back to the default.
        ValdeVan.My.Computer.Registry.SetValue(Settings, "LANG", "english")
        Using main As New frmMain()
            main.Show()
            Assert.Equal("Loop", main.Text)
            ' LangVerify maps the stored "english" to "en", as LangVerify_OnlyEnglishIsEnglish
            ' checks.
            Assert.Equal("en", DefaultLang)
            Assert.Equal(Resx("frmMain", "msgLicense", "en"), msgLicense)
            ' Checking that the text differs from the Italian resource proves the message was
            ' switched, not merely equal to a text both languages share.
            Assert.NotEqual(Resx("frmMain", "msgLicense", "it-IT"), msgLicense)
        End Using
    End Sub

    <Fact>
    Public Sub OpenGame_InTheTrial_LocksTwoOpponentsAndAStakeOf100()
        FreshRegistry()
        AtTheTable(
            Sub()
                ' The title joins lblMe2, the days left in the trial and lblMe3; a fresh registry
                ' gives 30 days, the count Trial_RunsThirtyDaysFromTheFirstStart pins.
                Assert.Equal(lblMe2 & " 30 " & lblMe3, Game.Text)
                Assert.True(Game.gboInput.Visible)
                Assert.Equal("2", Game.cboPlayer.Text)
                Assert.Equal("100", Game.cboPosta.Text)
                Assert.False(Game.cboPlayer.Enabled)
                Assert.False(Game.cboPosta.Enabled)
                ' The name list is split on line feeds, and all nine opponent labels, not just the
                ' two seats in play, must carry one of its names.
                Dim names() As String = Split(ValdeVan.My.Resources.Nomi, vbLf)
                For i As Integer = 1 To 9
                    Assert.Contains(lbl(i).Text, names)
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub PlayHand_PaysTheWholeBankToOneWinner()
        FreshRegistry()
        AfterAWonHand(DialogResult.Yes,
            Sub(player)
                ' The Punter adds a notice only when a visible frmInfo shows a new text, so a
                ' count of one means the InfoPuntata2 notice appeared once in this hand.
                Assert.Equal(1, player.Notices.Where(Function(n) n = InfoPuntata2).Count())
                Assert.NotEmpty(player.Questions)
                Assert.All(player.Questions, Sub(title) Assert.Equal(MsgTitle, title))
                ' AfterAWonHand clears txtNome first, so seat 0 takes the fallback name.
                Assert.Equal("Anonymous", lbl(0).Text)
                Assert.Equal(2, NPlayer)
                AssertMoneyKept()
                ' The range 0 to NPlayer covers seat 0 and both opponents, and exactly one of them
                ' must show the win text.
                Assert.Single(Enumerable.Range(0, NPlayer + 1).Where(Function(i) lblGame(i).Visible AndAlso lblGame(i).Text = lblGameWin))
                ' Seat i shows G(2i+2) for a name ending in a or e, G(2i+1) otherwise, and G2 or G1
                ' where that is the player's avatar.
                For i As Integer = 1 To NPlayer
                    Dim first As Integer = If(lbl(i).Text.EndsWith("a") OrElse lbl(i).Text.EndsWith("e"), 2, 1)
                    ' Worked case: seat 2 with a name ending in e gives first = 2 and 2*2+2 = 6,
                    ' so G6, unless Avatar is 6, in which case the seat shows G2.
                    Dim shown As Integer = If(Avatar = 2 * i + first, first, 2 * i + first)
                    ' The seat's name is the failure message, so a mismatch tells which seat went
                    ' wrong.
                    Assert.True(SameArt(Art("G" & shown), imgG(i).Image), lbl(i).Text)
                Next
                ' The table's background may be any one of four pictures; the test passes if at
                ' least one of them matches.
                Assert.Contains(True, {"Ambiente", "Ambiente2", "Ambiente3", "Ambiente4"}.Select(Function(n) SameArt(Art(n), Game.BackgroundImage)))
            End Sub)
    End Sub

    <Fact>
    Public Sub NumericLoop_FoldsEverySeatOffTheLoopSuit()
        FreshRegistry()
        AtTheTable(
            Sub()
                ' As after a hand that Pietra won with three cards or more, its ace and king among them.
                FlagLoopNumber = True
                Simbolo = "P"
                Player(0) = "F1"
                Player(1) = "C1"
                Player(2) = "P1"
                ' Every message box in the hand is answered No.
                Using player As New Punter With {.Answer = DialogResult.No}
                    Game.btnGo.PerformClick()
                End Using
                ' Seats 0 and 1 fold after the ante, so seat 2 takes the bank before anyone bets.
                Assert.Equal(Posta - 10, Pot(1))
                Assert.Equal(lblGameWin, lblGame(2).Text)
                AssertMoneyKept()
            End Sub)
    End Sub

    <Fact>
    Public Sub ScoreTable_RanksTheWinnerAmongTheStoredScoresAndIsReset()
        FreshRegistry()
        ' These three rank names serve as the value names under both the Nome and the Score keys.
        Dim places As String() = {"Primo", "Secondo", "Terzo"}
        ' A winner at this table ends the hand with well over 110, a loser with at most 80.
        Dim stored As Action =
            Sub()
                For k As Integer = 0 To 2
                    ValdeVan.My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", places(k), {"Alfa", "Beta", "Gamma"}(k))
                    ValdeVan.My.Computer.Registry.SetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "Score" & places(k), {110, 105, 100}(k))
                Next
            End Sub
        ' stored is passed as the before action, so the seeded scores are written at each new
        ' table before its hand is played.
        AfterAWonHand(DialogResult.No,
            Sub(player)
                ' The seat with the largest pot is the winner; since a winner ends above 110, it
                ' takes first place and pushes the seeded 110 and 105 down one rank, which drops
                ' the 100 entry.
                Dim best As Integer = Enumerable.Range(0, NPlayer + 1).OrderByDescending(Function(i) Pot(i)).First()
                Dim names As String() = {lbl(best).Text, "Alfa", "Beta"}
                Dim scores As Integer() = {Pot(best), 110, 105}
                Assert.True(Game.gboScore.Visible)
                Assert.Equal(names, {Game.lblPrimo.Text, Game.lblSecondo.Text, Game.lblTerzo.Text})
                ' Each score label shows the value followed by " pt".
                Assert.Equal(scores.Select(Function(v) v & " pt"), {Game.lblScorePrimo.Text, Game.lblScoreSecondo.Text, Game.lblScoreTerzo.Text})
                For k As Integer = 0 To 2
                    ' The registry must be rewritten in the same new order, names under Nome and
                    ' scores under Score, both keyed by place.
                    Assert.Equal(names(k), ValdeVan.My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", places(k), Nothing))
                    Assert.Equal(scores(k), CInt(ValdeVan.My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "Score" & places(k), Nothing)))
                Next
                ' The reset writes the name G1 and the text "0" to first place, while the seeded
                ' scores were written as integers.
                Game.mnuItemScore.PerformClick()
                Assert.Equal("G1", ValdeVan.My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Nome", "Primo", Nothing))
                Assert.Equal("0", ValdeVan.My.Computer.Registry.GetValue("HKEY_CURRENT_USER\SOFTWARE\CCG\Score", "ScorePrimo", Nothing))
            End Sub, stored)
    End Sub

    <Fact>
    Public Sub NextHand_CarriesThePotsOverAndHidesEliminatedSeats()
        FreshRegistry()
        Dim played As Boolean = False
        ' A player who lost everything in the first hand starts a new table.
        For attempt As Integer = 1 To 3
            AtTheTable(
                Sub()
                    Using player As New Punter With {.Answer = DialogResult.No}
                        Game.btnGo.PerformClick()
                        ' Without btnGame this hand cannot go on to a next one, so the table is
                        ' closed and another attempt is made.
                        If Not Game.btnGame.Visible Then Return
                        ' As after a hand that emptied seat 2: its pot went to seat 1 and it is out.
                        Pot(1) += Pot(2)
                        Pot(2) = 0
                        FlagUG(2) = True
                        Game.btnGame.PerformClick()
                        ' A second InfoPuntata2 notice shows that the next hand began with its
                        ' ante.
                        Assert.Equal(2, player.Notices.Where(Function(n) n = InfoPuntata2).Count())
                    End Using
                    Assert.False(lbl(2).Visible)
                    Assert.False(imgCard(2).Visible)
                    ' The money is only moved from seat 2 to seat 1, so the total on the table
                    ' still matches the starting stakes.
                    AssertMoneyKept()
                    played = True
                End Sub)
            If played Then Exit For
        Next
        Assert.True(played)
    End Sub

    <Fact>
    Public Sub ExitGame_AsksOnceAndReturnsToTheMainWindow()
        FreshRegistry()
        AtTheTable(
            Sub()
                ' As after a hand, when the table and its commands are shown.
                Game.gboGame.Visible = True
                Game.gboCommand.Visible = True
                Game.btnEsci.Visible = True
                Using player As New Punter With {.Answer = DialogResult.No}
                    ' Answering No keeps the table open after one question, and the main window
                    ' stays hidden.
                    Game.btnEsci.PerformClick()
                    Assert.Equal(1, player.Questions.Count)
                    Assert.False(Main.Visible)
                    player.Answer = DialogResult.Yes
                    ' Through the menu, a Yes closes the table, and the main window shows again
                    ' once the Using block ends.
                    Game.mnuItemEsci.PerformClick()
                    Assert.Equal(2, player.Questions.Count)
                End Using
                Assert.True(Main.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Sound_SwapsTheIcon()
        FreshRegistry()
        AtTheTable(
            Sub()
                ' The box is set off and then on, so both icon swaps are checked whatever the
                ' starting state.
                Game.chkSound.Checked = False
                Assert.True(SameArt(Art("Audio_off"), Game.imgSound.Image))
                Game.chkSound.Checked = True
                Assert.True(SameArt(Art("Audio_on"), Game.imgSound.Image))
            End Sub)
    End Sub

    <Fact>
    Public Sub Avatar_IsThePlayersPictureAndOpponentsAvoidIt()
        FreshRegistry()
        AtTheTable(
            Sub()
                ' Picking the third avatar and closing the picker stores 3 in Avatar and shows G3
                ' at seat 0.
                Game.mnuItemAvatar.PerformClick()
                Dim picker As frmAvatar = ValdeVan.My.Forms.frmAvatar
                picker.rboAvatar3.PerformClick()
                picker.btnChiudi.PerformClick()
                Assert.Equal(3, Avatar)
                Assert.True(SameArt(Art("G3"), Game.imgAvatar.Image))
                ' Seat 1 would show G3 for a name that does not end in a or e.
                lbl(1).Text = "Marco"
                lbl(2).Text = "Giulia"
                Using player As New Punter With {.Answer = DialogResult.No}
                    ' Seat 1 gives first = 1 and 2*1+1 = 3, which is the avatar, so it falls back
                    ' to G1; seat 2 gives first = 2 and 2*2+2 = 6, so G6.
                    Game.btnGo.PerformClick()
                End Using
                Assert.True(SameArt(Art("G1"), imgG(1).Image))
                Assert.True(SameArt(Art("G6"), imgG(2).Image))
                Assert.True(SameArt(Art("G3"), imgG(0).Image))
            End Sub)
    End Sub

    <Fact>
    Public Sub CardBack_ShowsTheChosenBack()
        FreshRegistry()
        AtTheTable(
            Sub()
                ' This pins both the Cover value that the picker stores for this button and the
                ' back picture the table then shows.
                Game.mnuItemCover.PerformClick()
                Dim picker As frmCover = ValdeVan.My.Forms.frmCover
                picker.rboCover5.PerformClick()
                picker.btnChiudi.PerformClick()
                Assert.Equal("4", Cover)
                Assert.True(SameArt(Art("cover8"), Game.imgCover.Image))
            End Sub)
    End Sub

    <Fact>
    Public Sub Language_IsStoredAndFollowedAfterARestart()
        FreshRegistry()
        AtTheTable(
            Sub()
                Using player As New Punter()
                    ' Switching to English asks one question, which the default Yes answer
                    ' accepts.
                    Game.mnuItemEng.PerformClick()
                    Assert.Equal({MsgTitle}, player.Questions)
                End Using
            End Sub)
        ' Once the table is closed, the choice is in the registry as "english".
        Assert.Equal("english", ValdeVan.My.Computer.Registry.GetValue(Settings, "LANG", Nothing))
        ' A second table re-reads the setting, so its button text, messages, opponent names and
        ' card art must all be the English ones.
        AtTheTable(
            Sub()
                Assert.Equal(Resx("frmGame", "btnGo.Text", "en"), Game.btnGo.Text)
                Assert.Equal(Resx("frmGame", "MsgTermina", "en"), MsgTermina)
                Assert.Contains(lbl(1).Text, Split(ValdeVan.My.Resources.Nomi_en, vbLf))
                ' Turning P12 face up at seat 0 must pick the picture with the _en suffix while
                ' English is set.
                ScopriCarta(0, "P12")
                Assert.True(SameArt(Art("P12_en"), imgCard(0).Image))
                Using player As New Punter()
                    Game.mnuItemIta.PerformClick()
                End Using
            End Sub)
        Assert.Equal("italiano", ValdeVan.My.Computer.Registry.GetValue(Settings, "LANG", Nothing))
        AtTheTable(Sub() Assert.Equal(Resx("frmGame", "btnGo.Text", "it-IT"), Game.btnGo.Text))
    End Sub

    <Fact>
    Public Sub Help_OpensHelpPdfBesideTheProgram()
        FreshRegistry()
        ' FakeOpener puts an xdg-open script first on the PATH; Opened waits up to about five
        ' seconds for the file it writes, then deletes it.
        FakeOpener()
        AtTheTable(Sub() Game.mnuItemHelp.PerformClick())
        Dim help As String = Opened()
        Assert.Equal(IO.Path.Combine(Application.StartupPath, "Help.pdf"), help)
        ' The opened path must be a real file that starts with the PDF header.
        Assert.StartsWith("%PDF", IO.File.ReadAllText(help))
    End Sub

    <Fact>
    Public Sub About_ShowsTitleAndVersion()
        FreshRegistry()
        AtTheTable(
            Sub()
                Game.mnuItemAbout.PerformClick()
                Dim about As frmAbout = ValdeVan.My.Forms.frmAbout
                Assert.True(about.Visible)
                Assert.Equal("Loop", about.lblTitle.Text)
                ' The version label must match the assembly version exactly.
                Assert.Equal(GetType(frmAbout).Assembly.GetName().Version.ToString(), about.lblVersion.Text)
                about.btnOK.PerformClick()
                Assert.False(about.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub Registration_RefusesAWrongSerialAndOpensLicenceAndShop()
        FreshRegistry()
        FakeOpener()
        Dim ini As String = IO.Path.Combine(Application.StartupPath, "License.ini")
        ' The licence file is read first, so the test can prove that a refused serial writes
        ' nothing to it.
        Dim before As String = IO.File.ReadAllText(ini)
        AtTheTable(
            Sub()
                Game.mnuItemLicenza.PerformClick()
                Dim form As frmRegister = ValdeVan.My.Forms.frmRegister
                ' The key code is "CCG-" followed by the machine's MAC address.
                Assert.Equal("CCG-" & getMacAddress(), form.txtKeyCode.Text)
                form.btnRegister.PerformClick()
                Assert.True(form.gboKeyCode.Visible)
                form.txtNome.Text = "Mario Rossi"
                form.txtSerial.Text = "1234-5678-9012"
                form.btnReg.PerformClick()
                Assert.Equal(lblRegistration2, form.lblRegistration.Text)
                ' A refused serial shows lblRegistration2 in dark red.
                Assert.Equal(Color.DarkRed, form.lblRegistration.ForeColor)
                form.btnLicense.PerformClick()
                Assert.Equal(IO.Path.Combine(Application.StartupPath, "Licenza.txt"), Opened())
                form.btnPurchase.PerformClick()
                ' btnPurchase hands the shop's web address to the opener, which is read back the
                ' same way as the licence file.
                Assert.Equal("https://shop.example/loop", Opened())
                form.Close()
            End Sub)
        Assert.Equal(before, IO.File.ReadAllText(ini))
    End Sub

    <Fact>
    Public Sub SlotMachine_BetsSpinsAndScores()
        ' Behind the licence check: the slot machine as frmMain opens it after a valid serial.
        Using slot As New frmAlviNoSlot()
            slot.Show()
            ' Credits start at 10; three single bets leave 7 and bring the bet to 3.
            slot.btnChoice.PerformClick()
            Assert.Equal(lblInfo1, slot.lblInfo.Text)
            For press As Integer = 1 To 3
                slot.btnBetOne.PerformClick()
            Next
            Assert.Equal("7 €", slot.lblCredits.Text)
            slot.btnSpin.PerformClick()
            ' The spin runs on the slot's timers, so messages are pumped for up to 60 seconds
            ' until btnChoice is enabled again.
            Dim limit As Date = Now.AddSeconds(60)
            Do While Not slot.btnChoice.Enabled AndAlso Now < limit
                Application.DoEvents()
                Threading.Thread.Sleep(10)
            Loop
            Assert.True(slot.btnChoice.Enabled)
            Dim won As Integer = CInt(Val(slot.lblWin.Text))
            ' A win returns the 3 staked on top of the winnings: a win of 72 gives 7+72+3 = 82
            ' credits, and a loss leaves 7.
            Dim expected As Integer = If(won > 0, 7 + won + 3, 7)
            Assert.Equal(expected & " €", slot.lblCredits.Text)
        End Using
    End Sub
End Class
