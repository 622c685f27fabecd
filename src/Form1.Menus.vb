' Menu and context-menu handlers for the main game window. Each click handler first checks shared
' game state such as Bankroll, Dealt, Display, GameType, Sound and the Recap_ hand counters. It
' then usually calls RefreshScreen and either opens a modal form, tops up the bankroll, changes a
' setting or restarts the machine. Popup and Select handlers run as a menu opens, and they set
' each item's Enabled, Visible, Checked or Text from that state. Every bankroll top-up uses one
' order: set AddedToBankroll, call UpdateBankroll, Get_Number_of_Bets and RefreshScreen, then play
' ok.wav. Deal and draw do not act directly; they set Button and enable Timer_Down.
Partial Public Class Form1

    Inherits System.Windows.Forms.Form

#Region " Code to Handle ContextMenu Options "
    ''' <summary>
    ''' Runs each time the context menu opens, so item visibility follows the current state. The
    ''' stats and hands-won items exist only when Display is 1.
    ''' </summary>
    Private Sub ContextMenu1_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ContextMenu1.Popup

        ' TorF is only a True constant, so comparing a flag with TorF is the same as testing the
        ' flag itself.
        Dim TorF As Boolean = True

        If Display = 1 Then
            cMNU_GameStats.Enabled = True
            cMNU_GameStats.Visible = True
            cMNU_HandsWon.Enabled = True
            cMNU_HandsWon.Visible = True
        Else
            cMNU_GameStats.Enabled = False
            cMNU_GameStats.Visible = False
            cMNU_HandsWon.Enabled = False
            cMNU_HandsWon.Visible = False
        End If

        ' There is no Else branch, so once RegisteredVersion has hidden the register item, no
        ' later popup shows it again.
        If RegisteredVersion = TorF Then
            cMNU_Register.Enabled = False
            cMNU_Register.Visible = False
        End If

    End Sub
    ''' <summary>
    ''' Tops the bankroll up to exactly 1000 rather than adding a fixed sum. For example, with
    ''' Bankroll at 640, AddedToBankroll becomes 360.
    ''' </summary>
    Private Sub cMNU_MaxBankroll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_MaxBankroll.Click

        ' A bankroll of 1000 or more is refused, so AddedToBankroll can never be zero or negative
        ' here.
        If Bankroll >= 1000 Then
            MsgBox_BankrollAlreadyOver1000()
        Else
            ' AddedToBankroll is set before UpdateBankroll, Get_Number_of_Bets and RefreshScreen
            ' run, the same order used by every top-up handler in this file.
            AddedToBankroll = 1000 - Bankroll
            UpdateBankroll()
            Get_Number_of_Bets()
            RefreshScreen()

            WAV_FileName = "ok.wav"
            PlayWAVfile()

        End If

    End Sub
    ''' <summary>
    ''' A new machine needs at least one finished hand, judged by the won and lost counters both
    ''' being zero.
    ''' </summary>
    Private Sub cMNU_NewMachine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_NewMachine.Click

        If Recap_TotalHandsLost = 0 And Recap_TotalHandsWon = 0 Then
            MsgBox("A new machine is not available until you  " & NL _
            & "have completed at least 1 hand. ", MsgBoxStyle.Exclamation, "Game Alert")
        Else
            RefreshScreen()
            Reset_and_Restart()
        End If

    End Sub
    Private Sub cMNU_GameStats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_GameStats.Click

        ' This item tests Recap_TotalHandsPlayed, while mnu_Scores_Stats_Click tests the won and
        ' lost counters for the same rule.
        If Recap_TotalHandsPlayed = 0 Then
            MsgBox("Game Stats are not available until " & NL _
            & "you have completed 1 hand. ", MsgBoxStyle.Exclamation, "Game Alert")
        Else
            RefreshScreen()
            ' ShowDialog is modal, so the game window waits until the stats form is closed.
            StatsForm.ShowDialog()
        End If

    End Sub
    Private Sub cMNU_HandsWon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_HandsWon.Click

        RefreshScreen()
        HandsWonForm.ShowDialog()

    End Sub
    Private Sub cMNU_PokerHands_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_PokerHands.Click

        RefreshScreen()
        KeyForm.ShowDialog()

    End Sub
    Private Sub cMNU_OddsCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_OddsCalculator.Click

        RefreshScreen()
        OddsCalcForm.ShowDialog()

    End Sub
    ''' <summary>
    ''' Card backs can only be changed between hands; while Dealt is True the click does nothing and
    ''' shows no message.
    ''' </summary>
    Private Sub cMNU_CardBacks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_CardBacks.Click

        If Dealt = False Then
            RefreshScreen()
            BackForm.ShowDialog()
        End If

    End Sub
    Private Sub cMNU_Backgrounds_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_Backgrounds.Click

        RefreshScreen()
        BackgroundForm.ShowDialog()

    End Sub
    ''' <summary>
    ''' Opens the registration page by running the program at BrowserPath with the page address as
    ''' its argument.
    ''' </summary>
    Private Sub cMNU_Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_Register.Click

        RefreshScreen()

        ' Any failure to start the process lands in the Catch, which shows the page address so the
        ' user can open it by hand.
        Try
            System.Diagnostics.Process.Start(BrowserPath, "http://www.vpgames.example/games-freeware-shareware-vp_registration.html")
        Catch
            MsgBox("This program is unable to start the default browser (MS Internet " & NL _
            & "Explorer). Regardless of your browser preference, please select" & NL _
            & "Browser Setup from the menu and follow the instructions so your" & NL _
            & "browser will be able to start as intended. " & NL & "" & NL _
           & "Website Address: http://www.vpgames.example/games-freeware-shareware-vp_registration.html", _
           MsgBoxStyle.Exclamation, "Browser Alert")
            RefreshScreen()
        End Try

    End Sub
    ''' <summary>
    ''' Same pattern as cMNU_Register_Click, but for the main site address.
    ''' </summary>
    Private Sub cMNU_Website_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMNU_Website.Click

        RefreshScreen()

        Try
            System.Diagnostics.Process.Start(BrowserPath, "http://www.vpgames.example/")
        Catch
            MsgBox("This program is unable to start the default browser (MS Internet " & NL _
            & "Explorer). Regardless of your browser preference, please select" & NL _
            & "Browser Setup from the menu and follow the instructions so your" & NL _
            & "browser will be able to start as intended. " & NL & "" & NL _
            & "Website Address: http://www.vpgames.example/", MsgBoxStyle.Exclamation, "Browser Alert")
            RefreshScreen()
        End Try

    End Sub
#End Region

#Region " Code to Handle 'Play' Options "
    Private Sub mnu_Play_DealCards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_DealCards.Click

        DealCardsOption()

    End Sub
    ''' <summary>
    ''' Public so that code outside this menu can run the same deal checks. The ElseIf chain stops
    ''' at the first true test, so its order decides which message appears. FreeOver, SecurityAlert
    ''' and a deal already in progress end the call silently. A zero bankroll, a bet above the
    ''' bankroll or cards already dealt each show a message. The deal itself goes ahead only when
    ''' HandOver is True; if no test matches, nothing happens.
    ''' </summary>
    Public Sub DealCardsOption()

        Dim TorF As Boolean = True

        If FreeOver = TorF Then
            ' don't do anything
        ElseIf SecurityAlert = TorF Then
            ' don't do anything
        ElseIf Bankroll = 0 Then
            ' This is tested before the bet-size check, so an empty bankroll asks for a bankroll
            ' amount instead of reporting the bet as too large.
            MsgBox("Please select a Bankroll amount from the Play " & NL _
             & "menu option before making this selection. ", MsgBoxStyle.Exclamation, "Game Alert")
        ElseIf DealStarted = TorF And DealFinished = False Then
            ' don't do anything
        ElseIf AmountBet > Bankroll Then
            MsgBox("The amount of your bet is larger than your Bankroll. " & NL _
             & "You do not have sufficient funds to play this hand" & NL _
             & "unless you first lower your bet. ", MsgBoxStyle.Exclamation, "Game Alert")
        ElseIf Dealt = TorF Then
            MsgBox("Your cards have already been dealt. Please " & NL _
             & "finish this hand by selecting all of the cards " & NL _
             & "that you want to HOLD and then click on the " & NL _
             & "Draw Cards' button to complete your hand. ", _
             MsgBoxStyle.Exclamation, "Game Alert")
        ElseIf HandOver = TorF Then ' means ok to proceed with option
            ' The deal pulsar is hidden as soon as a deal is accepted.
            MainForm.pic_Deal_Pulsar.Visible = False

            ' The stake is counted in whole units before the bankroll is reduced. For example,
            ' CreditValue 5 and CreditsBet 3 add 15.
            Recap_TotalAmountBet = Recap_TotalAmountBet + _
            (CreditValue * CreditsBet)
            ' The hand total is updated first, and the bankroll is reduced last, after the cards,
            ' flags and timer are set up.
            GetCardsReady()
            DealStarted = True
            ' Button is set just before Timer_Down is enabled, and DrawCardsOption sets
            ' "DrawCards" the same way. The string therefore tells the two actions apart when the
            ' timer starts.
            Button = "DealCards"
            Timer_Down.Enabled = True
            Update_Free_Games()
            Reduce_Bankroll_by_Bet()
        End If

    End Sub
    Private Sub mnu_Play_DrawCards_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_DrawCards.Click

        DrawCardsOption()

    End Sub
    ''' <summary>
    ''' A draw is only possible after a deal. When Dealt is False the user is pointed to the deal
    ''' button instead.
    ''' </summary>
    Public Sub DrawCardsOption()

        If Dealt = False Then
            MsgBox("To play a new hand, please click " & NL _
            & "on the Deal Cards' button. ", MsgBoxStyle.Exclamation, "Game Alert")
        Else
            ' Like the deal path, this hides its pulsar and hands the work to Timer_Down with
            ' Button set to "DrawCards".
            MainForm.pic_Draw_Pulsar.Visible = False

            Button = "DrawCards"
            Timer_Down.Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Same rule and steps as the context-menu New Machine item.
    ''' </summary>
    Private Sub mnu_Play_NewMachine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_NewMachine.Click

        If Recap_TotalHandsLost = 0 And Recap_TotalHandsWon = 0 Then
            MsgBox("A new machine is not available until you  " & NL _
             & "have completed at least 1 hand. ", MsgBoxStyle.Exclamation, "Game Alert")
        Else
            RefreshScreen()
            Reset_and_Restart()
        End If

    End Sub
    ''' <summary>
    ''' Adds a fixed 100 but refuses any top-up that would pass 1000. For example, 900 plus 100
    ''' gives exactly 1000 and is allowed, while 901 is refused.
    ''' </summary>
    Private Sub mnu_Play_Bankroll_100_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Bankroll_100.Click

        If Bankroll >= 1000 Then
            MsgBox_BankrollAlreadyOver1000()
        ElseIf Bankroll >= 901 Then 'already 901 - 999 + what user wants to add = over 1000
            MsgBox_BankrollWillExceed1000()
        Else
            AddedToBankroll = 100
            UpdateBankroll()
            Get_Number_of_Bets()
            RefreshScreen()

            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If

    End Sub
    ''' <summary>
    ''' The limit is 751, since 750 plus 250 is exactly 1000.
    ''' </summary>
    Private Sub mnu_Play_Bankroll_250_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Bankroll_250.Click

        If Bankroll >= 1000 Then
            MsgBox_BankrollAlreadyOver1000()
        ElseIf Bankroll >= 751 Then 'already 751 - 999 + what user wants to add = over 1000
            MsgBox_BankrollWillExceed1000()
        Else
            AddedToBankroll = 250
            UpdateBankroll()
            Get_Number_of_Bets()
            RefreshScreen()

            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If

    End Sub
    ''' <summary>
    ''' The limit is 501, since 500 plus 500 is exactly 1000.
    ''' </summary>
    Private Sub mnu_Play_Bankroll_500_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Bankroll_500.Click

        If Bankroll >= 1000 Then
            MsgBox_BankrollAlreadyOver1000()
        ElseIf Bankroll >= 501 Then 'already 501 - 999 + what user wants to add = over 1000
            MsgBox_BankrollWillExceed1000()
        Else
            AddedToBankroll = 500
            UpdateBankroll()
            Get_Number_of_Bets()
            RefreshScreen()

            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If

    End Sub
    ''' <summary>
    ''' The limit is 251, since 250 plus 750 is exactly 1000.
    ''' </summary>
    Private Sub mnu_Play_Bankroll_750_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Bankroll_750.Click

        If Bankroll >= 1000 Then
            MsgBox_BankrollAlreadyOver1000()
        ElseIf Bankroll >= 251 Then 'already 251 - 999 + what user wants to add = over 1000
            MsgBox_BankrollWillExceed1000()
        Else
            AddedToBankroll = 750
            UpdateBankroll()
            Get_Number_of_Bets()
            RefreshScreen()

            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If

    End Sub
    ''' <summary>
    ''' A full 1000 is only added when Bankroll is below 1, for example an empty bankroll of 0.
    ''' </summary>
    Private Sub mnu_Play_Bankroll_1000_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Bankroll_1000.Click

        If Bankroll >= 1000 Then
            MsgBox_BankrollAlreadyOver1000()
        ElseIf Bankroll >= 1 Then 'already 1 - 999 + what user wants to add = over 1000
            MsgBox_BankrollWillExceed1000()
        Else
            AddedToBankroll = 1000
            UpdateBankroll()
            Get_Number_of_Bets()
            RefreshScreen()

            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If

    End Sub
    ''' <summary>
    ''' Same top-up-to-1000 logic as the context-menu max bankroll item. With Bankroll at 999, only
    ''' 1 is added.
    ''' </summary>
    Private Sub mnu_Play_Bankroll_MaxAmount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Bankroll_MaxAmount.Click

        If Bankroll >= 1000 Then
            MsgBox_BankrollAlreadyOver1000()
        Else
            AddedToBankroll = 1000 - Bankroll
            UpdateBankroll()
            Get_Number_of_Bets()
            RefreshScreen()

            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If

    End Sub
    ''' <summary>
    ''' The screen is refreshed before EndGame is handed control.
    ''' </summary>
    Private Sub mnu_Play_Exit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Play_Exit.Click

        RefreshScreen()
        EndGame()

    End Sub

