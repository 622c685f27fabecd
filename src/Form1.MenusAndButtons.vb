' Event handlers for the menus and on-screen picture buttons of a draw-poker game form. Most menu
' items redraw with RefreshScreen and then open a modal dialog, or start the program at
' BrowserPath with a web page. Button presses ignore the right mouse button and change shared game
' state such as the hold flags, CreditsBet and CreditValue. Each press stores its name in Button
' and enables Timer_Down, whose tick turns itself off and calls ButtonsDown, so Button must be set
' before the timer is enabled. Rejected credit-value presses also enable Timer_OhOh, which shows a
' limit message or plays a sound after the press has been drawn.
Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

    ''' <summary>
    ''' RefreshScreen runs before ShowDialog so the form is redrawn before the modal dialog blocks
    ''' this handler until it closes.
    ''' </summary>
    Private Sub mnu_Scores_OddsCalculator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_OddsCalculator.Click

        Call RefreshScreen()

        OddsCalcForm.ShowDialog()

    End Sub

    Private Sub mnu_Scores_Name_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_Name.Click

        ' Local True constant that Sound is compared against.
        Const ON_ As Boolean = True

        Call RefreshScreen()

        ' InputBox gives a zero-length string on Cancel as well as on empty input, so after Trim
        ' both cases, and an all-blank entry, take the "Unknown Player" branch.
        GameName = InputBox("Please enter your ""Game Name"" now.", "Your Name is Needed for Top 10 Scores")
        GameName = Trim(GameName)

        If GameName = "" Then
            ' The handler that adds a score rejects this default name, so such a player cannot
            ' reach the Top 10 until they enter a real name.
            GameName = "Unknown Player"
            ' The name label is updated only when Display is 2; in any other display mode only
            ' GameName changes.
            If Display = 2 Then MainForm.lbl_GameName.Text = GameName
            Call MsgBox("Since you have declined to enter a Game Name, " & NL & "you will be known as the ""Unknown Player"" until " & NL & "you decide to change your Game Name. ", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Call RefreshScreen()
        Else
            If Display = 2 Then MainForm.lbl_GameName.Text = GameName
            ' The confirmation sound plays only for an accepted name, never on the default-name
            ' path.
            Call RefreshScreen()
            If Sound = ON_ Then
                WAV_FileName = "ok.wav"
                Call PlayWAVfile()
            End If
        End If

    End Sub

    Private Sub mnu_Scores_View_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_View.Click

        Call RefreshScreen()

        ScoreForm.ShowDialog()

    End Sub

    Private Sub mnu_Scores_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_Reset.Click

        Const ON_ As Boolean = True
        Const CAPTION As String = "Game Alert"
        Dim Msg As String
        Dim Style As MsgBoxStyle
        Dim Response As MsgBoxResult

        ' The empty string between the two NL values leaves a blank line inside the message.
        Msg = "All of the Top 10 Scores will be permanently deleted. " & NL & "" & _
              NL & "Do you want to delete these scores now? "
        ' DefaultButton2 makes No the default, so pressing Enter keeps the scores.
        Style = MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation + MsgBoxStyle.DefaultButton2
        Response = MsgBox(Msg, Style, CAPTION)

        ' A YesNo box can only return Yes or No, so these two cases cover every answer.
        Select Case Response
            Case MsgBoxResult.Yes
                Call RefreshScreen()
                Call ResetScoresToZero()
                If Sound = ON_ Then
                    WAV_FileName = "ok.wav"
                    Call PlayWAVfile()
                End If
            Case MsgBoxResult.No
                Exit Sub
        End Select

    End Sub

    Private Sub mnu_Scores_AddScore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Scores_AddScore.Click

        Const ON_ As Boolean = True

        ' At least 100 hands are needed: 99 is turned away and 100 passes.
        If Recap_TotalHandsPlayed < 100 Then
            Call MsgBox("Sorry... you can not add your Net Winnings to the " & NL & "Top 10 Scores since you have not yet played 100 " & NL & "hands on this machine. ", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        ' The checks run in order (hands played, net winnings, name, already saved), and the first
        ' one that fails shows its message and ends the handler.
        If IsWinner = False Then
            Call MsgBox("Sorry... you can not be added to the Top 10 Scores " & NL & "because you do not have any Net Winnings. ", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        If GameName = "" Or GameName = "Unknown Player" Then
            Call MsgBox("You have not yet entered a Game Name. Please do so " & NL & "before adding your Net Winnings to the Top 10 Scores. ", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        ' ScoreSaved limits each machine to one entry. Score takes the net winnings before
        ' Do_Top10Scores is called, and the flag is set only after that call and the sound, so a
        ' second click reaches the Else message.
        If ScoreSaved = False Then
            Score = Recap_NetWinnings
            Call Do_Top10Scores()
            If Sound = ON_ Then
                WAV_FileName = "ok.wav"
                Call PlayWAVfile()
            End If
            ScoreSaved = True
        Else
            Call MsgBox("Sorry... you have already added your Net Winnings  " & NL & _
                        "to the Top 10 Scores while on this machine. You are " & NL & _
                        "only allowed to do this once per machine played. ", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
        End If

    End Sub

    ''' <summary>
    ''' Runs each time the Internet menu is selected. Registered copies have the Register item
    ''' disabled and hidden; unregistered copies leave it as it is.
    ''' </summary>
    Private Sub mnu_Internet_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet.Select

        Const REGISTERED_ As Boolean = True

        If RegisteredVersion = REGISTERED_ Then
            mnu_Internet_Register.Enabled = False
            mnu_Internet_Register.Visible = False
        End If

    End Sub

    Private Sub mnu_Internet_Browser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_Browser.Click

        Call RefreshScreen()

        BrowserForm.ShowDialog()

    End Sub

    Private Sub mnu_Internet_VisitWebsite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_VisitWebsite.Click

        Call RefreshScreen()

        Try
            ' Process.Start hands the page address to the program at BrowserPath as its argument.
            ' Any exception, such as a bad or empty path, is caught, and the user is sent to
            ' Browser Setup. The other three web handlers follow the same pattern and differ only
            ' in the page.
            System.Diagnostics.Process.Start(BrowserPath, "http://www.vendor.example/")
        Catch
            Call MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & _
                        "Browser Setup from the menu and follow the instructions so your" & NL & _
                        "browser will be able to start as intended. " & NL & "" & NL & _
                        "Website Address: http://www.vendor.example/", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Browser Alert")
            ' The screen is redrawn again after the message box closes, since the box may have
            ' covered the form.
            Call RefreshScreen()
        End Try

    End Sub

    Private Sub mnu_Internet_Register_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_Register.Click

        Call RefreshScreen()

        Try
            System.Diagnostics.Process.Start(BrowserPath, "http://www.vendor.example/games-freeware-shareware-vp_registration.html")
        Catch
            Call MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & _
                        "Browser Setup from the menu and follow the instructions so your" & NL & _
                        "browser will be able to start as intended. " & NL & "" & NL & _
                        "Website Address: http://www.vendor.example/games-freeware-shareware-vp_registration.html", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Browser Alert")
            Call RefreshScreen()
        End Try

    End Sub

    Private Sub mnu_Internet_Support_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_Support.Click

        Call RefreshScreen()

        Try
            System.Diagnostics.Process.Start(BrowserPath, "http://www.vendor.example/support.html")
        Catch
            Call MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & _
                        "Browser Setup from the menu and follow the instructions so your" & NL & _
                        "browser will be able to start as intended. " & NL & "" & NL & _
                        "Website Address: http://www.vendor.example/support.html", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Browser Alert")
            Call RefreshScreen()
        End Try

    End Sub

    Private Sub mnu_Internet_FreeUtility_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Internet_FreeUtility.Click

        Call RefreshScreen()

        Try
            System.Diagnostics.Process.Start(BrowserPath, "http://www.vendor.example/games-freeware-shareware-free_game_utility.html")
        Catch
            Call MsgBox("This program is unable to start the default browser (MS Internet " & NL & "Explorer). Regardless of your browser preference, please select" & NL & _
                        "Browser Setup from the menu and follow the instructions so your" & NL & _
                        "browser will be able to start as intended. " & NL & "" & NL & _
                        "Website Address: http://www.vendor.example/games-freeware-shareware-free_game_utility.html", _
                         MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Browser Alert")
            Call RefreshScreen()
        End Try

    End Sub

    ''' <summary>
    ''' Like the Internet menu, but for registered copies this also hides the separator line above
    ''' the Register item.
    ''' </summary>
    Private Sub mnu_Help_Select(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help.Select

        Const REGISTERED_ As Boolean = True

        If RegisteredVersion = REGISTERED_ Then
            mnu_Help_Line.Visible = False
            mnu_Help_Register.Enabled = False
            mnu_Help_Register.Visible = False
        End If

    End Sub

    Private Sub mnu_Help_Contents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_Contents.Click

        Call RefreshScreen()

        ' With only a file path, Process.Start opens the help file in whatever program the system
        ' associates with it. The path is built from the application's startup folder, so the Help
        ' folder has to sit beside the program.
        System.Diagnostics.Process.Start(System.Windows.Forms.Application.StartupPath & "/Help/Quick Action Help.chm")

    End Sub

    Private Sub mnu_Help_About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_About.Click

        Call RefreshScreen()

        AboutForm.ShowDialog()

    End Sub

    Private Sub mnu_Help_PokerHands_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_PokerHands.Click

        Call RefreshScreen()

        KeyForm.ShowDialog()

    End Sub

    Private Sub mnu_Help_Register_HowTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_Register_HowTo.Click

        Call RefreshScreen()

        RegisterForm.ShowDialog()

    End Sub

    ''' <summary>
    ''' Registered copies get a notice instead of the key entry dialog, so they never see key entry
    ''' again.
    ''' </summary>
    Private Sub mnu_Help_Register_KeyID_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnu_Help_Register_KeyID.Click

        Const REGISTERED_ As Boolean = True

        Call RefreshScreen()

        If RegisteredVersion = REGISTERED_ Then
            Call MsgBox("This is a registered version. There is no longer any " & NL & "need to confirm your registration. Thank you.", _
                         MsgBoxStyle.OkOnly, "Registration Notification")
            Call RefreshScreen()
        Else
            EnterKeyIDForm.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Hold toggles work only after a deal (Dealt). Each left or middle click flips Hold_1, so two
    ''' clicks return it to its first state. Button records which picture ButtonsDown should draw
    ''' pressed when Timer_Down fires.
    ''' </summary>
    Private Sub pic_Hold_1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_Hold_1.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        If Dealt = False Then Exit Sub

        If Hold_1 = False Then
            Hold_1 = True
        Else
            Hold_1 = False
        End If

        Button = "Hold_1"
        Me.Timer_Down.Enabled = True

    End Sub

    ''' <summary>
    ''' Same toggle as the first hold button, applied to Hold_2.
    ''' </summary>
    Private Sub pic_Hold_2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_Hold_2.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        If Dealt = False Then Exit Sub

        If Hold_2 = False Then
            Hold_2 = True
        Else
            Hold_2 = False
        End If

        Button = "Hold_2"

        Me.Timer_Down.Enabled = True

    End Sub

    ''' <summary>
    ''' Same toggle as the first hold button, applied to Hold_3.
    ''' </summary>
    Private Sub pic_Hold_3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_Hold_3.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        If Dealt = False Then Exit Sub

        If Hold_3 = False Then
            Hold_3 = True
        Else
            Hold_3 = False
        End If

        Button = "Hold_3"

        Me.Timer_Down.Enabled = True

    End Sub

    ''' <summary>
    ''' Same toggle as the first hold button, applied to Hold_4.
    ''' </summary>
    Private Sub pic_Hold_4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_Hold_4.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        If Dealt = False Then Exit Sub

        If Hold_4 = False Then
            Hold_4 = True
        Else
            Hold_4 = False
        End If

        Button = "Hold_4"

        Me.Timer_Down.Enabled = True

    End Sub

    ''' <summary>
    ''' Same toggle as the first hold button, applied to Hold_5.
    ''' </summary>
    Private Sub pic_Hold_5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_Hold_5.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        If Dealt = False Then Exit Sub

        If Hold_5 = False Then
            Hold_5 = True
        Else
            Hold_5 = False
        End If

        Button = "Hold_5"

        Me.Timer_Down.Enabled = True

    End Sub

    ''' <summary>
    ''' Any click other than a right click is handed to DealCardsOption, which makes every deal
    ''' decision; this handler checks nothing else.
    ''' </summary>
    Private Sub pic_DealCards_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_DealCards.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        Call DealCardsOption()

    End Sub

    ''' <summary>
    ''' Any click other than a right click is handed to DrawCardsOption, with no other checks here.
    ''' </summary>
    Private Sub pic_DrawCards_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_DrawCards.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        Call DrawCardsOption()

    End Sub

    Private Sub pic_BetOne_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_BetOne.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        ' Betting is locked while a hand is unfinished or a deal has begun; either flag alone
        ' blocks the change.
        If HandOver = False Or DealStarted = True Then
            Call MsgBox("Sorry... you can not change your " & NL & "bet until this hand is over. ", _
                       MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        ' With no bankroll chosen yet, the bet cannot be changed until one is picked from the Play
        ' menu.
        If Bankroll = 0 Then
            Call MsgBox("Please select a Bankroll amount from the Play " & NL & "menu option before making this selection. ", _
                       MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        ' CreditsBet cycles from 1 to 5: 3 becomes 4, and 5 wraps back to 1. A value of 0 becomes
        ' 1.
        If CreditsBet = 5 Then
            CreditsBet = 1
        Else
            CreditsBet = CreditsBet + 1
        End If

        Button = "BetOne"

        BetMade = True

        ' Amount_of_Bet runs before Get_Number_of_Bets and HighlightCoins, so those calls follow
        ' the new CreditsBet; the press is drawn last, by the timer.
        Call Amount_of_Bet()

        Call Get_Number_of_Bets()
        Call HighlightCoins()

        Me.Timer_Down.Enabled = True

    End Sub

    Private Sub pic_MaxBet_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_MaxBet.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        If HandOver = False Or DealStarted = True Then
            Call MsgBox("Sorry... you can not change your " & NL & "bet until this hand is over. ", _
                        MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        If Bankroll = 0 Then
            Call MsgBox("Please select a Bankroll amount from the Play " & NL & "menu option before making this selection. ", _
                       MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        ' Unlike Bet One, Max Bet does not wrap: at 5 or more it only shows a message and nothing
        ' changes.
        If CreditsBet >= 5 Then
            Call MsgBox("Sorry... you have already bet " & NL & "the maximum allowable. ", _
                        MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        CreditsBet = 5

        Button = "MaxBet"

        BetMade = True

        Call Amount_of_Bet()

        Call Get_Number_of_Bets()
        Call HighlightCoins()

        Me.Timer_Down.Enabled = True

    End Sub

    Private Sub pic_CV_Left_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_CV_Left.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        ' Unlike the bet buttons, only HandOver is checked here; DealStarted is not.
        If HandOver = False Then
            Call MsgBox("Sorry... you cannot change Credit Values " & NL & "while this hand is in progress. ", _
                        MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        If Bankroll = 0 Then
            Call MsgBox("Please select a Bankroll amount from the Play " & NL & "menu option before making this selection. ", _
                       MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        ' At the $1 minimum the value stays the same. NoSound is set and Timer_OhOh is enabled so
        ' the minimum message appears after the press is drawn.
        If CreditValue <= 1 Then
            Button = "CV_Left"
            NoSound = True
            Me.Timer_Down.Enabled = True
            Me.Timer_OhOh.Enabled = True
            Exit Sub
        End If

        ' A plain step down, for example 3 becomes 2, and then the bet amount and bet count are
        ' recomputed.
        CreditValue = CreditValue - 1

        Button = "CV_Left"
        NoSound = False

        Me.Timer_Down.Enabled = True

        Call Amount_of_Bet()
        Call Get_Number_of_Bets()

    End Sub

    Private Sub pic_CV_Right_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles pic_CV_Right.MouseDown

        If e.Button = MouseButtons.Right Then Exit Sub

        If HandOver = False Then
            Call MsgBox("Sorry... you cannot change Credit Values " & NL & "while this hand is in progress. ", _
                        MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        If Bankroll = 0 Then
            Call MsgBox("Please select a Bankroll amount from the Play " & NL & "menu option before making this selection. ", _
                       MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
            Exit Sub
        End If

        ' The bankroll caps the credit value. With a bankroll of 5 or more the cap is 5. With a
        ' bankroll of 1 to 4 the cap equals the bankroll: a value above it is pulled down to it, a
        ' value equal to it is rejected through NO_, and a lower value leaves the Select and is
        ' raised through YES_. For example, bankroll 3 with value 2 becomes 3, and bankroll 3 with
        ' value 5 is cut to 3.
        Select Case Bankroll

            Case Is >= 5
                ' When the value is below 5, control falls out of the Select to the YES_ step
                ' below.
                If CreditValue >= 5 Then GoTo NO_

            Case 4
                If CreditValue > 4 Then
                    ' The label is set directly because the value was clamped rather than raised.
                    ' Timer_OhOh then plays the oh-oh sound, since the new value is below 5 and
                    ' Button is "CV_Right".
                    CreditValue = 4
                    MainForm.lbl_CreditValue.Text = "$4.00"
                ElseIf CreditValue = 4 Then
                    GoTo NO_
                ElseIf CreditValue < 4 Then
                    Exit Select
                End If

                Call Amount_of_Bet()
                Button = "CV_Right"
                NoSound = True
                Me.Timer_Down.Enabled = True
                Me.Timer_OhOh.Enabled = True
                Call Amount_of_Bet()
                Call Get_Number_of_Bets()
                Exit Sub

            Case 3
                If CreditValue > 3 Then
                    CreditValue = 3
                    MainForm.lbl_CreditValue.Text = "$3.00"
                ElseIf CreditValue = 3 Then
                    GoTo NO_
                ElseIf CreditValue < 3 Then
                    Exit Select
                End If

                Call Amount_of_Bet()
                Button = "CV_Right"
                NoSound = True
                Me.Timer_Down.Enabled = True
                Me.Timer_OhOh.Enabled = True
                Call Amount_of_Bet()
                Call Get_Number_of_Bets()
                Exit Sub

            Case 2
                If CreditValue > 2 Then
                    CreditValue = 2
                    MainForm.lbl_CreditValue.Text = "$2.00"
                ElseIf CreditValue = 2 Then
                    GoTo NO_
                ElseIf CreditValue < 2 Then
                    Exit Select
                End If

                Call Amount_of_Bet()
                Button = "CV_Right"
                NoSound = True
                Me.Timer_Down.Enabled = True
                Me.Timer_OhOh.Enabled = True
                Call Amount_of_Bet()
                Call Get_Number_of_Bets()
                Exit Sub

            Case 1
                If CreditValue > 1 Then
                    CreditValue = 1
                    MainForm.lbl_CreditValue.Text = "$1.00"
                ElseIf CreditValue = 1 Then
                    GoTo NO_
                ElseIf CreditValue < 1 Then
                    Exit Select
                End If

                Call Amount_of_Bet()
                Button = "CV_Right"
                NoSound = True
                Me.Timer_Down.Enabled = True
                Me.Timer_OhOh.Enabled = True
                Call Amount_of_Bet()
                Call Get_Number_of_Bets()
                Exit Sub
        End Select

' Reached by falling out of the Select whenever the value may go up. For example, with bankroll 10
' and value 4, the value becomes 5.
YES_:

        CreditValue = CreditValue + 1

        Button = "CV_Right"
        NoSound = False

        Me.Timer_Down.Enabled = True

        Call Amount_of_Bet()
        Call Get_Number_of_Bets()

        Exit Sub

' Reached only by GoTo, when the value is already at its cap. Nothing changes. Timer_OhOh shows
' the $5 message if the value is 5, or otherwise plays the oh-oh sound (for a bankroll cap below
' 5).
NO_:

        Button = "CV_Right"
        NoSound = True

        Me.Timer_Down.Enabled = True
        Me.Timer_OhOh.Enabled = True

    End Sub

    Private Sub Timer_Down_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Down.Tick

        ' The timer is switched off first so each press draws the button down only once.
        Me.Timer_Down.Enabled = False

        Call ButtonsDown()

    End Sub

    Private Sub Timer_Up_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Up.Tick

        ' One-shot in the same way, but it draws the buttons back up through ButtonsUp.
        Me.Timer_Up.Enabled = False

        Call ButtonsUp()

    End Sub

    Private Sub Timer_Bet_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_Bet.Tick

        Const ON_ As Boolean = True

        ' Turns itself off after one tick, so the bet sound plays once each time the timer is
        ' enabled.
        Me.Timer_Bet.Enabled = False
        If Sound = ON_ Then
            WAV_FileName = "bet.wav"
            Call PlayWAVfile()
        End If

    End Sub

    Private Sub Timer_OhOh_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_OhOh.Tick

        Const ON_ As Boolean = True

        Me.Timer_OhOh.Enabled = False
        ' The message is picked from Button and CreditValue. A left press always means the minimum
        ' was hit. A right press at 5 or more means the maximum was hit. Anything else is a right
        ' press stopped by the bankroll cap, which gets only the sound, and only if sound is on.
        If Button = "CV_Left" Then
            Call MsgBox("Sorry... the minimum allowable  " & NL & "Credit Value is $1.00. ", _
                        MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
        ElseIf CreditValue >= 5 Then
            Call MsgBox("Sorry... the maximum allowable  " & NL & "Credit Value is $5.00. ", _
                        MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Game Alert")
        Else
            If Sound = ON_ Then
                WAV_FileName = "oh-oh.wav"
                Call PlayWAVfile()
            End If
        End If

    End Sub

End Class
