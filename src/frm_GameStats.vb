''' <summary>
''' Shows a summary of betting results when the form loads, reading totals from Recap_ values held
''' outside this class. The Load handler formats each total and ratio into its label and also writes
''' Recap_NetWinnings, so that value is refreshed only when this form is opened. The Close button
''' just dismisses the form.
''' </summary>
Public Class frm_GameStats
    Inherits System.Windows.Forms.Form

    Private Sub frm_GameStats_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Update Wins/Losses
        lbl_GS_AmtBet.Text = Format$(Recap_TotalAmountBet, "$#,###")
        lbl_GS_AvgBet.Text = Format$(Recap_TotalAmountBet / Recap_TotalHandsPlayed, "$#.##")
        lbl_GS_NumHands.Text = CStr(Recap_TotalHandsPlayed)
        lbl_GS_HandsWon.Text = CStr(Recap_TotalHandsWon)
        ' A zero ratio gets a literal "0%" because the # placeholders print no digits for a zero
        ' value; the amount checks below do the same with "$0".
        If Recap_TotalHandsWon / Recap_TotalHandsPlayed <> 0 Then
            lbl_GS_WonPct.Text = Format$(Recap_TotalHandsWon / Recap_TotalHandsPlayed, "#.#%")
        Else
            lbl_GS_WonPct.Text = "0%"
        End If
        If Recap_TotalAmountWon > 0 Then
            lbl_GS_AmtWon.Text = Format$(Recap_TotalAmountWon, "$#,###")
        Else
            lbl_GS_AmtWon.Text = "$0"
        End If
        lbl_GS_HandsLost.Text = CStr(Recap_TotalHandsLost)
        If Recap_TotalHandsLost / Recap_TotalHandsPlayed <> 0 Then
            lbl_GS_LostPct.Text = Format$(Recap_TotalHandsLost / Recap_TotalHandsPlayed, "#.#%")
        Else
            lbl_GS_LostPct.Text = "0%"
        End If
        If Recap_TotalAmountLost > 0 Then
            lbl_GS_AmtLost.Text = Format$(Recap_TotalAmountLost, "$#,###")
        Else
            lbl_GS_AmtLost.Text = "$0"
        End If

        'SUM Net Winnings
        If (Recap_TotalAmountWon - Recap_TotalAmountBet) = 0 Then
            Recap_NetWinnings = 0
            lbl_GS_NetWinnings.ForeColor = System.Drawing.Color.Cyan
            lbl_GS_NetWinnings.Text = "0"
        Else
            ' Recap_NetWinnings stores the unsigned difference, and the sign comes only from the
            ' format and colour: won 300 on a bet of 500 stores 200 and shows -$200 in red.
            If Recap_TotalAmountWon > Recap_TotalAmountBet Then
                Recap_NetWinnings = Recap_TotalAmountWon - Recap_TotalAmountBet
                lbl_GS_NetWinnings.Text = Format$(Recap_NetWinnings, "$#,###")
                lbl_GS_NetWinnings.ForeColor = System.Drawing.Color.White
            Else
                Recap_NetWinnings = Recap_TotalAmountBet - Recap_TotalAmountWon
                lbl_GS_NetWinnings.Text = Format$(Recap_NetWinnings, "-$#,###")
                lbl_GS_NetWinnings.ForeColor = System.Drawing.Color.Red
            End If
        End If

    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

End Class
