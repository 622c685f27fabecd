<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_GameStats
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'This call is required by the Windows Form Designer.
		InitializeComponent()
	End Sub
	'Form overrides dispose to clean up the component list.
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer
	Friend WithEvents btn_Close As System.Windows.Forms.Button
	Friend WithEvents pic_GameStats As System.Windows.Forms.PictureBox
	Friend WithEvents lbl_GS_11 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_10 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_9 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_8 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_7 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_NetWinnings As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_6 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_5 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_4 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_AmtLost As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_3 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_2 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_1 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_LostPct As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_Bankroll As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_AmtBet As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_AvgBet As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_HandsLost As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_NumHands As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_HandsWon As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_WonPct As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_AmtWon As System.Windows.Forms.Label

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.btn_Close = New System.Windows.Forms.Button()
		Me.lbl_GS_1 = New System.Windows.Forms.Label()
		Me.lbl_GS_Bankroll = New System.Windows.Forms.Label()
		Me.lbl_GS_2 = New System.Windows.Forms.Label()
		Me.lbl_GS_AmtBet = New System.Windows.Forms.Label()
		Me.lbl_GS_3 = New System.Windows.Forms.Label()
		Me.lbl_GS_AvgBet = New System.Windows.Forms.Label()
		Me.lbl_GS_4 = New System.Windows.Forms.Label()
		Me.lbl_GS_NumHands = New System.Windows.Forms.Label()
		Me.lbl_GS_5 = New System.Windows.Forms.Label()
		Me.lbl_GS_HandsWon = New System.Windows.Forms.Label()
		Me.lbl_GS_6 = New System.Windows.Forms.Label()
		Me.lbl_GS_WonPct = New System.Windows.Forms.Label()
		Me.lbl_GS_7 = New System.Windows.Forms.Label()
		Me.lbl_GS_AmtWon = New System.Windows.Forms.Label()
		Me.lbl_GS_8 = New System.Windows.Forms.Label()
		Me.lbl_GS_HandsLost = New System.Windows.Forms.Label()
		Me.lbl_GS_9 = New System.Windows.Forms.Label()
		Me.lbl_GS_LostPct = New System.Windows.Forms.Label()
		Me.lbl_GS_10 = New System.Windows.Forms.Label()
		Me.lbl_GS_AmtLost = New System.Windows.Forms.Label()
		Me.lbl_GS_11 = New System.Windows.Forms.Label()
		Me.lbl_GS_NetWinnings = New System.Windows.Forms.Label()
		Me.pic_GameStats = New System.Windows.Forms.PictureBox()
		Me.SuspendLayout()
		'
		'btn_Close
		'
		Me.btn_Close.BackColor = System.Drawing.SystemColors.ControlDark
		Me.btn_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
		Me.btn_Close.ForeColor = System.Drawing.Color.Teal
		Me.btn_Close.Location = New System.Drawing.Point(75, 376)
		Me.btn_Close.Name = "btn_Close"
		Me.btn_Close.Size = New System.Drawing.Size(56, 32)
		Me.btn_Close.TabIndex = 0
		Me.btn_Close.Text = "Exit"
		'
		'lbl_GS_1
		'
		Me.lbl_GS_1.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_1.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_1.Location = New System.Drawing.Point(16, 46)
		Me.lbl_GS_1.Name = "lbl_GS_1"
		Me.lbl_GS_1.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_1.Text = "Bankroll"
		Me.lbl_GS_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_Bankroll
		'
		Me.lbl_GS_Bankroll.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_Bankroll.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_Bankroll.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_Bankroll.Location = New System.Drawing.Point(119, 46)
		Me.lbl_GS_Bankroll.Name = "lbl_GS_Bankroll"
		Me.lbl_GS_Bankroll.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_Bankroll.Text = "$0"
		Me.lbl_GS_Bankroll.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_2
		'
		Me.lbl_GS_2.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_2.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_2.Location = New System.Drawing.Point(16, 75)
		Me.lbl_GS_2.Name = "lbl_GS_2"
		Me.lbl_GS_2.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_2.Text = "Amount Bet"
		Me.lbl_GS_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_AmtBet
		'
		Me.lbl_GS_AmtBet.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_AmtBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_AmtBet.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_AmtBet.Location = New System.Drawing.Point(119, 75)
		Me.lbl_GS_AmtBet.Name = "lbl_GS_AmtBet"
		Me.lbl_GS_AmtBet.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_AmtBet.Text = "$0"
		Me.lbl_GS_AmtBet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_3
		'
		Me.lbl_GS_3.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_3.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_3.Location = New System.Drawing.Point(16, 104)
		Me.lbl_GS_3.Name = "lbl_GS_3"
		Me.lbl_GS_3.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_3.Text = "Average Bet"
		Me.lbl_GS_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_AvgBet
		'
		Me.lbl_GS_AvgBet.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_AvgBet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_AvgBet.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_AvgBet.Location = New System.Drawing.Point(119, 104)
		Me.lbl_GS_AvgBet.Name = "lbl_GS_AvgBet"
		Me.lbl_GS_AvgBet.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_AvgBet.Text = "$0"
		Me.lbl_GS_AvgBet.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_4
		'
		Me.lbl_GS_4.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_4.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_4.Location = New System.Drawing.Point(16, 133)
		Me.lbl_GS_4.Name = "lbl_GS_4"
		Me.lbl_GS_4.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_4.Text = "Hands Played"
		Me.lbl_GS_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_NumHands
		'
		Me.lbl_GS_NumHands.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_NumHands.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_NumHands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_NumHands.Location = New System.Drawing.Point(119, 133)
		Me.lbl_GS_NumHands.Name = "lbl_GS_NumHands"
		Me.lbl_GS_NumHands.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_NumHands.Text = "0"
		Me.lbl_GS_NumHands.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_5
		'
		Me.lbl_GS_5.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_5.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_5.Location = New System.Drawing.Point(16, 162)
		Me.lbl_GS_5.Name = "lbl_GS_5"
		Me.lbl_GS_5.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_5.Text = "Hands Won"
		Me.lbl_GS_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_HandsWon
		'
		Me.lbl_GS_HandsWon.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_HandsWon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_HandsWon.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_HandsWon.Location = New System.Drawing.Point(119, 162)
		Me.lbl_GS_HandsWon.Name = "lbl_GS_HandsWon"
		Me.lbl_GS_HandsWon.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_HandsWon.Text = "0"
		Me.lbl_GS_HandsWon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_6
		'
		Me.lbl_GS_6.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_6.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_6.Location = New System.Drawing.Point(16, 191)
		Me.lbl_GS_6.Name = "lbl_GS_6"
		Me.lbl_GS_6.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_6.Text = "Won %"
		Me.lbl_GS_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_WonPct
		'
		Me.lbl_GS_WonPct.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_WonPct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_WonPct.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_WonPct.Location = New System.Drawing.Point(119, 191)
		Me.lbl_GS_WonPct.Name = "lbl_GS_WonPct"
		Me.lbl_GS_WonPct.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_WonPct.Text = "0%"
		Me.lbl_GS_WonPct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_7
		'
		Me.lbl_GS_7.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_7.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_7.Location = New System.Drawing.Point(16, 220)
		Me.lbl_GS_7.Name = "lbl_GS_7"
		Me.lbl_GS_7.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_7.Text = "Amount Won"
		Me.lbl_GS_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_AmtWon
		'
		Me.lbl_GS_AmtWon.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_AmtWon.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_AmtWon.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_AmtWon.Location = New System.Drawing.Point(119, 220)
		Me.lbl_GS_AmtWon.Name = "lbl_GS_AmtWon"
		Me.lbl_GS_AmtWon.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_AmtWon.Text = "$0"
		Me.lbl_GS_AmtWon.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_8
		'
		Me.lbl_GS_8.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_8.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_8.Location = New System.Drawing.Point(16, 249)
		Me.lbl_GS_8.Name = "lbl_GS_8"
		Me.lbl_GS_8.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_8.Text = "Hands Lost"
		Me.lbl_GS_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_HandsLost
		'
		Me.lbl_GS_HandsLost.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_HandsLost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_HandsLost.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_HandsLost.Location = New System.Drawing.Point(119, 249)
		Me.lbl_GS_HandsLost.Name = "lbl_GS_HandsLost"
		Me.lbl_GS_HandsLost.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_HandsLost.Text = "0"
		Me.lbl_GS_HandsLost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_9
		'
		Me.lbl_GS_9.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_9.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_9.Location = New System.Drawing.Point(16, 278)
		Me.lbl_GS_9.Name = "lbl_GS_9"
		Me.lbl_GS_9.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_9.Text = "Lost %"
		Me.lbl_GS_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_LostPct
		'
		Me.lbl_GS_LostPct.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_LostPct.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_LostPct.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_LostPct.Location = New System.Drawing.Point(119, 278)
		Me.lbl_GS_LostPct.Name = "lbl_GS_LostPct"
		Me.lbl_GS_LostPct.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_LostPct.Text = "0%"
		Me.lbl_GS_LostPct.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_10
		'
		Me.lbl_GS_10.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_10.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_10.Location = New System.Drawing.Point(16, 307)
		Me.lbl_GS_10.Name = "lbl_GS_10"
		Me.lbl_GS_10.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_10.Text = "Amount Lost"
		Me.lbl_GS_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_AmtLost
		'
		Me.lbl_GS_AmtLost.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_AmtLost.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_AmtLost.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_AmtLost.Location = New System.Drawing.Point(119, 307)
		Me.lbl_GS_AmtLost.Name = "lbl_GS_AmtLost"
		Me.lbl_GS_AmtLost.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_AmtLost.Text = "$0"
		Me.lbl_GS_AmtLost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_GS_11
		'
		Me.lbl_GS_11.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_11.ForeColor = System.Drawing.Color.White
		Me.lbl_GS_11.Location = New System.Drawing.Point(16, 336)
		Me.lbl_GS_11.Name = "lbl_GS_11"
		Me.lbl_GS_11.Size = New System.Drawing.Size(100, 20)
		Me.lbl_GS_11.Text = "Net Winnings"
		Me.lbl_GS_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_GS_NetWinnings
		'
		Me.lbl_GS_NetWinnings.BackColor = System.Drawing.Color.Black
		Me.lbl_GS_NetWinnings.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
		Me.lbl_GS_NetWinnings.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_GS_NetWinnings.Location = New System.Drawing.Point(119, 336)
		Me.lbl_GS_NetWinnings.Name = "lbl_GS_NetWinnings"
		Me.lbl_GS_NetWinnings.Size = New System.Drawing.Size(72, 20)
		Me.lbl_GS_NetWinnings.Text = "$0"
		Me.lbl_GS_NetWinnings.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'pic_GameStats
		'
		Me.pic_GameStats.Image = Global.Video_Poker.My.Resources.Resources.Game_Stats
		Me.pic_GameStats.Location = New System.Drawing.Point(8, 8)
		Me.pic_GameStats.Name = "pic_GameStats"
		Me.pic_GameStats.Size = New System.Drawing.Size(190, 360)
		Me.pic_GameStats.TabStop = False
		'
		'frm_GameStats
		'
		Me.BackColor = System.Drawing.Color.Black
		Me.CancelButton = Me.btn_Close
		Me.ClientSize = New System.Drawing.Size(206, 416)
		Me.ControlBox = False
		Me.Controls.Add(Me.lbl_GS_1)
		Me.Controls.Add(Me.lbl_GS_2)
		Me.Controls.Add(Me.lbl_GS_3)
		Me.Controls.Add(Me.lbl_GS_4)
		Me.Controls.Add(Me.lbl_GS_5)
		Me.Controls.Add(Me.lbl_GS_6)
		Me.Controls.Add(Me.lbl_GS_7)
		Me.Controls.Add(Me.lbl_GS_8)
		Me.Controls.Add(Me.lbl_GS_9)
		Me.Controls.Add(Me.lbl_GS_10)
		Me.Controls.Add(Me.lbl_GS_11)
		Me.Controls.Add(Me.lbl_GS_Bankroll)
		Me.Controls.Add(Me.lbl_GS_AmtBet)
		Me.Controls.Add(Me.lbl_GS_AvgBet)
		Me.Controls.Add(Me.lbl_GS_NumHands)
		Me.Controls.Add(Me.lbl_GS_HandsWon)
		Me.Controls.Add(Me.lbl_GS_WonPct)
		Me.Controls.Add(Me.lbl_GS_AmtWon)
		Me.Controls.Add(Me.lbl_GS_HandsLost)
		Me.Controls.Add(Me.lbl_GS_LostPct)
		Me.Controls.Add(Me.lbl_GS_AmtLost)
		Me.Controls.Add(Me.lbl_GS_NetWinnings)
		Me.Controls.Add(Me.btn_Close)
		Me.Controls.Add(Me.pic_GameStats)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "frm_GameStats"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.ResumeLayout(False)

	End Sub

#End Region 
End Class
