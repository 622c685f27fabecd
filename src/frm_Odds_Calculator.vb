''' <summary>
''' Fills in a results summary from shared values: for each hand category it shows how many times
''' that hand was won and, on average, how many hands were played per win, along with the game
''' variant's name and payout picture. Recap_TotalHandsPlayed, the Won_ counters, GameType and
''' strPath must all be set before the form is shown. The Load handler first resets every label to
''' zero or blank, then overwrites only the categories with at least one win.
''' </summary>
Public Class frm_Odds_Calculator
	Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Add any initialization after the InitializeComponent() call

	End Sub

#End Region


	''' <summary>
	''' Resetting first means a category with no wins shows "0" with an empty average.
	''' </summary>
	Private Sub frm_Odds_Calculator_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim Hands As Single
		Dim Hand_Count As String

		' The suffix follows the total hands played, not each category's ratio, so every category
		' line shares one wording.
		If Recap_TotalHandsPlayed = 1 Then
			Hand_Count = " Hand"
		Else
			Hand_Count = " Hands"
		End If

		lbl_HandsPlayed.Text = "0"
		lbl_RF_Won.Text = "0"
		lbl_RF_Hands.Text = ""
		lbl_SF_Won.Text = "0"
		lbl_SF_Hands.Text = ""
		lbl_4K_Won.Text = "0"
		lbl_4K_Hands.Text = ""
		lbl_FH_Won.Text = "0"
		lbl_FH_Hands.Text = ""
		lbl_FL_Won.Text = "0"
		lbl_FL_Hands.Text = ""
		lbl_ST_Won.Text = "0"
		lbl_ST_Hands.Text = ""
		lbl_3K_Won.Text = "0"
		lbl_3K_Hands.Text = ""
		lbl_2P_Won.Text = "0"
		lbl_2P_Hands.Text = ""
		lbl_JB_Won.Text = "0"
		lbl_JB_Hands.Text = ""

		' With no hands played, the total keeps the "0" set above.
		If Recap_TotalHandsPlayed >= 1 Then
			lbl_HandsPlayed.Text = Recap_TotalHandsPlayed
		End If

		' A GameType outside 1 to 4 leaves the label and picture as designed; FromFile throws
		' if the bitmap is missing. The form loads on each opening, so the last opening's bitmap
		' is let go first.
		If pic_GameType.Image IsNot Nothing Then pic_GameType.Image.Dispose() : pic_GameType.Image = Nothing
		Select Case GameType
			Case 1
				lbl_GameType.Text = "Game: Tens"
				pic_GameType.Image = System.Drawing.Image.FromFile(strPath & "/Graphics/Payouts_Tens.bmp")
			Case 2
				lbl_GameType.Text = "Game: Jacks"
				pic_GameType.Image = System.Drawing.Image.FromFile(strPath & "/Graphics/Payouts_Jacks.bmp")
			Case 3
				lbl_GameType.Text = "Game: Queens"
				pic_GameType.Image = System.Drawing.Image.FromFile(strPath & "/Graphics/Payouts_Queens.bmp")
			Case 4
				lbl_GameType.Text = "Game: Kings"
				pic_GameType.Image = System.Drawing.Image.FromFile(strPath & "/Graphics/Payouts_Kings.bmp")
		End Select

		' Every category below repeats this pattern. The guard keeps a zero count out of the
		' division, and the Single result keeps fractions. For example, 250 hands with 4 wins
		' gives 62.5, shown as "62.5 Hands", and 1000 hands with 3 wins shows "333.3 Hands".
		If Won_RF >= 1 Then
			lbl_RF_Won.Text = Won_RF
			Hands = Recap_TotalHandsPlayed / Won_RF
			lbl_RF_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If
		If Won_SF >= 1 Then
			lbl_SF_Won.Text = Won_SF
			Hands = Recap_TotalHandsPlayed / Won_SF
			lbl_SF_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If
		If Won_4K >= 1 Then
			lbl_4K_Won.Text = Won_4K
			Hands = Recap_TotalHandsPlayed / Won_4K
			lbl_4K_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If
		If Won_FH >= 1 Then
			lbl_FH_Won.Text = Won_FH
			Hands = Recap_TotalHandsPlayed / Won_FH
			lbl_FH_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If
		If Won_FL >= 1 Then
			lbl_FL_Won.Text = Won_FL
			Hands = Recap_TotalHandsPlayed / Won_FL
			lbl_FL_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If
		If Won_ST >= 1 Then
			lbl_ST_Won.Text = Won_ST
			Hands = Recap_TotalHandsPlayed / Won_ST
			lbl_ST_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If
		If Won_3K >= 1 Then
			lbl_3K_Won.Text = Won_3K
			Hands = Recap_TotalHandsPlayed / Won_3K
			lbl_3K_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If
		If Won_2P >= 1 Then
			lbl_2P_Won.Text = Won_2P
			Hands = Recap_TotalHandsPlayed / Won_2P
			lbl_2P_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If
		If Won_JB >= 1 Then
			lbl_JB_Won.Text = Won_JB
			Hands = Recap_TotalHandsPlayed / Won_JB
			lbl_JB_Hands.Text = Format$(Hands, "#.#") & Hand_Count
		End If

	End Sub

	''' <summary>
	''' Closing the form is the only action; no shared values are changed.
	''' </summary>
	Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
		Me.Close()
	End Sub

End Class
