' Arranges the main form for a 1024x768 screen: Display_1024x768 sets Display to 2, then moves and
' shows the banner, hands-won tally, pay table, cards, hold and bet buttons and game-stats panel
' at fixed pixel points. It takes no arguments and reads shared state instead. GameName and the
' Won_ values fill labels, GameType picks the pay-table bitmaps and the last pay-table caption,
' strPath roots every image path, and RegisteredVersion decides whether the free-games counter is
' hidden. Bitmaps are reloaded from disk on each call, and the previous ones are disposed first.
' Last, it sizes the form to 1024x768 and places it using DisplayWidth and DisplayHeight, read
' after CheckDisplayWidth runs.
Partial Module mod_VP_Routines

#Region " Set Form to 1024x768 "

    Public Sub Display_1024x768()
        ' intX and intY are Short, so the Double results of the centring arithmetic at the end are
        ' rounded to a whole number (halves to even) when assigned.
        Dim intX As Short
        Dim intY As Short
        ' RV is only compared with RegisteredVersion below; a match takes the branch that hides
        ' the free-games controls.
        Dim RV As Boolean = True
        ' Set before any control is touched, so Display already holds 2 even if a later image load
        ' throws.
        Display = 2
        ' For 19" monitors and Plasma WideScreen at 1024x768
        MainForm.pic_Logo_Vertical.Visible = False
        ' An empty GameName shows the placeholder text rather than a blank banner.
        If GameName = "" Then
            MainForm.lbl_GameName.Text = "Game Name"
        Else
            MainForm.lbl_GameName.Text = GameName
        End If
        ' The banner label sits 13 px right of and 9 px below its holder picture (12,29 → 25,38),
        ' so the two move as a pair.
        MainForm.pic_NameHolder.Location = New Point(12, 29)
        MainForm.pic_NameHolder.Visible = True
        MainForm.lbl_GameName.Location = New Point(25, 38)
        MainForm.lbl_GameName.Visible = True
        ' The tally labels share x 151 and step down 29 px, from lbl_Won_RF at 129 to lbl_Won_JB
        ' at 361 (129 + 8 × 29).
        MainForm.pic_HandsWon.Location = New Point(6, 92)
        MainForm.pic_HandsWon.Visible = True
        MainForm.lbl_Won_RF.Location = New Point(151, 129)
        MainForm.lbl_Won_RF.Visible = True
        MainForm.lbl_Won_SF.Location = New Point(151, 158)
        MainForm.lbl_Won_SF.Text = Won_SF
        MainForm.lbl_Won_SF.Visible = True
        MainForm.lbl_Won_4K.Location = New Point(151, 187)
        MainForm.lbl_Won_4K.Text = Won_4K
        MainForm.lbl_Won_4K.Visible = True
        MainForm.lbl_Won_FH.Location = New Point(151, 216)
        MainForm.lbl_Won_FH.Text = Won_FH
        MainForm.lbl_Won_FH.Visible = True
        MainForm.lbl_Won_FL.Location = New Point(151, 245)
        MainForm.lbl_Won_FL.Text = Won_FL
        MainForm.lbl_Won_FL.Visible = True
        MainForm.lbl_Won_ST.Location = New Point(151, 274)
        MainForm.lbl_Won_ST.Text = Won_ST
        MainForm.lbl_Won_ST.Visible = True
        MainForm.lbl_Won_3K.Location = New Point(151, 303)
        MainForm.lbl_Won_3K.Text = Won_3K
        MainForm.lbl_Won_3K.Visible = True
        MainForm.lbl_Won_2P.Location = New Point(151, 332)
        MainForm.lbl_Won_2P.Text = Won_2P
        MainForm.lbl_Won_2P.Visible = True
        MainForm.lbl_Won_JB.Location = New Point(151, 361)
        MainForm.lbl_Won_JB.Text = Won_JB
        MainForm.lbl_Won_JB.Visible = True
        ' Only GameType values 1 to 4 load an image; any other value leaves the picture empty.
        ' Image.FromFile throws FileNotFoundException if the bitmap is missing under strPath. The
        ' image of an earlier layout is let go first.
        If MainForm.pic_GameType.Image IsNot Nothing Then MainForm.pic_GameType.Image.Dispose()
        MainForm.pic_GameType.Image = Nothing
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
        MainForm.pic_GameType.Location = New Point(13, 361)
        MainForm.pic_GameType.Visible = True
        ' As with the banner, the label is offset 9 px right and 9 px down from its backing
        ' picture (7,615 → 16,624).
        MainForm.pic_HiQS.Location = New Point(7, 615)
        MainForm.pic_HiQS.Visible = True
        MainForm.lbl_HiQS.Location = New Point(16, 624)
        MainForm.lbl_HiQS.Visible = True
        ' When registered, both free-games controls are hidden. Otherwise they are only moved to
        ' the top right and keep whatever Visible value they already had.
        If RegisteredVersion = RV Then
            MainForm.pic_FreeGames.Visible = False
            MainForm.lbl_TotalGames.Visible = False
        Else
            MainForm.pic_FreeGames.Location = New Point(934, 7)
            MainForm.lbl_TotalGames.Location = New Point(944, 17)
        End If
        MainForm.pic_Logo_Horizontal.Location = New Point(222, 12)
        MainForm.pic_Logo_Horizontal.Visible = True
        ' AutoSize lets the picture box take the GIF's own size, so only its location has to be
        ' set for this layout.
        MainForm.pic_Slot_Machine.SizeMode = PictureBoxSizeMode.AutoSize
        ' Image.FromFile keeps the file open until the image is disposed, so the bitmap from an
        ' earlier call is released before the new one is loaded.
        If MainForm.pic_Slot_Machine.Image IsNot Nothing Then MainForm.pic_Slot_Machine.Image.Dispose()
        MainForm.pic_Slot_Machine.Image = System.Drawing.Image.FromFile(strPath & "/Graphics/slot-machine-1024x768.gif")
        MainForm.pic_Slot_Machine.Location = New Point(195, 92)
        MainForm.pic_PH_Pulsar.Visible = False

        ' The pay table is a grid. The name column is at x 231 with five payout columns 76 px
        ' apart (405, 481, 557, 633, 709). The header row is at y 118 and the nine rows below it
        ' step 17 px from 141 to 277.
        MainForm.lbl_PokerHands.Location = New Point(231, 118)
        MainForm.lbl_C_1.Location = New Point(405, 118)
        MainForm.lbl_C_2.Location = New Point(481, 118)
        MainForm.lbl_C_3.Location = New Point(557, 118)
        MainForm.lbl_C_4.Location = New Point(633, 118)
        MainForm.lbl_C_5.Location = New Point(709, 118)

        MainForm.lbl_RF.Location = New Point(231, 141)
        MainForm.lbl_RF_1.Location = New Point(405, 141)
        MainForm.lbl_RF_2.Location = New Point(481, 141)
        MainForm.lbl_RF_3.Location = New Point(557, 141)
        MainForm.lbl_RF_4.Location = New Point(633, 141)
        MainForm.lbl_RF_5.Location = New Point(709, 141)

        MainForm.lbl_SF.Location = New Point(231, 158)
        MainForm.lbl_SF_1.Location = New Point(405, 158)
        MainForm.lbl_SF_2.Location = New Point(481, 158)
        MainForm.lbl_SF_3.Location = New Point(557, 158)
        MainForm.lbl_SF_4.Location = New Point(633, 158)
        MainForm.lbl_SF_5.Location = New Point(709, 158)

        MainForm.lbl_4K.Location = New Point(231, 175)
        MainForm.lbl_4K_1.Location = New Point(405, 175)
        MainForm.lbl_4K_2.Location = New Point(481, 175)
        MainForm.lbl_4K_3.Location = New Point(557, 175)
        MainForm.lbl_4K_4.Location = New Point(633, 175)
        MainForm.lbl_4K_5.Location = New Point(709, 175)

        MainForm.lbl_FH.Location = New Point(231, 192)
        MainForm.lbl_FH_1.Location = New Point(405, 192)
        MainForm.lbl_FH_2.Location = New Point(481, 192)
        MainForm.lbl_FH_3.Location = New Point(557, 192)
        MainForm.lbl_FH_4.Location = New Point(633, 192)
        MainForm.lbl_FH_5.Location = New Point(709, 192)

        MainForm.lbl_FL.Location = New Point(231, 209)
        MainForm.lbl_FL_1.Location = New Point(405, 209)
        MainForm.lbl_FL_2.Location = New Point(481, 209)
        MainForm.lbl_FL_3.Location = New Point(557, 209)
        MainForm.lbl_FL_4.Location = New Point(633, 209)
        MainForm.lbl_FL_5.Location = New Point(709, 209)

        MainForm.lbl_ST.Location = New Point(231, 226)
        MainForm.lbl_ST_1.Location = New Point(405, 226)
        MainForm.lbl_ST_2.Location = New Point(481, 226)
        MainForm.lbl_ST_3.Location = New Point(557, 226)
        MainForm.lbl_ST_4.Location = New Point(633, 226)
        MainForm.lbl_ST_5.Location = New Point(709, 226)

        MainForm.lbl_3K.Location = New Point(231, 243)
        MainForm.lbl_3K_1.Location = New Point(405, 243)
        MainForm.lbl_3K_2.Location = New Point(481, 243)
        MainForm.lbl_3K_3.Location = New Point(557, 243)
        MainForm.lbl_3K_4.Location = New Point(633, 243)
        MainForm.lbl_3K_5.Location = New Point(709, 243)

        MainForm.lbl_2P.Location = New Point(231, 260)
        MainForm.lbl_2P_1.Location = New Point(405, 260)
        MainForm.lbl_2P_2.Location = New Point(481, 260)
        MainForm.lbl_2P_3.Location = New Point(557, 260)
        MainForm.lbl_2P_4.Location = New Point(633, 260)
        MainForm.lbl_2P_5.Location = New Point(709, 260)

        MainForm.lbl_JB.Location = New Point(231, 277)
        ' The caption of the last row follows GameType, matching the bitmaps chosen above. Any
        ' other value leaves the caption as it was.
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

        MainForm.lbl_JB_1.Location = New Point(405, 277)
        MainForm.lbl_JB_2.Location = New Point(481, 277)
        MainForm.lbl_JB_3.Location = New Point(557, 277)
        MainForm.lbl_JB_4.Location = New Point(633, 277)
        MainForm.lbl_JB_5.Location = New Point(709, 277)

        MainForm.pic_Center_GameType.Location = New Point(437, 296)
        ' The centre image of an earlier layout is let go first; a GameType outside 1 to 4 leaves it
        ' empty.
        If MainForm.pic_Center_GameType.Image IsNot Nothing Then MainForm.pic_Center_GameType.Image.Dispose()
        MainForm.pic_Center_GameType.Image = Nothing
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

        ' The four meter labels take the x of hold positions 1, 2, 4 and 5 (255, 364, 582, 691),
        ' leaving the middle column to the credit-value controls.
        MainForm.lbl_AmountBet.Location = New Point(255, 316)
        MainForm.lbl_AmountPaid.Location = New Point(364, 316)
        MainForm.lbl_AvailableBets.Location = New Point(582, 316)
        MainForm.lbl_Bankroll.Location = New Point(691, 316)

        ' Cards are spaced 109 px apart from x 246. Each hold picture below sits 9 px right of its
        ' card (246 → 255) and 140 px lower (353 → 493).
        MainForm.pic_Card_1.Location = New Point(246, 353)
        MainForm.pic_Card_2.Location = New Point(355, 353)
        MainForm.pic_Card_3.Location = New Point(464, 353)
        MainForm.pic_Card_4.Location = New Point(573, 353)
        MainForm.pic_Card_5.Location = New Point(682, 353)

        MainForm.pic_Hold_1.Location = New Point(255, 493)
        MainForm.pic_Hold_2.Location = New Point(364, 493)
        MainForm.pic_Hold_3.Location = New Point(473, 493)
        MainForm.pic_Hold_4.Location = New Point(582, 493)
        MainForm.pic_Hold_5.Location = New Point(691, 493)

        ' The deal, bet-one, max-bet and draw pictures reuse hold columns 1, 2, 4 and 5 at y 531.
        ' The credit-value arrows and label fill the middle between x 455 and 540.
        MainForm.pic_DealCards.Location = New Point(255, 531)
        MainForm.pic_BetOne.Location = New Point(364, 531)
        MainForm.pic_CV_Left.Location = New Point(455, 544)
        MainForm.lbl_CreditValue.Location = New Point(484, 550)
        MainForm.pic_CV_Right.Location = New Point(540, 544)
        MainForm.pic_MaxBet.Location = New Point(582, 531)
        MainForm.pic_DrawCards.Location = New Point(691, 531)

        ' The two pulsar pictures sit just outside the outer buttons, 17 px left of pic_DealCards
        ' and 76 px right of pic_DrawCards' left edge.
        MainForm.pic_Deal_Pulsar.Location = New Point(238, 550)
        MainForm.pic_Draw_Pulsar.Location = New Point(767, 550)

        ' Each caption lbl_GS_n at x 835 is paired with its value label at x 938. The rows are 29
        ' px apart, from y 130 for n = 1 to y 420 for n = 11 (130 + 10 × 29).
        MainForm.pic_GameStats.Location = New Point(827, 92)
        MainForm.pic_GameStats.Visible = True
        MainForm.lbl_GS_1.Location = New Point(835, 130)
        MainForm.lbl_GS_Bankroll.Location = New Point(938, 130)
        MainForm.lbl_GS_1.Visible = True
        MainForm.lbl_GS_Bankroll.Visible = True
        MainForm.lbl_GS_2.Location = New Point(835, 159)
        MainForm.lbl_GS_AmtBet.Location = New Point(938, 159)
        MainForm.lbl_GS_2.Visible = True
        MainForm.lbl_GS_AmtBet.Visible = True
        MainForm.lbl_GS_3.Location = New Point(835, 188)
        MainForm.lbl_GS_AvgBet.Location = New Point(938, 188)
        MainForm.lbl_GS_3.Visible = True
        MainForm.lbl_GS_AvgBet.Visible = True
        MainForm.lbl_GS_4.Location = New Point(835, 217)
        MainForm.lbl_GS_NumHands.Location = New Point(938, 217)
        MainForm.lbl_GS_4.Visible = True
        MainForm.lbl_GS_NumHands.Visible = True
        MainForm.lbl_GS_5.Location = New Point(835, 246)
        MainForm.lbl_GS_HandsWon.Location = New Point(938, 246)
        MainForm.lbl_GS_5.Visible = True
        MainForm.lbl_GS_HandsWon.Visible = True
        MainForm.lbl_GS_6.Location = New Point(835, 275)
        MainForm.lbl_GS_WonPct.Location = New Point(938, 275)
        MainForm.lbl_GS_6.Visible = True
        MainForm.lbl_GS_WonPct.Visible = True
        MainForm.lbl_GS_7.Location = New Point(835, 304)
        MainForm.lbl_GS_AmtWon.Location = New Point(938, 304)
        MainForm.lbl_GS_7.Visible = True
        MainForm.lbl_GS_AmtWon.Visible = True
        MainForm.lbl_GS_8.Location = New Point(835, 333)
        MainForm.lbl_GS_HandsLost.Location = New Point(938, 333)
        MainForm.lbl_GS_8.Visible = True
        MainForm.lbl_GS_HandsLost.Visible = True
        MainForm.lbl_GS_9.Location = New Point(835, 362)
        MainForm.lbl_GS_LostPct.Location = New Point(938, 362)
        MainForm.lbl_GS_9.Visible = True
        MainForm.lbl_GS_LostPct.Visible = True
        MainForm.lbl_GS_10.Location = New Point(835, 391)
        MainForm.lbl_GS_AmtLost.Location = New Point(938, 391)
        MainForm.lbl_GS_10.Visible = True
        MainForm.lbl_GS_AmtLost.Visible = True
        MainForm.lbl_GS_11.Location = New Point(835, 420)
        MainForm.lbl_GS_NetWinnings.Location = New Point(938, 420)
        MainForm.lbl_GS_11.Visible = True
        MainForm.lbl_GS_NetWinnings.Visible = True

        ' The placement below uses DisplayWidth and DisplayHeight as they stand after this call.
        CheckDisplayWidth()
        MainForm.Size = New Size(1024, 768)
        ' A width of exactly 1024 pins the form to the top-left corner. A width below 1024 matches
        ' neither branch, so the form keeps its current location.
        If DisplayWidth = 1024 Then
            MainForm.Location = New Point(0, 0)
        ElseIf DisplayWidth > 1024 Then
            ' intX centres the form horizontally, while intY is 60% of the vertical centring
            ' offset, so the form sits above centre. For example, at 1280x1024, intX = 256 / 2 =
            ' 128 and intY = 256 / 2 × 0.6 = 76.8, which is stored as 77. At 1366x768, intX = 171
            ' and intY = 0.
            intX = (DisplayWidth - 1024) / 2
            intY = (DisplayHeight - 768) / 2 * 0.6
            MainForm.Location = New Point(intX, intY)
        End If
    End Sub

#End Region

End Module
