Imports System.Drawing
Imports System.Linq

''' <summary>What the main window's tests share: a new machine, a pressed button, a judged hand.</summary>
Friend Module Machine
    ''' <summary>Lets the program's game timers run until none is left running.</summary>
    Sub Settle()
        ' Pump calls Application.DoEvents between checks, so these timers keep ticking on this
        ' thread until all ten are off. With the default limit, a timer still running after 10
        ' seconds ends the test with a TimeoutException. The non-short-circuit Or reads every flag
        ' on each pass.
        Dim f = MainForm
        Game.Pump(Function() Not (f.Timer_Down.Enabled Or f.Timer_Up.Enabled Or f.Timer_Bet.Enabled Or
                  f.Timer_OhOh.Enabled Or f.Timer_DealBacks.Enabled Or f.Timer_DealUpCards.Enabled Or
                  f.Timer_DrawBacks.Enabled Or f.Timer_DrawCards.Enabled Or f.Timer_CheckHands.Enabled Or
                  f.Timer_Final.Enabled))
    End Sub

    ''' <summary>A new machine by the program's own reset: no bankroll, 1 coin at $1, no hand.</summary>
    Sub Fresh()
        ' Waiting first means no deal, draw or payout timer left by an earlier step can tick after
        ' the reset and change the new machine's state.
        Settle()
        Reset_and_Restart()
    End Sub

    ''' <summary>
    ''' A left click on a picture button: the button-down message goes to the picture's own window
    ''' procedure, which raises its MouseDown and so runs the form's handler.
    ''' </summary>
    Sub Press(picture As PictureBox)
        ' &H201 is the Win32 WM_LBUTTONDOWN message, and wParam 1 marks the left button as down.
        ' Handing it straight to WindowTarget.OnMessage runs the picture's handler at once,
        ' without the message queue and without the window needing to be on screen. Reading Handle
        ' creates the window if it does not exist yet.
        picture.WindowTarget.OnMessage(Message.Create(picture.Handle, &H201, New IntPtr(1), IntPtr.Zero))
        Settle()
    End Sub

    Sub Deal()
        ' DealCardsOption is called directly, as the Deal menu would; Settle then lets the deal
        ' animation finish so the cards and labels are final before any assert.
        MainForm.DealCardsOption()
        Settle()
    End Sub

    ''' <summary>Puts the cards, e.g. "Ts Jh Qc Kd As" (suits as LoadCards numbers them), and judges them.</summary>
    Sub Judge(cards As String)
        ' Each card is a rank letter and a suit letter, each turned into a 1-based position: "Ts"
        ' gives value 10 and suit 1, and "Kd" gives 13 and 2. A letter outside the strings gives
        ' 0. A string with fewer than five cards throws, because Split is indexed by n.
        Dim v(4), s(4) As Short
        For n = 0 To 4
            Dim card = cards.Split(" "c)(n)
            v(n) = CShort("A23456789TJQK".IndexOf(card(0)) + 1)
            s(n) = CShort("sdch".IndexOf(card(1)) + 1)
        Next
        ' The shared card values and suits are overwritten, so CheckHands judges exactly these
        ' five cards and none that were dealt.
        V1 = v(0) : V2 = v(1) : V3 = v(2) : V4 = v(3) : V5 = v(4)
        S1 = s(0) : S2 = s(1) : S3 = s(2) : S4 = s(3) : S5 = s(4)
        CheckHands()
        Settle()
    End Sub
End Module

