Imports System.Linq

''' <summary>
''' Each test runs its steps inside Game.Run and sets Game.OnDialog before the menu click that opens
''' a form, so the handler can fill in or close that form and the click can return; Game.Captions is
''' then compared with the captions of the message boxes expected.
''' </summary>
Public Class DialogTests
    ''' <summary>A fresh machine that has played one hand: 5 coins of $1, won with two pairs ($10).</summary>
    Private Shared Sub PlayOneWinningHand()
        Fresh()
        ' GameType 2 is the Jacks game, matching the layouts' 1 to 4 mapping, and five credits of
        ' $1 make the $5 bet the stats and odds tests expect.
        GameType = 2 : CreditValue = 1 : CreditsBet = 5 : Amount_of_Bet()
        ' What the deal counts (Update_Free_Games, DealCardsOption), then the drawn cards judged.
        Recap_TotalHandsPlayed = 1 : Recap_TotalAmountBet = 5
        ' Two threes and two nines make two pairs, so the hand is one win of $10 on a $5 bet, for
        ' a net of $5.
        Judge("3s 3d 9s 9d Kc")
    End Sub

    ''' <summary>Scores > View Top 10, read back as "score name" rows, empty rows left out.</summary>
    Private Shared Function TopTen() As String
        ' The handler presses Close, so the scores form is dismissed and its labels can still be
        ' read after the click returns.
        Game.OnDialog = Sub(f) DirectCast(f, frm_Scores).btn_Close.PerformClick()
        MainForm.mnu_Scores_View.PerformClick()
        Dim rows As New List(Of String)
        For n = 1 To 10
            ' Find with True also searches nested controls; indexing (0) throws if no label has
            ' that name.
            Dim score = ScoreForm.Controls.Find("lbl_Score_" & n, True)(0).Text
            Dim name = ScoreForm.Controls.Find("lbl_Name_" & n, True)(0).Text
            ' A score of "0" marks an empty slot and is left out; "$" and "," are stripped, so
            ' "$1,000" reads back as "1000".
            If score <> "0" Then rows.Add(score.Replace("$", "").Replace(",", "") & " " & name)
        Next
        Return String.Join(", ", rows)
    End Function

    <Fact>
    Public Sub StandardBackgroundBecomesTheMainWindowsBackground()
        Game.Run(Sub()
                     ' Starting from background 1 with the custom flag set shows that choosing a
                     ' standard background both changes the number and clears the flag.
                     Background = 1 : CustomBackground = True
                     Game.OnDialog = Sub(f)
                                         DirectCast(f, frm_Backgrounds).rad_05.Checked = True
                                         DirectCast(f, frm_Backgrounds).btn_OK.PerformClick()
                                     End Sub
                     MainForm.mnu_Options_Background_Standard.PerformClick()
                     Assert.Equal(5, Background)
                     ' Assert.Same checks that the main window uses the very image object of the
                     ' chosen picture box, not an equal one.
                     Assert.Same(BackgroundForm.pic_Background_05.Image, MainForm.BackgroundImage)
                     Assert.False(CustomBackground)
                 End Sub)
    End Sub

    <Fact>
    Public Sub GameStatsShowTheHandsFigures()
        Game.Run(Sub()
                     PlayOneWinningHand()
                     Game.OnDialog = Sub(f) DirectCast(f, frm_GameStats).btn_Close.PerformClick()
                     MainForm.mnu_Scores_Stats.PerformClick()
                     With StatsForm
                         ' The net of $5 is the $10 won less the $5 bet; with no losing hand, the
                         ' lost count, lost percent and amount lost are all zero.
                         Assert.Equal("$5 $5 1 1 100% $10 0 0% $0 $5", String.Join(" ", .lbl_GS_AmtBet.Text, .lbl_GS_AvgBet.Text,
                             .lbl_GS_NumHands.Text, .lbl_GS_HandsWon.Text, .lbl_GS_WonPct.Text, .lbl_GS_AmtWon.Text,
                             .lbl_GS_HandsLost.Text, .lbl_GS_LostPct.Text, .lbl_GS_AmtLost.Text, .lbl_GS_NetWinnings.Text))
                     End With
                     Assert.Equal(5, Recap_NetWinnings)
                 End Sub)
    End Sub

    <Fact>
    Public Sub HandsWonCountsTheWinningHand()
        Game.Run(Sub()
                     PlayOneWinningHand()
                     Game.OnDialog = Sub(f) DirectCast(f, frm_Hands_Won).btn_Close.PerformClick()
                     MainForm.mnu_Scores_HandsWon.PerformClick()
                     ' The hand is counted in the two-pair row, not the Jacks row, since it is
                     ' scored once, as two pairs.
                     Assert.Equal("1", HandsWonForm.lbl_Won_2P.Text)
                     Assert.Equal("0", HandsWonForm.lbl_Won_JB.Text)
                     Assert.NotNull(HandsWonForm.pic_GameType.Image)
                 End Sub)
    End Sub

    <Fact>
    Public Sub OddsCalculatorGivesHandsPerWin()
        Game.Run(Sub()
                     PlayOneWinningHand()
                     Game.OnDialog = Sub(f) DirectCast(f, frm_Odds_Calculator).btn_Close.PerformClick()
                     MainForm.mnu_Scores_OddsCalculator.PerformClick()
                     With OddsCalcForm
                         Assert.Equal("Game: Jacks", .lbl_GameType.Text)
                         Assert.Equal("1", .lbl_HandsPlayed.Text)
                         Assert.Equal("1", .lbl_2P_Won.Text)
                         ' One two-pair win in one hand played reads "1 Hand", while a row never
                         ' won leaves its hands-per-win text empty.
                         Assert.Equal("1 Hand", .lbl_2P_Hands.Text)
                         Assert.Equal("0", .lbl_JB_Won.Text)
                         Assert.Equal("", .lbl_JB_Hands.Text)
                     End With
                 End Sub)
    End Sub

    <Theory>
    <InlineData("  Ace  ", "Ace", 0)>
    <InlineData("", "Unknown Player", 1)>
    Public Sub GameNameIsKeptOrUnknown(typed As String, name As String, notices As Integer)
        Game.Run(Sub()
                     ' GameName is cleared first, so the result comes only from what was typed.
                     GameName = ""
                     Game.Typed = typed
                     MainForm.mnu_Scores_Name.PerformClick()
                     Assert.Equal(name, GameName)
                     Assert.Equal(Enumerable.Repeat("Game Alert", notices), Game.Captions)
                 End Sub)
    End Sub

    <Fact>
    Public Sub AddScoreNeeds100HandsThenEntersTheNetWinnings()
        Game.Run(Sub()
                     ResetScoresToZero()
                     Reset_and_Restart()
                     GameName = "Ace" : IsWinner = True : Recap_NetWinnings = 250
                     ' 99 hands is one short of the 100 needed, so this first try only shows an
                     ' alert and saves nothing.
                     Recap_TotalHandsPlayed = 99
                     MainForm.mnu_Scores_AddScore.PerformClick()
                     Assert.Equal({"Game Alert"}, Game.Captions)
                     Assert.False(ScoreSaved)
                     Assert.Equal("", TopTen())

                     ' Captions are cleared so the second try can be checked for having no alert
                     ' at all.
                     Game.Captions.Clear()
                     Recap_TotalHandsPlayed = 100
                     MainForm.mnu_Scores_AddScore.PerformClick()
                     Assert.Empty(Game.Captions)
                     Assert.True(ScoreSaved)
                     ' The 250 of net winnings becomes the score, entered under the current name.
                     Assert.Equal("250 Ace", TopTen())
                 End Sub)
    End Sub

    <Theory>
    <InlineData("", 300, "300 New")>
    <InlineData("500 400 300", 400, "500 P1, 400 P2, 400 New, 300 P3")>
    <InlineData("500 400 300", 450, "500 P1, 450 New, 400 P2, 300 P3")>
    <InlineData("1000 900 800 700 600 500 400 300 200 100", 150,
                "1000 P1, 900 P2, 800 P3, 700 P4, 600 P5, 500 P6, 400 P7, 300 P8, 200 P9, 150 New")>
    Public Sub Top10PlacesTheScore(seed As String, newScore As Integer, expected As String)
        Game.Run(Sub()
                     ResetScoresToZero()
                     Dim scores = seed.Split({" "c}, StringSplitOptions.RemoveEmptyEntries)
                     For n = 0 To scores.Length - 1
                         ' Seeded scores are entered one by one under names P1, P2 and so on, so
                         ' the expected text shows where the new score lands among them.
                         Score = CInt(scores(n)) : GameName = "P" & (n + 1)
                         Do_Top10Scores()
                     Next
                     Score = newScore : GameName = "New"
                     Do_Top10Scores()
                     ' A tie goes below the existing entry, so a new 400 follows 400 P2; in a full
                     ' table 150 takes tenth place and 100 drops out.
                     Assert.Equal(expected, TopTen())
                 End Sub)
    End Sub

    <Theory>
    <InlineData(True, "")>
    <InlineData(False, "700 Keep")>
    Public Sub ResetTop10OnlyOnYes(yes As Boolean, expected As String)
        Game.Run(Sub()
                     ResetScoresToZero()
                     Score = 700 : GameName = "Keep"
                     Do_Top10Scores()
                     ' Game.Answer is the reply given to the confirmation; either reply shows one
                     ' Game Alert, and only Yes empties the table.
                     Game.Answer = If(yes, DialogResult.Yes, DialogResult.No)
                     MainForm.mnu_Scores_Reset.PerformClick()
                     Assert.Equal({"Game Alert"}, Game.Captions)
                     Assert.Equal(expected, TopTen())
                 End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheUnregisteredCopy()
        Game.Run(Sub()
                     Game.OnDialog = Sub(f) DirectCast(f, frm_About).btn_Close.PerformClick()
                     MainForm.mnu_Help_About.PerformClick()
                     Assert.Equal("Non-Registered Software", AboutForm.lbl_Reg_Name.Text)
                     Assert.Equal("Reminder:", AboutForm.lbl_Warning.Text)
                     Assert.Equal("None", AboutForm.lbl_Reg_KeyID.Text)
                 End Sub)
    End Sub

    <Fact>
    Public Sub StandardCardBackGoesOnTheFiveCards()
        Game.Run(Sub()
                     ' choose ticks radio button rad_n in the card-backs dialog, presses OK, and
                     ' opens that dialog through the Standard menu item.
                     Dim choose = Sub(n As Integer)
                                      Game.OnDialog = Sub(f)
                                                          DirectCast(f.Controls("rad_" & n), RadioButton).Checked = True
                                                          DirectCast(f, frm_Backs).btn_OK.PerformClick()
                                                      End Sub
                                      MainForm.mnu_Options_CardBacks_Standard.PerformClick()
                                  End Sub
                     ' The test starts from back 1 with no hand dealt and no custom back, then
                     ' expects all five cards to show the back chosen.
                     Dealt = False : CustomCardBack = False : BackNum = 1
                     choose(3)
                     Assert.Equal(3, BackNum)
                     For Each card In {MainForm.pic_Card_1, MainForm.pic_Card_2, MainForm.pic_Card_3, MainForm.pic_Card_4, MainForm.pic_Card_5}
                         ' Each card must hold the same image object as the chosen back's picture
                         ' box.
                         Assert.Same(CardForm.pic_Back_3.Image, card.Image)
                     Next
                 End Sub)
    End Sub

    <Fact>
    Public Sub BrowserSetupSetsTheProgramThatVisitWebsiteStarts()
        ' A new GUID in the folder name keeps test runs from sharing files.
        Dim folder = Path.Combine(Path.GetTempPath(), "vp-browser-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Dim browser = Path.Combine(folder, "browser")
        Dim record = Path.Combine(folder, "address")
        ' The script appends its arguments and a newline to the record file, so the test can see
        ' exactly what address Visit Website passed.
        File.WriteAllText(browser, "#!/bin/sh" & vbLf & "echo ""$@"" >> '" & record & "'" & vbLf)
        ' The script must be executable to be started, which ties this test to a Unix-like system.
        Diagnostics.Process.Start("chmod", "+x """ & browser & """").WaitForExit()
        Game.Run(Sub()
                     Game.OnDialog = Sub(f)
                                         DirectCast(f, frm_Browser_Setup).txt_BrowserPath.Text = browser
                                         DirectCast(f, frm_Browser_Setup).btn_OK.PerformClick()
                                     End Sub
                     MainForm.mnu_Internet_Browser.PerformClick()
                     Assert.Equal(browser, BrowserPath)
                     MainForm.mnu_Internet_VisitWebsite.PerformClick()
                     ' Pump waits until the record ends with a newline, meaning the script has
                     ' finished writing it.
                     Game.Pump(Function() File.Exists(record) AndAlso File.ReadAllText(record).EndsWith(vbLf))
                     Assert.Equal("http://www.vendor.example/" & vbLf, File.ReadAllText(record))
                     Assert.Empty(Game.Captions)
                 End Sub)
    End Sub

    <Fact>
    Public Sub KeyIdRefusesAFilledInKey()
        Game.Run(Sub()
                     Game.OnDialog = Sub(f)
                                         Dim form = DirectCast(f, frm_RegKeyID)
                                         form.txt_Name.Text = "Ace"
                                         form.txt_KeyID.Text = "1234-5678-9012"
                                         ' After this tick, so the refusal's message box is answered.
                                         form.BeginInvoke(Sub()
                                                              ' OK is pressed first to get the refusal, then
                                                              ' Cancel closes the form so the menu click returns.
                                                              form.btn_OK.PerformClick()
                                                              form.btn_Cancel.PerformClick()
                                                          End Sub)
                                     End Sub
                     MainForm.mnu_Help_Register_KeyID.PerformClick()
                     ' The only message is the Key ID refusal, and the copy stays unregistered.
                     Assert.Equal({"Key ID"}, Game.Captions)
                     Assert.False(RegisteredVersion)
                 End Sub)
    End Sub
End Class
