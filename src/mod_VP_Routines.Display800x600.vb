' Lays out the main form for an 800x600 window. It records the layout in Display, hides the panels
' kept for the 1024x768 view, and moves the pay table, cards, hold markers and buttons to fixed
' pixel positions. It swaps in the slot machine image and the centre logo chosen by GameType, both
' loaded from files under strPath. Last, it sizes the form and places it using DisplayWidth and
' DisplayHeight, which are read only after CheckDisplayWidth has been called.
Partial Module mod_VP_Routines

#Region "Display Views"
	Public Sub Display_800x600()
		' Holds True for the RegisteredVersion test further down, so that test behaves the same as
		' comparing with True directly.
		Dim cr_True As Boolean = True
		' Stores 1 in the module-level Display value as the mark for this 800x600 layout.
		Display = 1


		'//---------------------------------------------
		'Hide 1024x768 Pictures and Labels
		MainForm.pic_NameHolder.Visible = False
		MainForm.lbl_GameName.Visible = False
		MainForm.pic_Logo_Horizontal.Visible = False
		MainForm.pic_HandsWon.Visible = False
		MainForm.lbl_Won_RF.Visible = False
		MainForm.lbl_Won_SF.Visible = False
		MainForm.lbl_Won_4K.Visible = False
		MainForm.lbl_Won_FH.Visible = False
		MainForm.lbl_Won_FL.Visible = False
		MainForm.lbl_Won_ST.Visible = False
		MainForm.lbl_Won_3K.Visible = False
		MainForm.lbl_Won_2P.Visible = False
		MainForm.lbl_Won_JB.Visible = False
		MainForm.pic_GameType.Visible = False

		MainForm.pic_HiQS.Visible = False
		MainForm.lbl_HiQS.Visible = False

		MainForm.lbl_GS_1.Visible = False
		MainForm.lbl_GS_Bankroll.Visible = False
		MainForm.lbl_GS_2.Visible = False
		MainForm.lbl_GS_AmtBet.Visible = False
		MainForm.lbl_GS_3.Visible = False
		MainForm.lbl_GS_AvgBet.Visible = False
		MainForm.lbl_GS_4.Visible = False
		MainForm.lbl_GS_NumHands.Visible = False
		MainForm.lbl_GS_5.Visible = False
		MainForm.lbl_GS_HandsWon.Visible = False
		MainForm.lbl_GS_6.Visible = False
		MainForm.lbl_GS_WonPct.Visible = False
		MainForm.lbl_GS_7.Visible = False
		MainForm.lbl_GS_AmtWon.Visible = False
		MainForm.lbl_GS_8.Visible = False
		MainForm.lbl_GS_HandsLost.Visible = False
		MainForm.lbl_GS_9.Visible = False
		MainForm.lbl_GS_LostPct.Visible = False
		MainForm.lbl_GS_10.Visible = False
		MainForm.lbl_GS_AmtLost.Visible = False
		MainForm.lbl_GS_11.Visible = False
		MainForm.lbl_GS_NetWinnings.Visible = False
		' The stats panel is hidden together with every one of its labels, so no game statistics
		' show in this layout.
		MainForm.pic_GameStats.Visible = False


		'//---------------------------------------------
		'Set image size and location
		MainForm.pic_Logo_Vertical.Location = New Point(13, 37)
		' The vertical logo is shown at the left in place of the horizontal logo hidden above.
		MainForm.pic_Logo_Vertical.Visible = True

		' With AutoSize the box takes the size of the gif itself, so only its top-left corner is
		' set below.
		MainForm.pic_Slot_Machine.SizeMode = PictureBoxSizeMode.AutoSize
		' Image.FromFile keeps its file locked while the image lives, so the image from an earlier
		' layout is disposed before a new one is loaded.
		If MainForm.pic_Slot_Machine.Image IsNot Nothing Then MainForm.pic_Slot_Machine.Image.Dispose()
		' The file name uses a forward slash after strPath, and Image.FromFile throws if the file
		' is missing.
		MainForm.pic_Slot_Machine.Image = Image.FromFile(strPath & "/Graphics/slot-machine-800x600.gif")
		MainForm.pic_Slot_Machine.Location = New Point(83, 5)

		MainForm.pic_PH_Pulsar.Visible = False

		MainForm.lbl_PokerHands.Location = New Point(119, 31)

		' The five pay columns are 76 pixels apart, at x = 293, 369, 445, 521 and 597, and each
		' row below reuses these positions.
		MainForm.lbl_C_1.Location = New Point(293, 31)
		MainForm.lbl_C_2.Location = New Point(369, 31)
		MainForm.lbl_C_3.Location = New Point(445, 31)
		MainForm.lbl_C_4.Location = New Point(521, 31)
		MainForm.lbl_C_5.Location = New Point(597, 31)

		' Rows start at y = 54 and are mostly 17 pixels apart, except the gaps 54→72 and 72→88,
		' and they end at y = 190 for the last row.
		MainForm.lbl_RF.Location = New Point(119, 54)
		MainForm.lbl_RF_1.Location = New Point(293, 54)
		MainForm.lbl_RF_2.Location = New Point(369, 54)
		MainForm.lbl_RF_3.Location = New Point(445, 54)
		MainForm.lbl_RF_4.Location = New Point(521, 54)
		MainForm.lbl_RF_5.Location = New Point(597, 54)

		MainForm.lbl_SF.Location = New Point(119, 72)
		MainForm.lbl_SF_1.Location = New Point(293, 72)
		MainForm.lbl_SF_2.Location = New Point(369, 72)
		MainForm.lbl_SF_3.Location = New Point(445, 72)
		MainForm.lbl_SF_4.Location = New Point(521, 72)
		MainForm.lbl_SF_5.Location = New Point(597, 72)

		MainForm.lbl_4K.Location = New Point(119, 88)
		MainForm.lbl_4K_1.Location = New Point(293, 88)
		MainForm.lbl_4K_2.Location = New Point(369, 88)
		MainForm.lbl_4K_3.Location = New Point(445, 88)
		MainForm.lbl_4K_4.Location = New Point(521, 88)
		MainForm.lbl_4K_5.Location = New Point(597, 88)

		MainForm.lbl_FH.Location = New Point(119, 105)
		MainForm.lbl_FH_1.Location = New Point(293, 105)
		MainForm.lbl_FH_2.Location = New Point(369, 105)
		MainForm.lbl_FH_3.Location = New Point(445, 105)
		MainForm.lbl_FH_4.Location = New Point(521, 105)
		MainForm.lbl_FH_5.Location = New Point(597, 105)

		MainForm.lbl_FL.Location = New Point(119, 122)
		MainForm.lbl_FL_1.Location = New Point(293, 122)
		MainForm.lbl_FL_2.Location = New Point(369, 122)
		MainForm.lbl_FL_3.Location = New Point(445, 122)
		MainForm.lbl_FL_4.Location = New Point(521, 122)
		MainForm.lbl_FL_5.Location = New Point(597, 122)

		MainForm.lbl_ST.Location = New Point(119, 139)
		MainForm.lbl_ST_1.Location = New Point(293, 139)
		MainForm.lbl_ST_2.Location = New Point(369, 139)
		MainForm.lbl_ST_3.Location = New Point(445, 139)
		MainForm.lbl_ST_4.Location = New Point(521, 139)
		MainForm.lbl_ST_5.Location = New Point(597, 139)

		MainForm.lbl_3K.Location = New Point(119, 156)
		MainForm.lbl_3K_1.Location = New Point(293, 156)
		MainForm.lbl_3K_2.Location = New Point(369, 156)
		MainForm.lbl_3K_3.Location = New Point(445, 156)
		MainForm.lbl_3K_4.Location = New Point(521, 156)
		MainForm.lbl_3K_5.Location = New Point(597, 156)

		MainForm.lbl_2P.Location = New Point(119, 173)
		MainForm.lbl_2P_1.Location = New Point(293, 173)
		MainForm.lbl_2P_2.Location = New Point(369, 173)
		MainForm.lbl_2P_3.Location = New Point(445, 173)
		MainForm.lbl_2P_4.Location = New Point(521, 173)
		MainForm.lbl_2P_5.Location = New Point(597, 173)

		MainForm.lbl_JB.Location = New Point(119, 190)
		' Only GameType 1 to 4 sets the text of the last pay row, so any other value leaves
		' whatever text the label already had.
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

		MainForm.lbl_JB_1.Location = New Point(293, 190)
		MainForm.lbl_JB_2.Location = New Point(369, 190)
		MainForm.lbl_JB_3.Location = New Point(445, 190)
		MainForm.lbl_JB_4.Location = New Point(521, 190)
		MainForm.lbl_JB_5.Location = New Point(597, 190)

		MainForm.pic_Center_GameType.Location = New Point(325, 209)
		' The centre image of an earlier layout is let go first, so a GameType outside 1–4 leaves it
		' empty. A missing bitmap file makes Image.FromFile throw.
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

		' These four labels share their x values with the hold markers and buttons below, so each
		' column lines up vertically.
		MainForm.lbl_AmountBet.Location = New Point(143, 229)
		MainForm.lbl_AmountPaid.Location = New Point(252, 229)
		MainForm.lbl_AvailableBets.Location = New Point(470, 229)
		MainForm.lbl_Bankroll.Location = New Point(579, 229)

		' Cards are 109 pixels apart and sit 9 pixels left of their hold markers, for example card
		' 1 at 134 and hold 1 at 143.
		MainForm.pic_Card_1.Location = New Point(134, 266)
		MainForm.pic_Card_2.Location = New Point(243, 266)
		MainForm.pic_Card_3.Location = New Point(352, 266)
		MainForm.pic_Card_4.Location = New Point(461, 266)
		MainForm.pic_Card_5.Location = New Point(570, 266)

		MainForm.pic_Hold_1.Location = New Point(143, 406)
		MainForm.pic_Hold_2.Location = New Point(252, 406)
		MainForm.pic_Hold_3.Location = New Point(361, 406)
		MainForm.pic_Hold_4.Location = New Point(470, 406)
		MainForm.pic_Hold_5.Location = New Point(579, 406)

		MainForm.pic_DealCards.Location = New Point(143, 444)
		MainForm.pic_BetOne.Location = New Point(252, 444)

		' The credit value label sits between the left and right arrow images, which are 85 pixels
		' apart.
		MainForm.pic_CV_Left.Location = New Point(343, 457)
		MainForm.lbl_CreditValue.Location = New Point(372, 463)
		MainForm.pic_CV_Right.Location = New Point(428, 457)

		MainForm.pic_MaxBet.Location = New Point(470, 444)
		MainForm.pic_DrawCards.Location = New Point(579, 444)

		' The two pulsar images go just outside the deal button on the left and the draw button on
		' the right.
		MainForm.pic_Deal_Pulsar.Location = New Point(126, 460)
		MainForm.pic_Draw_Pulsar.Location = New Point(655, 460)

		' A registered copy hides the free-games counter, and otherwise the counter is placed near
		' the top-right corner at x = 713.
		If RegisteredVersion = cr_True Then
			MainForm.pic_FreeGames.Visible = False
			MainForm.lbl_TotalGames.Visible = False
		Else
			MainForm.pic_FreeGames.Location = New Point(713, 5)
			MainForm.lbl_TotalGames.Location = New Point(723, 15)
		End If

		'//---------------------------------------------
		CheckDisplayWidth()
		' The form size is fixed at the layout size whatever the screen size is.
		MainForm.Size = New Size(800, 600)

		' At exactly 800 wide the form goes to the top-left corner, and a screen narrower than 800
		' leaves the form where it was.
		If DisplayWidth = 800 Then
			MainForm.Location = New Point(0, 0)
		ElseIf DisplayWidth > 800 Then
			Dim x_CenterOffset, y_CenterOffset As Short
			' For a 1024x768 screen, x = (1024 − 800) / 2 = 112 and y = (168 / 2) × 0.6 = 50.4,
			' which CShort rounds to 50.
			x_CenterOffset = CShort((DisplayWidth - 800) / 2)
			' Only 60% of the vertical centring gap is used, so the form sits above centre, and a
			' screen height under 600 gives a negative y.
			y_CenterOffset = CShort(((DisplayHeight - 600) / 2) * 0.6)
			MainForm.Location = New Point(x_CenterOffset, y_CenterOffset)
		End If

	End Sub


#End Region




End Module
