' Resets and redraws a video poker machine's forms from shared module-level state.
' Reset_New_Game_Type swaps the pay table art, row label and center logo to match GameType 1 to 4.
' Reset_and_Restart clears every bet, hold, win counter and session total, blanks their labels,
' restores card backs and plays a start sound. RefreshScreen repaints controls by layout, and
' Update_1024x768_HandsWon copies one Won_ counter chosen by the Hand string. The two file name
' helpers trim shared strTemp1 or strTemp2 in place and overwrite the shared I, J and strChar, so
' callers must not rely on those afterwards.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Module mod_VP_Routines

    ''' <summary>
    ''' Any GameType outside 1 to 4 matches no Case, so all three images and the label keep their
    ''' previous values. Image.FromFile throws if a bitmap is missing under strPath, and that leaves
    ''' later steps undone.
    ''' </summary>
    Public Sub Reset_New_Game_Type()
        '=========================
        ' Update the graphics...
        '=========================
        If Display = 2 Then
            ' Only the Display = 2 layout has the pay table picture, so other layouts skip it.
            Select Case GameType
                Case 1
                    MainForm.pic_GameType.Image = Image.FromFile(strPath & "/Graphics/Payouts_Tens.bmp")
                Case 2
                    MainForm.pic_GameType.Image = Image.FromFile(strPath & "/Graphics/Payouts_Jacks.bmp")
                Case 3
                    MainForm.pic_GameType.Image = Image.FromFile(strPath & "/Graphics/Payouts_Queens.bmp")
                Case 4
                    MainForm.pic_GameType.Image = Image.FromFile(strPath & "/Graphics/Payouts_Kings.bmp")
            End Select
        End If
        ' The leading spaces in each text pad the label inside its box.
        Select Case GameType
            Case 1
                MainForm.lbl_JB.Text = "  Tens or Better"
            Case 2
                MainForm.lbl_JB.Text = "  Jacks or Better"
            Case 3
                MainForm.lbl_JB.Text = "  Queens or Better"
            Case 4
                MainForm.lbl_JB.Text = "  Kings or Better"
        End Select
        ' The center logo changes in every layout, unlike the pay table art above.
        Select Case GameType
            Case 1
                MainForm.pic_Center_GameType.Image = Image.FromFile(strPath & "/Graphics/Center_Logo-Tens.bmp")
            Case 2
                MainForm.pic_Center_GameType.Image = Image.FromFile(strPath & "/Graphics/Center_Logo-Jacks.bmp")
            Case 3
                MainForm.pic_Center_GameType.Image = Image.FromFile(strPath & "/Graphics/Center_Logo-Queens.bmp")
            Case 4
                MainForm.pic_Center_GameType.Image = Image.FromFile(strPath & "/Graphics/Center_Logo-Kings.bmp")
        End Select
    End Sub


    Public Sub Reset_and_Restart()
        '=================================================
        ' Is called whenever a new game type is selected.
        '=================================================
        ' Every amount, flag and hand counter goes back to a fresh machine state. AmountBet,
        ' CreditsBet and CreditValue start at 1, matching the "$1.00" labels set below.
        AddedToBankroll = 0
        AmountBet = 1
        AmountWon = 0
        BacksVisible = True
        Bankroll = 0
        BetMade = False
        BetNum = 1
        Button = ""
        CreditsBet = 1
        CreditValue = 1
        DealFinished = True
        DealStarted = False
        Dealt = False
        HandOver = True
        Hold_1 = False
        Hold_2 = False
        Hold_3 = False
        Hold_4 = False
        Hold_5 = False
        IsWinner = False
        MetRequirements = False
        Score = 0
        ScoreSaved = False
        Won_RF = 0
        Won_SF = 0
        Won_4K = 0
        Won_FH = 0
        Won_FL = 0
        Won_ST = 0
        Won_3K = 0
        Won_2P = 0
        Won_JB = 0
        MainForm.lbl_Won_RF.Text = "0"
        MainForm.lbl_Won_SF.Text = "0"
        MainForm.lbl_Won_4K.Text = "0"
        MainForm.lbl_Won_FH.Text = "0"
        MainForm.lbl_Won_FL.Text = "0"
        MainForm.lbl_Won_ST.Text = "0"
        MainForm.lbl_Won_3K.Text = "0"
        MainForm.lbl_Won_2P.Text = "0"
        MainForm.lbl_Won_JB.Text = "0"
        ' The session recap totals and their labels are cleared too, and the net winnings colour
        ' goes back to cyan, so no figures from the previous machine remain.
        Recap_TotalBankroll = 0
        Recap_TotalAmountBet = 0
        Recap_TotalHandsPlayed = 0
        Recap_TotalAmountWon = 0
        Recap_TotalAmountLost = 0
        Recap_TotalNetAmount = 0
        Recap_TotalHandsWon = 0
        Recap_TotalHandsLost = 0
        Recap_PercentageWon = 0
        Recap_PercentageLost = 0
        Recap_NetWinnings = 0
        MainForm.lbl_GS_Bankroll.Text = "$0"
        MainForm.lbl_GS_AmtBet.Text = "$0"
        MainForm.lbl_GS_AvgBet.Text = "$0"
        MainForm.lbl_GS_NumHands.Text = "0"
        MainForm.lbl_GS_HandsWon.Text = "0"
        MainForm.lbl_GS_WonPct.Text = "0%"
        MainForm.lbl_GS_AmtWon.Text = "$0"
        MainForm.lbl_GS_HandsLost.Text = "0"
        MainForm.lbl_GS_LostPct.Text = "0%"
        MainForm.lbl_GS_AmtLost.Text = "$0"
        MainForm.lbl_GS_NetWinnings.ForeColor = Color.Cyan
        MainForm.lbl_GS_NetWinnings.Text = "$0"

        CreditsBet = 1
        ' These calls come after every counter and label has been reset, so any shared values they
        ' read are already the fresh ones.
        HighlightCoins()
        RefreshPayouts()
        MainForm.lbl_AmountBet.Text = "$1.00"
        MainForm.lbl_AmountPaid.Text = "$0"
        MainForm.lbl_AvailableBets.Text = "0"
        MainForm.lbl_Bankroll.Text = "$0"
        MainForm.lbl_CreditValue.Text = "$1.00"
        ' All five hold buttons return to the up image, matching Hold_1 through Hold_5 being
        ' False.
        MainForm.pic_Hold_1.Image = GraphicsForm.pic_Hold_Up_F.Image
        MainForm.pic_Hold_2.Image = GraphicsForm.pic_Hold_Up_F.Image
        MainForm.pic_Hold_3.Image = GraphicsForm.pic_Hold_Up_F.Image
        MainForm.pic_Hold_4.Image = GraphicsForm.pic_Hold_Up_F.Image
        MainForm.pic_Hold_5.Image = GraphicsForm.pic_Hold_Up_F.Image
        ' CustomCardBack selects which CardForm image serves as the card back. Both branches use
        ' the same sound logic.
        If Not CustomCardBack Then
            MainForm.pic_Card_1.Image = CardForm.pic_Temp.Image
            MainForm.pic_Card_2.Image = CardForm.pic_Temp.Image
            MainForm.pic_Card_3.Image = CardForm.pic_Temp.Image
            MainForm.pic_Card_4.Image = CardForm.pic_Temp.Image
            MainForm.pic_Card_5.Image = CardForm.pic_Temp.Image
            ' These tests pass only when Sound, and then NewGameType, are True. With sound off,
            ' the card backs still change but nothing plays.
            If Sound = True Then
                ' NewGameType is cleared only after its sound plays. If Sound is off it stays
                ' True, so the next reset with sound on still plays the new game type sound
                ' instead of the new machine one.
                If NewGameType = True Then
                    WAV_FileName = "new-game-type.wav"
                    PlayWAVfile()
                    NewGameType = False
                Else
                    WAV_FileName = "new-machine.wav"
                    PlayWAVfile()
                End If
            End If
        Else
            MainForm.pic_Card_1.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_2.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_3.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_4.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_5.Image = CardForm.pic_CustomTemp.Image
            If Sound = True Then
                If NewGameType = True Then
                    WAV_FileName = "new-game-type.wav"
                    PlayWAVfile()
                    NewGameType = False
                Else
                    WAV_FileName = "new-machine.wav"
                    PlayWAVfile()
                End If
            End If
        End If
        ' Only the deal prompt pulses, because a fresh machine waits for a deal, not a draw.
        MainForm.pic_Deal_Pulsar.Visible = True
        MainForm.pic_Draw_Pulsar.Visible = False
    End Sub

    ''' <summary>
    ''' Control.Refresh repaints each control at once instead of waiting for the message loop.
    ''' Display = 1 repaints only the vertical logo, and every other value repaints the horizontal
    ''' layout's name, logo, hands won and pay table pictures.
    ''' </summary>
    Public Sub RefreshScreen()
        '=====================================================
        ' If any objects overlap, then just refresh it all...
        '=====================================================
        If Display = 1 Then
            MainForm.pic_Logo_Vertical.Refresh()
        Else
            MainForm.pic_NameHolder.Refresh()
            MainForm.lbl_GameName.Refresh()
            MainForm.pic_Logo_Horizontal.Refresh()
            MainForm.pic_HandsWon.Refresh()
            MainForm.pic_GameType.Refresh()
        End If
        ' From here on the controls are shared by both layouts: the pay table rows for each of the
        ' five coin columns, the meters, cards, hold buttons and bet buttons.
        MainForm.pic_Slot_Machine.Refresh()
        MainForm.lbl_PokerHands.Refresh()
        MainForm.lbl_C_1.Refresh()
        MainForm.lbl_C_2.Refresh()
        MainForm.lbl_C_3.Refresh()
        MainForm.lbl_C_4.Refresh()
        MainForm.lbl_C_5.Refresh()
        MainForm.lbl_RF.Refresh()
        MainForm.lbl_RF_1.Refresh()
        MainForm.lbl_RF_2.Refresh()
        MainForm.lbl_RF_3.Refresh()
        MainForm.lbl_RF_4.Refresh()
        MainForm.lbl_RF_5.Refresh()
        MainForm.lbl_SF.Refresh()
        MainForm.lbl_SF_1.Refresh()
        MainForm.lbl_SF_2.Refresh()
        MainForm.lbl_SF_3.Refresh()
        MainForm.lbl_SF_4.Refresh()
        MainForm.lbl_SF_5.Refresh()
        MainForm.lbl_4K.Refresh()
        MainForm.lbl_4K_1.Refresh()
        MainForm.lbl_4K_2.Refresh()
        MainForm.lbl_4K_3.Refresh()
        MainForm.lbl_4K_4.Refresh()
        MainForm.lbl_4K_5.Refresh()
        MainForm.lbl_FH.Refresh()
        MainForm.lbl_FH_1.Refresh()
        MainForm.lbl_FH_2.Refresh()
        MainForm.lbl_FH_3.Refresh()
        MainForm.lbl_FH_4.Refresh()
        MainForm.lbl_FH_5.Refresh()
        MainForm.lbl_FL.Refresh()
        MainForm.lbl_FL_1.Refresh()
        MainForm.lbl_FL_2.Refresh()
        MainForm.lbl_FL_3.Refresh()
        MainForm.lbl_FL_4.Refresh()
        MainForm.lbl_FL_5.Refresh()
        MainForm.lbl_ST.Refresh()
        MainForm.lbl_ST_1.Refresh()
        MainForm.lbl_ST_2.Refresh()
        MainForm.lbl_ST_3.Refresh()
        MainForm.lbl_ST_4.Refresh()
        MainForm.lbl_ST_5.Refresh()
        MainForm.lbl_3K.Refresh()
        MainForm.lbl_3K_1.Refresh()
        MainForm.lbl_3K_2.Refresh()
        MainForm.lbl_3K_3.Refresh()
        MainForm.lbl_3K_4.Refresh()
        MainForm.lbl_3K_5.Refresh()
        MainForm.lbl_2P.Refresh()
        MainForm.lbl_2P_1.Refresh()
        MainForm.lbl_2P_2.Refresh()
        MainForm.lbl_2P_3.Refresh()
        MainForm.lbl_2P_4.Refresh()
        MainForm.lbl_2P_5.Refresh()
        MainForm.lbl_JB.Refresh()
        MainForm.lbl_JB_1.Refresh()
        MainForm.lbl_JB_2.Refresh()
        MainForm.lbl_JB_3.Refresh()
        MainForm.lbl_JB_4.Refresh()
        MainForm.lbl_JB_5.Refresh()
        MainForm.pic_Center_GameType.Refresh()
        MainForm.lbl_AmountBet.Refresh()
        MainForm.lbl_AmountPaid.Refresh()
        MainForm.lbl_AvailableBets.Refresh()
        MainForm.lbl_Bankroll.Refresh()
        MainForm.pic_Card_1.Refresh()
        MainForm.pic_Card_2.Refresh()
        MainForm.pic_Card_3.Refresh()
        MainForm.pic_Card_4.Refresh()
        MainForm.pic_Card_5.Refresh()
        MainForm.pic_Hold_1.Refresh()
        MainForm.pic_Hold_2.Refresh()
        MainForm.pic_Hold_3.Refresh()
        MainForm.pic_Hold_4.Refresh()
        MainForm.pic_Hold_5.Refresh()
        MainForm.pic_DealCards.Refresh()
        MainForm.pic_BetOne.Refresh()
        MainForm.pic_CV_Left.Refresh()
        MainForm.lbl_CreditValue.Refresh()
        MainForm.pic_CV_Right.Refresh()
        MainForm.pic_MaxBet.Refresh()
        MainForm.pic_DrawCards.Refresh()

    End Sub

    ''' <summary>
    ''' Scans strTemp1 backward from its last character and prepends each one until the first
    ''' backslash, then replaces strTemp1 with what was gathered. For example, "C:\Backs\blue.bmp"
    ''' becomes "blue.bmp". With no backslash the loop ends at I = 0 and strTemp1 is left unchanged.
    ''' An empty string skips the loop. Only "\" splits, so a path with forward slashes stays whole.
    ''' </summary>
    Public Sub GetCB_FileName()
        '=================================================
        ' Extract just the card back FILE NAME from the
        ' entire path that was extracted from the INI file
        '=================================================
        J = Len(strTemp1)
        I = J
        Dim strFileName As String
        Do While I >= 1
            strChar = Mid(strTemp1, I, 1)
            If strChar <> "\" Then
                ' The first character read, at I = J, starts the name; every later one goes in
                ' front, so the order is kept.
                If I = J Then
                    strFileName = strChar
                Else
                    strFileName = strChar & strFileName
                End If
            Else
                ' The assignment happens only when a backslash is reached, which is why a
                ' separator-free string is never rewritten.
                strTemp1 = strFileName
                Exit Do
            End If
            I = I - 1
        Loop
    End Sub

    ''' <summary>
    ''' Uses the same backward scan as GetCB_FileName, but on strTemp2. For example,
    ''' "D:\Art\felt.bmp" becomes "felt.bmp", and a string without a backslash stays as it is.
    ''' </summary>
    Public Sub GetBG_FileName()
        '=================================================
        ' Extract just the background FILE NAME from the
        ' entire path that was extracted from the INI file
        '=================================================
        J = Len(strTemp2)
        I = J
        Dim strFileName As String
        Do While I >= 1
            strChar = Mid(strTemp2, I, 1)
            If strChar <> "\" Then
                If I = J Then
                    strFileName = strChar
                Else
                    strFileName = strChar & strFileName
                End If
            Else
                strTemp2 = strFileName
                Exit Do
            End If
            I = I - 1
        Loop
    End Sub

    ''' <summary>
    ''' The "#,###" format groups thousands, so a Bankroll of 1500 reads "$1,500". NL splits the
    ''' message over three lines.
    ''' </summary>
    Public Sub MsgBox_BankrollAlreadyOver1000()
        MsgBox("Sorry... your current Bankroll is $" & Format(Bankroll, "#,###") & ". " & NL & "You cannot increase the amount of your " & NL & "Bankroll if it is $1,000 or more. ", _
            MsgBoxStyle.Exclamation, "Game Alert")
    End Sub

    ''' <summary>
    ''' Uses the same layout as the message above, but the wording covers a top-up that would take
    ''' the bankroll past $1,000, not one that is already there.
    ''' </summary>
    Public Sub MsgBox_BankrollWillExceed1000()
        MsgBox("Sorry... your current Bankroll is $" & Format(Bankroll, "#,###") & ". " & NL & "You cannot increase the amount of your " & NL & "Bankroll to exceed $1,000. ", _
            MsgBoxStyle.Exclamation, "Game Alert")
    End Sub

    ''' <summary>
    ''' Copies the current Won_ counter for the matched Hand into both MainForm and HandsWonForm, so
    ''' the two displays agree. The counter is only read here, so the caller must update it first. A
    ''' Hand string that matches no Case changes nothing. Option Strict Off lets each numeric
    ''' counter be assigned to Text directly.
    ''' </summary>
    Public Sub Update_1024x768_HandsWon()
        '==============================
        ' Update the "Hands Won" info
        '==============================
        Select Case Hand
            ' The labels match exact strings, so "Jacks+" is the key for the lowest paying hand
            ' whatever the game type.
            Case "Jacks+"
                MainForm.lbl_Won_JB.Text = Won_JB
                HandsWonForm.lbl_Won_JB.Text = Won_JB
            Case "2-Pairs"
                MainForm.lbl_Won_2P.Text = Won_2P
                HandsWonForm.lbl_Won_2P.Text = Won_2P
            Case "3-Kind"
                MainForm.lbl_Won_3K.Text = Won_3K
                HandsWonForm.lbl_Won_3K.Text = Won_3K
            Case "Straight"
                MainForm.lbl_Won_ST.Text = Won_ST
                HandsWonForm.lbl_Won_ST.Text = Won_ST
            Case "Flush"
                MainForm.lbl_Won_FL.Text = Won_FL
                HandsWonForm.lbl_Won_FL.Text = Won_FL
            Case "Full House"
                MainForm.lbl_Won_FH.Text = Won_FH
                HandsWonForm.lbl_Won_FH.Text = Won_FH
            Case "4-Kind"
                MainForm.lbl_Won_4K.Text = Won_4K
                HandsWonForm.lbl_Won_4K.Text = Won_4K
            Case "St-Flush"
                MainForm.lbl_Won_SF.Text = Won_SF
                HandsWonForm.lbl_Won_SF.Text = Won_SF
            Case "Royal"
                MainForm.lbl_Won_RF.Text = Won_RF
                HandsWonForm.lbl_Won_RF.Text = Won_RF
        End Select
    End Sub


End Module
