Partial Module mod_VP_Routines

    Public Sub Update_1024x768_Stats()

        MainForm.lbl_GS_AmtBet.Text = Format(Recap_TotalAmountBet, "$#,###")
        ' Example: 250 bet over 100 hands shows "$2.5", because "#" drops trailing zeros.
        MainForm.lbl_GS_AvgBet.Text = Format(Recap_TotalAmountBet / Recap_TotalHandsPlayed, "$#.##")
        MainForm.lbl_GS_NumHands.Text = Recap_TotalHandsPlayed
        MainForm.lbl_GS_HandsWon.Text = Recap_TotalHandsWon

        ' The "#.#%" format shows a zero ratio as a bare "%", so zero gets an explicit "0%".
        If (Recap_TotalHandsWon / Recap_TotalHandsPlayed) <> 0 Then
            MainForm.lbl_GS_WonPct.Text = Format(Recap_TotalHandsWon / Recap_TotalHandsPlayed, "#.#%")
        Else
            MainForm.lbl_GS_WonPct.Text = "0%"
        End If

        ' "$#,###" shows zero as a bare "$", hence the explicit "$0".
        If Recap_TotalAmountWon > 0 Then
            MainForm.lbl_GS_AmtWon.Text = Format(Recap_TotalAmountWon, "$#,###")
        Else
            MainForm.lbl_GS_AmtWon.Text = "$0"
        End If

        MainForm.lbl_GS_HandsLost.Text = Recap_TotalHandsLost

        If (Recap_TotalHandsLost / Recap_TotalHandsPlayed) <> 0 Then
            MainForm.lbl_GS_LostPct.Text = Format(Recap_TotalHandsLost / Recap_TotalHandsPlayed, "#.#%")
        Else
            MainForm.lbl_GS_LostPct.Text = "0%"
        End If

        If Recap_TotalAmountLost > 0 Then
            MainForm.lbl_GS_AmtLost.Text = Format(Recap_TotalAmountLost, "$#,###")
        Else
            MainForm.lbl_GS_AmtLost.Text = "$0"
        End If

        'NET WINNINGS (CALCULATE WHETHER OR NOT A WINNER OR LOSER)
        If (Recap_TotalAmountWon - Recap_TotalAmountBet) = 0 Then
            Recap_NetWinnings = 0 'DON'T BOTHER FORMATTING FOR JUST THE $ SIGN.
            IsWinner = False
            MainForm.lbl_GS_NetWinnings.ForeColor = Color.Cyan 'JUST TO BE SAFE!
            MainForm.lbl_GS_NetWinnings.Text = "$0"
        ElseIf Recap_TotalAmountWon > Recap_TotalAmountBet Then 'WINNING HANDS OR LOSING HANDS?
            Recap_NetWinnings = Recap_TotalAmountWon - Recap_TotalAmountBet
            IsWinner = True
            MainForm.lbl_GS_NetWinnings.Text = Format(Recap_NetWinnings, "$#,###")
            MainForm.lbl_GS_NetWinnings.ForeColor = Color.White 'WINNING
        Else
            Recap_NetWinnings = Recap_TotalAmountBet - Recap_TotalAmountWon
            IsWinner = False
            ' Loss is stored as a positive amount and the minus sign comes from the format, e.g.
            ' bet 500, won 320 gives 180 shown as "-$180".
            MainForm.lbl_GS_NetWinnings.Text = Format(Recap_NetWinnings, "-$#,###")
            MainForm.lbl_GS_NetWinnings.ForeColor = Color.Red 'LOSING
        End If
    End Sub
    Public Sub Reduce_Bankroll_by_Bet()

        'Deduct Amount Bet from Bankroll
        Bankroll = Bankroll - AmountBet

        ' A negative bankroll also shows "$0", not a minus amount.
        If Bankroll <= 0 Then
            MainForm.lbl_Bankroll.Text = "$0"
        Else
            MainForm.lbl_Bankroll.Text = Format(Bankroll, "$#,###")
        End If

        'FIND OUT HOW MANY BET THE PLAYER HAS LEFT!
        Get_Number_of_Bets()

    End Sub
    Public Sub Increase_Bankroll_by_Winnings()

        'Money Winnings Add to Bankroll
        Bankroll = Bankroll + AmountWon
        'Display Bankroll Amount
        MainForm.lbl_Bankroll.Text = Format(Bankroll, "$#,###")

        'FIND OUT HOW MANY BETS THE PLAYER HAS!
        Get_Number_of_Bets()

    End Sub
    Public Sub UpdateBankroll()

        Bankroll = Bankroll + AddedToBankroll

        ' This keeps a running total of all funds added and is never reduced by bets.
        Recap_TotalBankroll = Recap_TotalBankroll + AddedToBankroll
        If Bankroll = 0 Then
            MainForm.lbl_Bankroll.Text = "$0"
        Else
            MainForm.lbl_Bankroll.Text = Format(Bankroll, "$#,###")
        End If

        'PUT BANKROLL VALUES IN FUNDS BOX ON STATS TAB
        StatsForm.lbl_GS_Bankroll.Text = Format(Recap_TotalBankroll, "$#,###") 'USED FOR BOTH.
        MainForm.lbl_GS_Bankroll.Text = Format(Recap_TotalBankroll, "$#,###")

    End Sub
    Public Sub Update_Free_Games()

        'Update New Status
        TotalGames = TotalGames - 1
        ' Each call counts one hand, and that count is the divisor for the average and percentage
        ' stats.
        Recap_TotalHandsPlayed = Recap_TotalHandsPlayed + 1

        MainForm.lbl_TotalGames.Text = TotalGames
        If TotalGames <= 0 Then MainForm.lbl_TotalGames.Text = 0

        'ALSO, DECREASE GAMENUM BY 1 FROM 20 TO GET NUMBER OF FREE GAMES
        GameNum = GameNum - 1

        'Check TO See If YOU'VE PLAYED 20 Games & Give another Free Game
        If FreeGames >= 0 And GameNum = 0 Then
            FreeGames = FreeGames - 1
            GameNum = 20
        End If

        'Turn FreeOver on = true IF FreeGames <= -1
        If FreeGames <= -1 Then
            FreeOver = True
        End If

    End Sub
    Public Sub Amount_of_Bet()
        'AMOUNT OF BET PLACED. Multiply Credit Value with Credit Bet thus giving $$ amount of bet.
        AmountBet = CreditValue * CreditsBet
        'LABEL TO SHOW WHAT THE PLAYER BET.
        MainForm.lbl_AmountBet.Text = Format(AmountBet, "$##.00")
    End Sub
    Public Sub Get_Number_of_Bets()

        'Total Bankroll Divided by Credits Bet x Credit Value (Amount Bet on Each Hand) = Total # of Bets
        If Bankroll > 0 Then
            'Divide Bankroll By Amount Bet For Total # of Hands You Can Play & Use The Whole Number
            GetBets = Bankroll / (CreditValue * CreditsBet)
            ' Int keeps only whole bets, e.g. bankroll 97 at 0.25 x 5 credits = 1.25 gives 77.6,
            ' so 77 bets.
            BetNum = Int(GetBets)

            If BetNum <= 0 Then
                BetNum = 0
                'Display Available Bets
                MainForm.lbl_AvailableBets.Text = "0"
            Else
                'Display Available Bets
                MainForm.lbl_AvailableBets.Text = Format(BetNum, "#,###")
            End If

        Else
            BetNum = 0
            'Display Available Bets
            MainForm.lbl_AvailableBets.Text = "0"
        End If

    End Sub

End Module