''' <summary>
''' Each test runs inside Game.Run on the program's single thread, against the one MainForm and its
''' process-wide state. Tests therefore start from Fresh, and any setting they change is put back in
''' a Finally block.
''' </summary>
Public Class GameTests
    ''' <summary>
    ''' The item number indexes the menu array built below, and highest is the largest bankroll at
    ''' which that item still fills up. For example, item 0 refuses at 901 but takes 900 to 1000.
    ''' Items 5 and 6 take 999 to 1000, and item 4 works only from 0.
    ''' </summary>
    <Theory>
    <InlineData(0, 900)>
    <InlineData(1, 750)>
    <InlineData(2, 500)>
    <InlineData(3, 250)>
    <InlineData(4, 0)>
    <InlineData(5, 999)>
    <InlineData(6, 999)>
    Public Sub BankrollItemsFillUpTo1000AndNoFurther(item As Integer, highest As Integer)
        Game.Run(Sub()
                     Dim f = MainForm
                     Dim menu = {f.mnu_Play_Bankroll_100, f.mnu_Play_Bankroll_250, f.mnu_Play_Bankroll_500,
                                 f.mnu_Play_Bankroll_750, f.mnu_Play_Bankroll_1000, f.mnu_Play_Bankroll_MaxAmount,
                                 f.cMNU_MaxBankroll}(item)
                     Fresh()
                     ' One dollar over the limit, the click must be refused with a single "Game
                     ' Alert" and leave the bankroll as it was.
                     Bankroll = highest + 1
                     menu.PerformClick()
                     Assert.Equal(highest + 1, Bankroll)
                     Assert.Equal({"Game Alert"}, Game.Captions)
                     Bankroll = highest
                     menu.PerformClick()
                     Assert.Equal(1000, Bankroll)
                     Assert.Equal("$1,000", f.lbl_Bankroll.Text)
                     Assert.Equal("1,000", f.lbl_AvailableBets.Text)
                     ' The successful click must not show a second message box; Captions was
                     ' emptied when Run began.
                     Assert.Equal(1, Game.Captions.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub BetOneAndMaxBetLightTheCoinColumnBetweenHands()
        Game.Run(Sub()
                     Fresh()
                     ' Fresh leaves no bankroll, so this item gives $100, which the bet and
                     ' display checks below rely on.
                     MainForm.mnu_Play_Bankroll_100.PerformClick()
                     Press(MainForm.pic_BetOne)
                     Assert.Equal(2, CreditsBet)
                     Assert.Equal(Color.Cyan, MainForm.lbl_C_2.ForeColor)
                     Assert.Equal(Color.White, MainForm.lbl_C_1.ForeColor)
                     Assert.Equal("$2.00", MainForm.lbl_AmountBet.Text)
                     ' With $100 and a $2 bet, the display shows 100 / 2 = 50 bets.
                     Assert.Equal("50", MainForm.lbl_AvailableBets.Text)
                     Press(MainForm.pic_MaxBet)
                     Assert.Equal(5, CreditsBet)
                     Assert.Equal(Color.Cyan, MainForm.lbl_C_5.ForeColor)
                     Press(MainForm.pic_MaxBet)
                     Assert.Equal(1, Game.Captions.Count)
                     ' At five coins, Bet One wraps round to a single coin instead of raising an
                     ' alert.
                     Press(MainForm.pic_BetOne)
                     Assert.Equal(1, CreditsBet)
                     Deal()
                     Press(MainForm.pic_BetOne)
                     Press(MainForm.pic_MaxBet)
                     Assert.Equal(1, CreditsBet)
                     ' Once cards are dealt, both bet buttons are refused with alerts (two more,
                     ' three in all) and the bet stays at one coin.
                     Assert.Equal(3, Game.Captions.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub CreditValueArrowsStayWithin1To5AndTheBankroll()
        Game.Run(Sub()
                     Fresh()
                     MainForm.mnu_Play_Bankroll_100.PerformClick()
                     ' The credit value is already at its lowest of $1, so the left arrow is
                     ' refused with an alert.
                     Press(MainForm.pic_CV_Left)
                     Assert.Equal(1, CreditValue)
                     Assert.Equal({"Game Alert"}, Game.Captions)
                     For n = 1 To 4
                         Press(MainForm.pic_CV_Right)
                     Next
                     Assert.Equal(5, CreditValue)
                     Assert.Equal("$5.00", MainForm.lbl_CreditValue.Text)
                     ' One coin at $5 makes the amount bet equal to the credit value.
                     Assert.Equal("$5.00", MainForm.lbl_AmountBet.Text)
                     Press(MainForm.pic_CV_Right)
                     Assert.Equal(5, CreditValue)
                     Assert.Equal(2, Game.Captions.Count)
                     Bankroll = 3
                     ' With only $3 left, the right arrow cuts the credit value down to the
                     ' bankroll, with no message box.
                     Press(MainForm.pic_CV_Right)
                     Assert.Equal(3, CreditValue)
                     Assert.Equal("$3.00", MainForm.lbl_CreditValue.Text)
                     Assert.Equal(2, Game.Captions.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DealShowsFiveFacesAndTakesTheBetAndAFreeGame()
        Game.Run(Sub()
                     Fresh()
                     MainForm.mnu_Play_Bankroll_100.PerformClick()
                     ' The credit value is $2 and max bet is five coins, so the deal takes $10 and
                     ' leaves 100 − 10 = 90.
                     Press(MainForm.pic_CV_Right)
                     Press(MainForm.pic_MaxBet)
                     Dim games = TotalGames
                     Deal()
                     Dim faces = {MainForm.pic_Card_1, MainForm.pic_Card_2, MainForm.pic_Card_3,
                                  MainForm.pic_Card_4, MainForm.pic_Card_5}.Select(Function(p) p.Image).ToList()
                     Assert.True(Dealt)
                     Assert.False(HandOver)
                     Assert.DoesNotContain(Nothing, faces)
                     ' The faces must be real cards: none may be empty or the image held in
                     ' CardForm.pic_Temp, and all five must differ.
                     Assert.DoesNotContain(CardForm.pic_Temp.Image, faces)
                     Assert.Equal(5, faces.Distinct().Count())
                     Assert.Equal(90, Bankroll)
                     Assert.Equal("$90", MainForm.lbl_Bankroll.Text)
                     Assert.Equal((games - 1).ToString(), MainForm.lbl_TotalGames.Text)
                     ' A second deal while the hand is still open is refused with one alert and
                     ' takes no second bet.
                     MainForm.DealCardsOption()
                     Assert.Equal({"Game Alert"}, Game.Captions)
                     Assert.Equal(90, Bankroll)
                 End Sub)
    End Sub

    <Fact>
    Public Sub HoldButtonsToggleOnlyAfterADeal()
        Game.Run(Sub()
                     Fresh()
                     MainForm.mnu_Play_Bankroll_100.PerformClick()
                     ' Before any deal a hold press changes nothing.
                     Press(MainForm.pic_Hold_2)
                     Assert.False(Hold_2)
                     Deal()
                     Press(MainForm.pic_Hold_2)
                     Assert.True(Hold_2)
                     Assert.Same(GraphicsForm.pic_Hold_Up_T.Image, MainForm.pic_Hold_2.Image)
                     Press(MainForm.pic_Hold_2)
                     Assert.False(Hold_2)
                     Assert.Same(GraphicsForm.pic_Hold_Up_F.Image, MainForm.pic_Hold_2.Image)
                 End Sub)
    End Sub

    <Fact>
    Public Sub DrawReplacesTheUnheldCardsAndPaysByThePayTable()
        Game.Run(Sub()
                     Fresh()
                     MainForm.mnu_Play_Bankroll_100.PerformClick()
                     ' Setting the count to 99 makes this hand the 100th, which the Top 10 check
                     ' at the end depends on.
                     Recap_TotalHandsPlayed = 99
                     Deal()
                     Dim held = MainForm.pic_Card_1.Image
                     Press(MainForm.pic_Hold_1)
                     ' Positions 2 to 5 draw C07 to C10: the four kings.
                     C07 = 13 : C08 = 26 : C09 = 39 : C10 = 52
                     ' The asserts below show that 13 is the spade king and 52 the heart king.
                     MainForm.mnu_Play_DrawCards.PerformClick()
                     Settle()
                     Assert.Same(held, MainForm.pic_Card_1.Image)
                     Assert.Same(CardForm.pic_Spade_13.Image, MainForm.pic_Card_2.Image)
                     Assert.Same(CardForm.pic_Heart_13.Image, MainForm.pic_Card_5.Image)
                     Assert.Equal("4-Kind", Hand)
                     Assert.Equal(Color.Cyan, MainForm.lbl_4K_1.ForeColor)
                     Assert.Equal("$25.00", MainForm.lbl_AmountPaid.Text)
                     ' One coin at $1: the bankroll is 100 − 1 + 25 = 124, and net winnings are
                     ' 124 − 100 = $24. The 4-Kind entry lights in column 1, the one-coin column.
                     Assert.Equal(124, Bankroll)
                     Assert.Equal("$124", MainForm.lbl_Bankroll.Text)
                     Assert.Equal("1", MainForm.lbl_GS_HandsWon.Text)
                     Assert.Equal("1", MainForm.lbl_Won_4K.Text)
                     Assert.Equal("$24", MainForm.lbl_GS_NetWinnings.Text)
                     Assert.True(HandOver)
                     ' The 100th hand with net winnings meets the Top 10 requirements.
                     Assert.Equal({"Congratulations"}, Game.Captions)
                 End Sub)
    End Sub

    <Fact>
    Public Sub TheLastFreeHandEndsTheTrialAndDealingStops()
        Game.Run(Sub()
                     Fresh()
                     MainForm.mnu_Play_Bankroll_100.PerformClick()
                     ' The counters are saved so they can be put back afterwards; otherwise the
                     ' trial would stay expired for every later test in the process.
                     Dim kept = {FreeGames, GameNum, TotalGames}
                     FreeGames = 0 : GameNum = 1 : TotalGames = 1
                     Try
                         Deal()
                         Assert.Equal("0", MainForm.lbl_TotalGames.Text)
                         MainForm.DrawCardsOption()
                         Settle()
                         ' Distinct lets the expiry notice appear more than once, but every
                         ' message box must carry that caption.
                         Assert.Equal({"Free Trial Period Has Expired"}, Game.Captions.Distinct())
                         Dim left = Bankroll
                         Deal()
                         ' After expiry a deal takes no bet and deals no cards.
                         Assert.False(Dealt)
                         Assert.Equal(left, Bankroll)
                     Finally
                         ' FreeOver is reset along with the counters, so later tests can deal.
                         FreeOver = False
                         FreeGames = kept(0) : GameNum = kept(1) : TotalGames = kept(2)
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub NewMachineWaitsForACompletedHandThenStartsAfresh()
        Game.Run(Sub()
                     Fresh()
                     MainForm.mnu_Play_Bankroll_100.PerformClick()
                     MainForm.mnu_Play_NewMachine.PerformClick()
                     MainForm.cMNU_NewMachine.PerformClick()
                     ' With no completed hand, both the menu and the right-click New Machine are
                     ' refused, one alert each.
                     Assert.Equal({"Game Alert", "Game Alert"}, Game.Captions)
                     Assert.Equal(100, Bankroll)
                     Deal()
                     MainForm.DrawCardsOption()
                     Settle()
                     Assert.Equal(1, Recap_TotalHandsWon + Recap_TotalHandsLost)
                     MainForm.mnu_Play_NewMachine.PerformClick()
                     ' After a finished hand, New Machine zeroes the bankroll and the hand
                     ' statistics without showing a message box.
                     Assert.Equal(0, Bankroll)
                     Assert.Equal("$0", MainForm.lbl_Bankroll.Text)
                     Assert.Equal("0", MainForm.lbl_GS_NumHands.Text)
                     Assert.Equal(0, Recap_TotalHandsWon + Recap_TotalHandsLost)
                     Recap_TotalHandsWon = 1
                     Bankroll = 50
                     ' Any recorded win is enough for the right-click item to reset too, again
                     ' with no message box, so the count stays at 2.
                     MainForm.cMNU_NewMachine.PerformClick()
                     Assert.Equal(0, Bankroll)
                     Assert.Equal(0, Recap_TotalHandsWon)
                     Assert.Equal(2, Game.Captions.Count)
                 End Sub)
    End Sub

    <Fact>
    Public Sub KingsOrBetterRaisesThePairThresholdAndShowsItsLogo()
        Game.Run(Sub()
                     Fresh()
                     MainForm.mnu_Play_Bankroll_100.PerformClick()
                     MainForm.mnu_Options_Game_Kings.PerformClick()
                     Try
                         Assert.Equal(4, GameType)
                         ' The asserts expect switching to Kings or Better to empty the bankroll.
                         Assert.Equal(0, Bankroll)
                         Assert.Equal("  Kings or Better", MainForm.lbl_JB.Text)
                         ' Loading the file gives a different Image object, so both images are
                         ' re-encoded as PNG and compared byte for byte.
                         Assert.Equal(Png(Image.FromFile(strPath & "/Graphics/Center_Logo-Kings.bmp")),
                                      Png(MainForm.pic_Center_GameType.Image))
                         Judge("Qs Qh 2c 5d 9s")
                         ' A pair of queens no longer pays, while kings are still reported under
                         ' the "Jacks+" name.
                         Assert.Equal("", Hand)
                         Judge("Ks Kh 2c 5d 9s")
                         Assert.Equal("Jacks+", Hand)
                     Finally
                         ' Jacks or Better is restored even if an assert fails, so later tests
                         ' judge hands by the usual game.
                         MainForm.mnu_Options_Game_Jacks.PerformClick()
                     End Try
                     Assert.Equal("  Jacks or Better", MainForm.lbl_JB.Text)
                 End Sub)
    End Sub

    Private Shared Function Png(picture As Image) As Byte()
        Using bytes As New MemoryStream()
            ' Saving both images through the same PNG encoder turns content equality into equality
            ' of byte arrays, whatever format each image came from.
            picture.Save(bytes, Imaging.ImageFormat.Png)
            Return bytes.ToArray()
        End Using
    End Function

    <Fact>
    Public Sub ScreenSize1024x768ShowsTheSidePanelsAnd800x600HidesThem()
        Game.Run(Sub()
                     Dim f = MainForm
                     ' A control's Visible reads False while its form is hidden, so the form must
                     ' be shown before the panels can be checked.
                     f.Show()
                     Try
                         f.mnu_Options_ScreenSize_1024x768.PerformClick()
                         Assert.Equal(2, Display)
                         Assert.Equal(New Size(1024, 768), f.Size)
                         Assert.True(f.pic_HandsWon.Visible And f.pic_GameStats.Visible And f.lbl_GS_NetWinnings.Visible)
                         Assert.False(f.pic_Logo_Vertical.Visible)
                         f.mnu_Options_ScreenSize_800x600.PerformClick()
                         Assert.Equal(1, Display)
                         Assert.Equal(New Size(800, 600), f.Size)
                         Assert.False(f.pic_HandsWon.Visible Or f.pic_GameStats.Visible Or f.lbl_GS_NetWinnings.Visible)
                         Assert.True(f.pic_Logo_Vertical.Visible)
                     Finally
                         f.Hide()
                     End Try
                 End Sub)
    End Sub

    <Fact>
    Public Sub SoundMenuTurnsTheSoundsOffAndOn()
        Game.Run(Sub()
                     Dim kept = Sound
                     Try
                         Sound = True
                         ' PerformSelect raises the menu's Select event, which is where the Sound
                         ' item's caption is set before the menu opens.
                         MainForm.mnu_Options.PerformSelect()
                         Assert.Equal("Turn Sound Off", MainForm.mnu_Options_Sound.Text)
                         MainForm.mnu_Options_Sound.PerformClick()
                         Assert.False(Sound)
                         ' With the sound off, PlayWAVfile leaves the bare name: nothing is played.
                         MainForm.mnu_Options_ExitSound_Test.PerformClick()
                         Assert.Equal("thank-you.wav", WAV_FileName)
                         MainForm.mnu_Options.PerformSelect()
                         Assert.Equal("Turn Sound On", MainForm.mnu_Options_Sound.Text)
                         MainForm.mnu_Options_Sound.PerformClick()
                         Assert.True(Sound)
                         ' Turning the sound back on leaves the full path of ok.wav in
                         ' WAV_FileName.
                         Assert.Equal(strPath & "/WAV/ok.wav", WAV_FileName)
                     Finally
                         Sound = kept
                     End Try
                 End Sub)
    End Sub
End Class

Public Class ContextMenuTests
    <Fact>
    Public Sub RightClickMenuOffersStatsAndHandsWonOnlyAt800x600()
        Game.Run(Sub()
                     Dim f = MainForm
                     ' OnPopup is protected, so it is called by reflection; it raises Popup, which
                     ' sets which items the menu shows, without opening the menu on screen.
                     Dim popup = Sub() GetType(ContextMenu).GetMethod("OnPopup", Reflection.BindingFlags.NonPublic Or
                                     Reflection.BindingFlags.Instance).Invoke(f.ContextMenu, {EventArgs.Empty})
                     Assert.Same(f.ContextMenu1, f.ContextMenu)
                     Display = 2
                     popup()
                     ' At 1024x768 the side panels already show the stats, so the menu hides those
                     ' items; at 800x600 it offers them along with Register.
                     Assert.False(f.cMNU_GameStats.Visible Or f.cMNU_HandsWon.Visible)
                     Display = 1
                     popup()
                     Assert.True(f.cMNU_GameStats.Visible And f.cMNU_HandsWon.Visible And f.cMNU_Register.Visible)
                 End Sub)
    End Sub
End Class
