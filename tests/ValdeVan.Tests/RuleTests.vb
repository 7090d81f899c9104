Imports System.Globalization
Imports System.Reflection
''' <summary>
''' The rules that the jobs rest on: the table's module, the key code and trial, the INI file,
''' the Easter date and the slot machine.
''' </summary>
Public Class RuleTests

    ''' <summary>
    ''' A table of Pots.Length seats, all in play, nothing bet and an empty bank, with the texts
    ''' of the table loaded in Italian.
    ''' </summary>
    Private Shared Sub Seats(ParamArray Pots() As Integer)
        ' Italian is set because LangVerify maps Nothing to "it-IT", and LangString loads the
        ' texts the tests compare labels with.
        DefaultLang = LangVerify(Nothing)
        LangString()
        ' NPlayer is the highest seat index, so three pots give seats 0 to 2.
        NPlayer = Pots.Length - 1
        ' All ten seats are reset, so flags and bets from an earlier test cannot leak; seats
        ' beyond NPlayer get an empty pot.
        For i As Integer = 0 To 9
            FlagSG(i) = False
            FlagUG(i) = False
            Bet(i) = 0
            Pot(i) = If(i <= NPlayer, Pots(i), 0)
        Next
        Banco = 0
        Rilancio = 0
    End Sub

    <Fact>
    Public Sub Deck_HoldsThe39CardsOnceEach()
        ' GeneraCard must fill OrdCard in the order P, F, C with ranks 1 to 13, and ShuffleCard
        ' must hold the same 39 cards, compared once both are sorted.
        GeneraCard()
        Dim expected As New List(Of String)
        For Each suit As String In {"P", "F", "C"}
            For rank As Integer = 1 To 13
                expected.Add(suit & rank)
            Next
        Next
        Assert.Equal(expected, OrdCard)
        Assert.Equal(expected.OrderBy(Function(c) c), ShuffleCard.OrderBy(Function(c) c))
    End Sub

    <Fact>
    Public Sub SuitLeader_IsTheHighestRankButTheAceBeatsTheKing()
        Seats(100, 100, 100, 100, 100)
        Player(0) = "P7" : Player(1) = "P13" : Player(2) = "F2" : Player(3) = "P1" : Player(4) = "C5"
        ' MaxSeme returns the leading seat as a string: seat 3's ace beats seat 1's king in P, and
        ' seat 4 is the only C holder.
        Assert.Equal("3", MaxSeme("P", NPlayer))
        Assert.True(FlagAK("P", NPlayer))
        Assert.Equal("4", MaxSeme("C", NPlayer))
        Assert.False(FlagAK("C", NPlayer))
        ' Without the king the ace is the lowest card.
        FlagSG(1) = True
        ' With seat 1 folded the king is out, the ace counts low, and seat 0's P7 leads.
        Assert.Equal("0", MaxSeme("P", NPlayer))
        Assert.False(FlagAK("P", NPlayer))
        ' A suit nobody in play holds has no leader.
        FlagSG(2) = True
        ' Only seat 2 holds an F card, so once it folds MaxSeme returns an empty string.
        Assert.Equal("", MaxSeme("F", NPlayer))
    End Sub

    <Fact>
    Public Sub BetMax_IsTheSmallestPotInPlayUpTo100()
        Seats(250, 40, 90)
        ' The pots in play are 250, 40 and 90, so the smallest is 40; with seat 1 folded it
        ' becomes 90.
        Assert.Equal(40, BetMax())
        FlagSG(1) = True
        Assert.Equal(90, BetMax())
        Pot(2) = 300
        ' With pots of 250 and 300 the smallest is 250, which the cap brings down to 100.
        Assert.Equal(100, BetMax())
        Pot(2) = 0
        ' An empty pot in play gives 10, not 0.
        Assert.Equal(10, BetMax())
    End Sub

    <Fact>
    Public Sub Ante_Takes10FromEachSeatThatCanPayAndEliminatesEmptyPots()
        Seats(100, 5, 0, 50)
        PuntataIniziale()
        ' Seats 0 and 3 pay the 10 ante, so the bank holds 20; seat 1, with 5, keeps it and stays
        ' in; seat 2, with nothing, is out and folded.
        Assert.Equal({90, 5, 0, 40}, Pot.Take(4))
        Assert.Equal(20, Banco)
        Assert.False(FlagUG(1))
        Assert.True(FlagUG(2))
        Assert.True(FlagSG(2))
    End Sub

    <Fact>
    Public Sub AlignRaises_ComputerPaysTheDifferenceFoldsOrLeaves()
        Seats(100, 100, 10, 0)
        Rilancio = 50
        Bet(1) = 30
        Bet(2) = 20
        Bet(3) = 20
        ' Seat 1 is 20 short of the raise of 50, so it pays 20 from its pot of 100, leaving 80,
        ' and the bank takes the 20.
        AllineaRilanci(1)
        Assert.Equal(80, Pot(1))
        Assert.Equal(50, Bet(1))
        Assert.Equal(20, Banco)
        Assert.False(FlagSG(1))
        ' 10 in the pot and 20 bet cannot reach 50.
        AllineaRilanci(2)
        Assert.True(FlagSG(2))
        Assert.False(FlagUG(2))
        Assert.Equal(10, Pot(2))
        ' An empty pot below the raise leaves the tournament.
        AllineaRilanci(3)
        Assert.True(FlagUG(3))
        Assert.Equal(20, Banco)
    End Sub

    <Fact>
    Public Sub AlignRaises_AsksThePlayerAndFoldsOnNo()
        Seats(100, 100)
        Rilancio = 50
        Bet(0) = 10
        Using player As New Punter With {.Answer = DialogResult.No}
            ' Seat 0 is the person, so the shortfall is put as a question; a No folds the seat,
            ' its pot stays untouched and its label shows the fold text.
            AllineaRilanci(0)
            Assert.Equal({MsgTitle}, player.Questions)
        End Using
        Assert.True(FlagSG(0))
        Assert.Equal(100, Pot(0))
        Assert.Equal(lblGameScarto, lblGame(0).Text)
    End Sub

    <Fact>
    Public Sub Folds_LastSeatInTheHandTakesTheBank()
        Seats(100, 100, 100, 100)
        FlagSG(1) = True
        FlagUG(2) = True
        FlagSG(2) = True
        ' Seat 2, out of the tournament, counts in neither tally, so only seat 1 counts as folded.
        VerificaScartati()
        Assert.Equal(0, NUsciti)
        Assert.Equal(1, NScartati)
        FlagSG(0) = True
        ' Once seat 0 folds, 2 seats are folded and seat 3 alone is in the hand, so it is named
        ' winner.
        VerificaScartati()
        Assert.Equal(NPlayer - 1, NScartati)
        Assert.Equal(lbl(3).Text, Vincitore)
        Banco = 70
        ' VerificaPosta pays the bank of 70 to seat 3: 100+70 = 170, and the bank is left empty.
        VerificaPosta()
        Assert.Equal(170, Pot(3))
        Assert.Equal(0, Banco)
        Assert.Equal(lblGameWin, lblGame(3).Text)
    End Sub

    <Fact>
    Public Sub Folds_EverySeatOutKeepsTheBankForTheNextHand()
        Seats(100, 100)
        FlagSG(0) = True
        FlagSG(1) = True
        FlagBanco = False
        ' With no seat left in the hand nobody is named winner, and FlagBanco is set so the bank
        ' carries over.
        VerificaScartati()
        Assert.True(FlagBanco)
    End Sub

    <Fact>
    Public Sub PlayerName_IsCutTo12Letters()
        FreshRegistry()
        AtTheTable(
            Sub()
                ' An 18-character entry keeps only its first 12 characters.
                Game.txtNome.Text = "Massimiliano Rossi"
                Assert.Equal("Massimiliano", Game.txtNome.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub LangVerify_OnlyEnglishIsEnglish()
        ' Any value other than "english", Nothing included, gives Italian.
        Assert.Equal("en", LangVerify("english"))
        Assert.Equal("it-IT", LangVerify("italiano"))
        Assert.Equal("it-IT", LangVerify(Nothing))
    End Sub

    <Fact>
    Public Sub FileIni_ReadsAndWritesTheLicenseGroup()
        Dim path As String = IO.Path.GetTempFileName()
        ' A temporary copy of License.ini is used, so the program's own file is never written.
        IO.File.Copy(IO.Path.Combine(Application.StartupPath, "License.ini"), path, True)
        Dim ini As New FileIni(path)
        ini.Carica()
        ' Group names are looked up with their brackets, and the licence file's Serial value is
        ' empty.
        Assert.Equal("", ini.GetGruppoByNome("[License]").GetChiaveByNome("Serial").Valore)
        ini.GetGruppoByNome("[License]").GetChiaveByNome("Username").Valore = "Mario Rossi"
        ' Salva writes the file, and a separate FileIni that loads it sees the new name.
        ini.Salva()
        Dim again As New FileIni(path)
        again.Carica()
        Assert.Equal("Mario Rossi", again.GetGruppoByNome("[License]").GetChiaveByNome("Username").Valore)
        ' Each Carica reads the file afresh.
        IO.File.WriteAllText(path, "[License]" & vbCrLf & "Username=Anna" & vbCrLf)
        again.Carica()
        Assert.Equal("Anna", again.GetGruppoByNome("[License]").GetChiaveByNome("Username").Valore)
        ' Carica drops keys from the earlier read, so a key missing from the file gives Nothing.
        Assert.Null(again.GetGruppoByNome("[License]").GetChiaveByNome("Serial"))
    End Sub

    <Fact>
    Public Sub KeyCode_IsTheHashInDecimalGroups()
        ' GetHash gives the MD5 digest in upper-case hex, and this is the well-known digest of
        ' empty input.
        Assert.Equal("D41D8CD98F00B204E9800998ECF8427E", GetHash(""))
        Assert.Equal("255", FormatKeyCode("FF", 4))
        ' The hex text is read as a number and written in decimal, split from the left into groups
        ' of the given width: FF is 255, which fits in one group of 4, and 3E8 is 1000, which
        ' becomes "10-00" in groups of 2.
        Assert.Equal("10-00", FormatKeyCode("3E8", 2))
        Dim serial As String = FormatKeyCode(GetHash("Mario Rossi"), 4)
        Dim groups() As String = serial.Split("-"c)
        Assert.All(groups.Take(groups.Length - 1), Sub(g) Assert.Matches("^[0-9]{4}$", g))
        ' Only the last group may be shorter than four digits.
        Assert.Matches("^[0-9]{1,4}$", groups.Last())
    End Sub

    <Fact>
    Public Sub Serial_EmptyOrWrongIsRefused()
        Dim ini As String = IO.Path.Combine(Application.StartupPath, "License.ini")
        Dim before As String = IO.File.ReadAllText(ini)
        Using form As New frmRegister()
            form.Show()
            form.btnRegister.PerformClick()
            form.txtNome.Text = "Mario Rossi"
            For Each serial As String In {"", "0000-1111-2222"}
                ' The label is cleared before each try, so the check proves this click set it.
                form.lblRegistration.Text = ""
                form.txtSerial.Text = serial
                form.btnReg.PerformClick()
                Assert.Equal(lblRegistration2, form.lblRegistration.Text)
            Next
        End Using
        Assert.Equal(before, IO.File.ReadAllText(ini))
        ' The slot machine's check on the main window refuses it too.
        Main.Show()
        Main.btnAlviNoSlot.Visible = True
        Using player As New Punter()
            Main.btnAlviNoSlot.PerformClick()
            Assert.Equal({msgTitleSlot}, player.Questions)
        End Using
        Main.btnAlviNoSlot.Visible = False
        Assert.False(Application.OpenForms.OfType(Of frmAlviNoSlot)().Any(Function(f) f.Visible))
    End Sub

    <Fact>
    Public Sub Trial_RunsThirtyDaysFromTheFirstStart()
        FreshRegistry()
        ' On a fresh registry the trial is running and 30 days are left.
        Assert.False(ExpireTrialVerify())
        Assert.Equal(30, DRes)
        ' FirstRun is stored as yyyy-MM-dd in the invariant culture; 29 days back leaves 1 day,
        ' and 30 days back ends the trial.
        ValdeVan.My.Computer.Registry.SetValue(Settings, "FirstRun", Today.AddDays(-29).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
        Assert.False(ExpireTrialVerify())
        Assert.Equal(1, DRes)
        ValdeVan.My.Computer.Registry.SetValue(Settings, "FirstRun", Today.AddDays(-30).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
        Assert.True(ExpireTrialVerify())
        ' The registry is cleared again so later tests do not start with an expired trial.
        FreshRegistry()
    End Sub

    <Fact>
    Public Sub Trial_OverHidesTheInputAndShowsTheRegistration()
        FreshRegistry()
        ValdeVan.My.Computer.Registry.SetValue(Settings, "FirstRun", Today.AddDays(-40).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture))
        AtTheTable(
            Sub()
                ' With the trial over, the title is lblMe1, the input box is hidden, the tools
                ' menu is off and the registration window opens.
                Assert.Equal(lblMe1, Game.Text)
                Assert.False(Game.gboInput.Visible)
                Assert.False(Game.mnuGameTool.Enabled)
                Assert.True(ValdeVan.My.Forms.frmRegister.Visible)
                ValdeVan.My.Forms.frmRegister.Dispose()
                Game.WindowState = FormWindowState.Normal
            End Sub)
        FreshRegistry()
    End Sub

    <Fact>
    Public Sub EasterDate_GregorianSundays()
        ' The list includes one Easter that falls in March.
        For Each day As String In {"2000-04-23", "2019-04-21", "2024-03-31", "2025-04-20", "2038-04-25"}
            Dim expected As Date = Date.ParseExact(day, "yyyy-MM-dd", CultureInfo.InvariantCulture)
            Assert.Equal(expected, easter_calc.EasterDate(expected.Year, easter_calc.CalendarType.Gregorian))
        Next
    End Sub

    ' The slot machine, behind the licence check, as frmMain opens it after a valid serial.

    Private Shared Function Slot() As frmAlviNoSlot
        ' Callers put the machine in a Using block, so each test disposes its own.
        Dim machine As New frmAlviNoSlot()
        machine.Show()
        Return machine
    End Function

    Private Shared Function Field(ByVal machine As frmAlviNoSlot, ByVal name As String) As FieldInfo
        ' Reflection reaches the form's non-public instance fields by name.
        Return GetType(frmAlviNoSlot).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance)
    End Function

    ''' <summary>
    ''' Scores reels r1..r3 for a bet on choice, as the slot's timers do once the reels stop.
    ''' </summary>
    Private Shared Sub Score(ByVal machine As frmAlviNoSlot, ByVal choice As String, ByVal stake As Integer, ByVal r1 As String, ByVal r2 As String, ByVal r3 As String)
        ' Writing Choice, Bet and the three reel symbols and then calling the private Winner
        ' scores a fixed outcome without spinning; the stake is set directly, not taken from
        ' Credits.
        Field(machine, "Choice").SetValue(machine, choice)
        Field(machine, "Bet").SetValue(machine, stake)
        Field(machine, "SeedCol1").SetValue(machine, r1)
        Field(machine, "SeedCol2").SetValue(machine, r2)
        Field(machine, "SeedCol3").SetValue(machine, r3)
        GetType(frmAlviNoSlot).GetMethod("Winner", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(machine, Nothing)
    End Sub

    Private Shared Function Credits(ByVal machine As frmAlviNoSlot) As Integer
        ' Reads the private credit count straight from the form.
        Return Field(machine, "Credits").GetValue(machine)
    End Function

    <Fact>
    Public Sub SlotBets_ThreeCreditsWhicheverButtonAndNoMaxBelowThree()
        Using machine As frmAlviNoSlot = Slot()
            ' Four presses take only three credits from 10, so the bet stops at 3.
            For press As Integer = 1 To 4
                machine.btnBetOne.PerformClick()
            Next
            Assert.Equal(7, Credits(machine))
            Assert.Equal("3", machine.lblBet.Text)
        End Using
        Using machine As frmAlviNoSlot = Slot()
            machine.btnBetOne.PerformClick()
            ' After one single bet, the max bet only tops the stake up to 3, so 7 credits remain.
            machine.btnBetMax.PerformClick()
            Assert.Equal(7, Credits(machine))
            Field(machine, "Credits").SetValue(machine, 2)
            Field(machine, "Bet").SetValue(machine, 0)
            ' With 2 credits and no bet, the max bet is refused with lblInfo4 and the credits stay
            ' at 2.
            machine.btnBetMax.PerformClick()
            Assert.Equal(lblInfo4, machine.lblInfo.Text)
            Assert.Equal(2, Credits(machine))
        End Using
    End Sub

    <Fact>
    Public Sub SlotCashOut_EmptiesTheCreditsUntilACoin()
        Using machine As frmAlviNoSlot = Slot()
            ' The reset button is made visible so the click reaches it; cashing out empties the
            ' credits, shows the coin button and locks btnChoice until a coin gives 10 again.
            machine.btnReset.Visible = True
            machine.btnReset.PerformClick()
            Assert.Equal(0, Credits(machine))
            Assert.True(machine.btnCoin.Visible)
            Assert.False(machine.btnChoice.Enabled)
            machine.btnCoin.PerformClick()
            Assert.Equal("10 €", machine.lblCredits.Text)
            Assert.True(machine.btnChoice.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub SlotScore_PaysMatchesOfTheChosenSign()
        Using machine As frmAlviNoSlot = Slot()
            Score(machine, "P", 3, "P", "P", "P")
            ' Three P on a bet of 3 pay 72 plus the 3 staked, giving 85.
            Assert.Equal(10 + 72 + 3, Credits(machine))
            Score(machine, "F", 1, "F", "F", "N")
            ' Two F on a bet of 1 pay 3 plus the 1 staked, giving 89; the bet display then goes
            ' back to "0 €".
            Assert.Equal(85 + 3 + 1, Credits(machine))
            Assert.Equal(lblInfo9, machine.lblInfo.Text)
            Assert.Equal("0 €", machine.lblBet.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SlotScore_ABeatingSignVoidsTheWin()
        Using machine As frmAlviNoSlot = Slot()
            ' Paper (C) beats rock (P).
            Score(machine, "P", 2, "P", "C", "N")
            ' The stake was never taken from Credits, so an unchanged 10 means nothing was paid,
            ' and the reset button appears.
            Assert.Equal(10, Credits(machine))
            Assert.Equal(lblInfo7, machine.lblInfo.Text)
            Assert.True(machine.btnReset.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SlotScore_OneOfEachSignIsAReplayOfTheSameBet()
        Using machine As frmAlviNoSlot = Slot()
            ' As after a spin: the bet buttons and SPIN are locked.
            machine.btnBetOne.Enabled = False
            machine.btnSpin.Enabled = False
            ' One each of P, C and F is a replay: no credits move, and after btnChoice only SPIN
            ' is unlocked, with the bet of 2 kept.
            Score(machine, "C", 2, "P", "C", "F")
            Assert.Equal(lblInfo5, machine.lblInfo.Text)
            Assert.Equal(10, Credits(machine))
            machine.btnChoice.PerformClick()
            Assert.True(machine.btnSpin.Enabled)
            Assert.False(machine.btnBetOne.Enabled)
            Assert.Equal(2, Field(machine, "Bet").GetValue(machine))
        End Using
    End Sub

    <Fact>
    Public Sub SlotScore_LosingTheLastCreditAsksForACoin()
        Using machine As frmAlviNoSlot = Slot()
            Field(machine, "Credits").SetValue(machine, 0)
            ' A losing spin with no credits left shows lblInfo11, offers the coin button and locks
            ' SPIN.
            Score(machine, "P", 1, "N", "N", "N")
            Assert.Equal(lblInfo11, machine.lblInfo.Text)
            Assert.True(machine.btnCoin.Visible)
            Assert.False(machine.btnSpin.Enabled)
        End Using
    End Sub
End Class