#End Region

#Region " Code to Handle 'Options' Options "
    ''' <summary>
    ''' Select fires as the Options menu is highlighted, so the card-backs state and the sound
    ''' toggle text reflect the moment it opens.
    ''' </summary>
    Private Sub mnu_Options_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Options.Select

        'Card Backs
        If BacksVisible = True Then
            mnu_Options_CardBacks.Enabled = True
        Else
            mnu_Options_CardBacks.Enabled = False
        End If

        'Sound
        If Sound = True Then
            mnu_Options_Sound.Text = "Turn Sound Off"
        Else
            mnu_Options_Sound.Text = "Turn Sound On"
        End If

    End Sub
    Private Sub mnu_Options_Background_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Background_Standard.Click

        RefreshScreen()
        BackgroundForm.ShowDialog()

    End Sub
    ''' <summary>
    ''' Lets the user pick any GIF or JPEG as the window background, starting in the Backgrounds
    ''' folder under strPath.
    ''' </summary>
    Private Sub mnu_Options_Background_Others_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Background_Others.Click

        RefreshScreen()

        OpenFileDialog1.InitialDirectory = strPath & "/Backgrounds/"
        OpenFileDialog1.Title = "Select Background File (.gif or .jpg)"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "GIF (*.gif)|*.gif|JPEG (*.jpg)|*.jpg"


        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The old image is kept so it can be disposed, but only after the new file has loaded.
            Dim OldBackground As System.Drawing.Image = Me.BackgroundImage
            Try
                ' Image.FromFile keeps the file open for as long as the image lives, which is why
                ' the previous custom image is disposed below.
                Me.BackgroundImage = System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
            Catch
                strTemp = OpenFileDialog1.FileName
                ' Only the first character of the path is examined, to tell a path starting with
                ' drive A from any other load failure.
                strTemp = Microsoft.VisualBasic.Left(strTemp, 1)

                If UCase(strTemp) = "A" Then
                    MsgBox("Error opening File. Only select files" & NL _
                    & "that are located on your hard drive. ", MsgBoxStyle.Exclamation, "File Error")
                Else
                    MsgBox("Unacceptable file type or damaged file. " & NL _
                     & "Please make another selection.", MsgBoxStyle.Exclamation, "File Error")
                End If
                ' Leaving here keeps the old background, CustomBackground and strCustomBackground
                ' exactly as they were.
                Exit Sub
            End Try
            ' A custom picture before this one held its file open; a standard one is still
            ' BackgroundForm's own.
            If CustomBackground Then OldBackground.Dispose()
            RefreshScreen()
            ' CustomBackground is set only after the dispose test, so that test still describes
            ' the previous picture rather than the new one.
            CustomBackground = True
            strCustomBackground = OpenFileDialog1.FileName
        End If

    End Sub
    ''' <summary>
    ''' Both card-back choices are disabled while a hand is dealt. The Others handler relies on
    ''' this, since it has no Dealt test of its own.
    ''' </summary>
    Private Sub mnu_Options_CardBacks_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Options_CardBacks.Select

        If Dealt = False Then
            mnu_Options_CardBacks_Standard.Enabled = True
            mnu_Options_CardBacks_Others.Enabled = True
        Else
            mnu_Options_CardBacks_Standard.Enabled = False
            mnu_Options_CardBacks_Others.Enabled = False
        End If

    End Sub
    Private Sub mnu_Options_CardBacks_Standard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_CardBacks_Standard.Click

        If Dealt = False Then
            RefreshScreen()
            BackForm.ShowDialog()
        End If

    End Sub
    ''' <summary>
    ''' Loads a BMP card back from the Card Backs folder under strPath and shows it on all five card
    ''' boxes.
    ''' </summary>
    Private Sub mnu_Options_CardBacks_Others_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_CardBacks_Others.Click

        RefreshScreen()

        OpenFileDialog1.InitialDirectory = strPath & "/Card Backs/"
        OpenFileDialog1.Title = "Select Card Back File (.bmp)"
        OpenFileDialog1.FileName = ""
        OpenFileDialog1.Filter = "Bitmaps (*.bmp)|*.bmp"

        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Try
                ' The image is loaded into CardForm.pic_CustomTemp first, so a failed load leaves
                ' the cards on screen unchanged.
                CardForm.pic_CustomTemp.Image = _
                      System.Drawing.Image.FromFile(OpenFileDialog1.FileName)
            Catch
                strTemp = OpenFileDialog1.FileName
                strTemp = Microsoft.VisualBasic.Left(strTemp, 1)

                If UCase(strTemp) = "A" Then
                    MsgBox("Error opening File. Only select files" & NL _
                    & "that are located on your hard drive. ", MsgBoxStyle.Exclamation, "File Error")
                Else
                    MsgBox("Unacceptable file type or damaged file. " & NL _
                     & "Please make another selection.", MsgBoxStyle.Exclamation, "File Error")
                End If
                ' On failure, CustomCardBack and strCustomCardBack keep their earlier values.
                Exit Sub
            End Try
            RefreshScreen()
            CustomCardBack = True
            strCustomCardBack = OpenFileDialog1.FileName
            ' All five card boxes are given the same Image object, so they share one image rather
            ' than holding five copies.
            MainForm.pic_Card_1.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_2.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_3.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_4.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_5.Image = CardForm.pic_CustomTemp.Image
        End If

    End Sub
    ''' <summary>
    ''' GameType 1 to 4 maps to Tens, Jacks, Queens and Kings. The current game is checked and
    ''' disabled so it cannot be picked again. Any other value leaves the items as they were.
    ''' </summary>
    Private Sub mnu_Options_Game_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Options_Game.Select
        Select Case GameType
            Case 1
                mnu_Options_Game_Tens.Checked = True
                mnu_Options_Game_Tens.Enabled = False
                mnu_Options_Game_Jacks.Checked = False
                mnu_Options_Game_Jacks.Enabled = True
                mnu_Options_Game_Queens.Checked = False
                mnu_Options_Game_Queens.Enabled = True
                mnu_Options_Game_Kings.Checked = False
                mnu_Options_Game_Kings.Enabled = True
            Case 2
                mnu_Options_Game_Tens.Checked = False
                mnu_Options_Game_Tens.Enabled = True
                mnu_Options_Game_Jacks.Checked = True
                mnu_Options_Game_Jacks.Enabled = False
                mnu_Options_Game_Queens.Checked = False
                mnu_Options_Game_Queens.Enabled = True
                mnu_Options_Game_Kings.Checked = False
                mnu_Options_Game_Kings.Enabled = True
            Case 3
                mnu_Options_Game_Tens.Checked = False
                mnu_Options_Game_Tens.Enabled = True
                mnu_Options_Game_Jacks.Checked = False
                mnu_Options_Game_Jacks.Enabled = True
                mnu_Options_Game_Queens.Checked = True
                mnu_Options_Game_Queens.Enabled = False
                mnu_Options_Game_Kings.Checked = False
                mnu_Options_Game_Kings.Enabled = True
            Case 4
                mnu_Options_Game_Tens.Checked = False
                mnu_Options_Game_Tens.Enabled = True
                mnu_Options_Game_Jacks.Checked = False
                mnu_Options_Game_Jacks.Enabled = True
                mnu_Options_Game_Queens.Checked = False
                mnu_Options_Game_Queens.Enabled = True
                mnu_Options_Game_Kings.Checked = True
                mnu_Options_Game_Kings.Enabled = False
        End Select

    End Sub
    ''' <summary>
    ''' GameType and NewGameType are set before Reset_New_Game_Type and Reset_and_Restart run.
    ''' Unlike New Machine, there is no finished-hand check, so switching is allowed at any time.
    ''' </summary>
    Private Sub mnu_Options_Game_Tens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Game_Tens.Click

        GameType = 1
        NewGameType = True
        RefreshScreen()
        Reset_New_Game_Type()
        Reset_and_Restart()

    End Sub
    Private Sub mnu_Options_Game_Jacks_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Game_Jacks.Click

        GameType = 2
        NewGameType = True
        RefreshScreen()
        Reset_New_Game_Type()
        Reset_and_Restart()

    End Sub
    Private Sub mnu_Options_Game_Queens_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Game_Queens.Click

        GameType = 3
        NewGameType = True
        RefreshScreen()
        Reset_New_Game_Type()
        Reset_and_Restart()

    End Sub
    Private Sub mnu_Options_Game_Kings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Game_Kings.Click

        GameType = 4
        NewGameType = True
        RefreshScreen()
        Reset_New_Game_Type()
        Reset_and_Restart()

    End Sub
    ''' <summary>
    ''' Display 1 means 800x600, and any other value is shown as 1024x768. The active size is
    ''' checked and disabled.
    ''' </summary>
    Private Sub mnu_Options_ScreenSize_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Options_ScreenSize.Select

        If Display = 1 Then
            mnu_Options_ScreenSize_800x600.Enabled = False
            mnu_Options_ScreenSize_800x600.Checked = True
            mnu_Options_ScreenSize_1024x768.Enabled = True
            mnu_Options_ScreenSize_1024x768.Checked = False
        Else
            mnu_Options_ScreenSize_800x600.Enabled = True
            mnu_Options_ScreenSize_800x600.Checked = False
            mnu_Options_ScreenSize_1024x768.Enabled = False
            mnu_Options_ScreenSize_1024x768.Checked = True
        End If

    End Sub
    Private Sub mnu_Options_ScreenSize_800x600_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ScreenSize_800x600.Click

        ' Display is set before Display_800x600 runs, so both hold the same size.
        Display = 1
        Display_800x600()

    End Sub
    Private Sub mnu_Options_ScreenSize_1024x768_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ScreenSize_1024x768.Click

        ' Display 2 goes with 1024x768, and it also hides the stats items in the context menu and
        ' Scores menu.
        Display = 2
        Display_1024x768()

    End Sub
    ''' <summary>
    ''' ExitSound 1 means no exit sound, and any other value is shown as Thank You.
    ''' </summary>
    Private Sub mnu_Options_ExitSound_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound.Select

        If ExitSound = 1 Then
            mnu_Options_ExitSound_None.Checked = True
            mnu_Options_ExitSound_None.Enabled = False
            mnu_Options_ExitSound_ThankYou.Checked = False
            mnu_Options_ExitSound_ThankYou.Enabled = True
        Else
            mnu_Options_ExitSound_None.Checked = False
            mnu_Options_ExitSound_None.Enabled = True
            mnu_Options_ExitSound_ThankYou.Checked = True
            mnu_Options_ExitSound_ThankYou.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' The choice is confirmed with ok.wav only when Sound is on.
    ''' </summary>
    Private Sub mnu_Options_ExitSound_None_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound_None.Click

        ExitSound = 1
        RefreshScreen()

        If Sound = True Then
            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If
    End Sub
    Private Sub mnu_Options_ExitSound_ThankYou_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound_ThankYou.Click

        ExitSound = 2
        RefreshScreen()

        If Sound = True Then
            WAV_FileName = "ok.wav"
            PlayWAVfile()
        End If
    End Sub
    ''' <summary>
    ''' The test plays thank-you.wav without checking Sound or ExitSound.
    ''' </summary>
    Private Sub mnu_Options_ExitSound_Test_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_ExitSound_Test.Click

        RefreshScreen()

        WAV_FileName = "thank-you.wav"
        PlayWAVfile()

    End Sub
    ''' <summary>
    ''' Toggles Sound. Turning it off is silent, while turning it on refreshes the screen and plays
    ''' ok.wav as confirmation.
    ''' </summary>
    Private Sub mnu_Options_Sound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Options_Sound.Click

        If Sound = True Then '<-It's on now and user is turning it off
            Sound = False
        Else
            Sound = True
            RefreshScreen()

            If Sound = True Then
                WAV_FileName = "ok.wav"
                PlayWAVfile()
            End If

        End If

    End Sub

#End Region

#Region " Code to Handle 'Scores' Options "

    ''' <summary>
    ''' Stats and hands-won items are shown only at Display 1. The name item's wording depends on
    ''' whether a real name is set.
    ''' </summary>
    Private Sub mnu_Scores_Select(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnu_Scores.Select

        If Display = 1 Then
            mnu_Scores_Stats.Visible = True
            mnu_Scores_HandsWon.Visible = True
        Else
            mnu_Scores_Stats.Visible = False
            mnu_Scores_HandsWon.Visible = False
        End If

        ' Both an empty name and the placeholder "Game Name" count as no name yet.
        If GameName = "" Or GameName = "Game Name" Then
            mnu_Scores_Name.Text = "Enter Game Name"
        Else
            mnu_Scores_Name.Text = "Change Game Name"
        End If

    End Sub
    Private Sub mnu_Scores_Stats_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_Stats.Click

        ' Uses the won and lost counters, matching the New Machine rule, rather than
        ' Recap_TotalHandsPlayed.
        If Recap_TotalHandsLost = 0 And Recap_TotalHandsWon = 0 Then
            MsgBox("Game Stats are not available until you  " & NL _
             & "have completed at least 1 hand. ", MsgBoxStyle.Exclamation, "Game Alert")
        Else
            RefreshScreen()
            StatsForm.ShowDialog()
        End If

    End Sub
    ''' <summary>
    ''' Opens the hands-won form with no hand-count check, unlike the stats item.
    ''' </summary>
    Private Sub mnu_Scores_HandsWon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_HandsWon.Click

        RefreshScreen()
        HandsWonForm.ShowDialog()

    End Sub

#End Region

End Class
