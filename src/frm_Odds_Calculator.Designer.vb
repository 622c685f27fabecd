<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm_Odds_Calculator
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not (components Is Nothing) Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents pic_GameType As System.Windows.Forms.PictureBox
	Friend WithEvents pic_OddsCalc As System.Windows.Forms.PictureBox
	Friend WithEvents lbl_RF_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_RF_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_SF_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_4K_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_FH_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_FL_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_ST_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_GameType As System.Windows.Forms.Label
	Friend WithEvents lbl_3K_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_2P_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_HandsPlayed As System.Windows.Forms.Label
	Friend WithEvents lbl_JB_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_SF_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_JB_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_4K_Won As System.Windows.Forms.Label
	Friend WithEvents btn_Close As System.Windows.Forms.Button
	Friend WithEvents lbl_FH_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_FL_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_2P_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_ST_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_3K_Won As System.Windows.Forms.Label

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.pic_OddsCalc = New System.Windows.Forms.PictureBox()
		Me.pic_GameType = New System.Windows.Forms.PictureBox()
		Me.lbl_GameType = New System.Windows.Forms.Label()
		Me.lbl_HandsPlayed = New System.Windows.Forms.Label()
		Me.lbl_RF_Won = New System.Windows.Forms.Label()
		Me.lbl_RF_Hands = New System.Windows.Forms.Label()
		Me.lbl_SF_Won = New System.Windows.Forms.Label()
		Me.lbl_SF_Hands = New System.Windows.Forms.Label()
		Me.lbl_4K_Won = New System.Windows.Forms.Label()
		Me.lbl_4K_Hands = New System.Windows.Forms.Label()
		Me.lbl_FH_Won = New System.Windows.Forms.Label()
		Me.lbl_FH_Hands = New System.Windows.Forms.Label()
		Me.lbl_FL_Won = New System.Windows.Forms.Label()
		Me.lbl_FL_Hands = New System.Windows.Forms.Label()
		Me.lbl_ST_Won = New System.Windows.Forms.Label()
		Me.lbl_ST_Hands = New System.Windows.Forms.Label()
		Me.lbl_3K_Won = New System.Windows.Forms.Label()
		Me.lbl_3K_Hands = New System.Windows.Forms.Label()
		Me.lbl_2P_Won = New System.Windows.Forms.Label()
		Me.lbl_2P_Hands = New System.Windows.Forms.Label()
		Me.lbl_JB_Won = New System.Windows.Forms.Label()
		Me.lbl_JB_Hands = New System.Windows.Forms.Label()
		Me.btn_Close = New System.Windows.Forms.Button()
		Me.SuspendLayout()
		'
		'pic_OddsCalc
		'
		Me.pic_OddsCalc.Image = Global.Video_Poker.My.Resources.Resources.Odds_Calc
		Me.pic_OddsCalc.Location = New System.Drawing.Point(8, 8)
		Me.pic_OddsCalc.Name = "pic_OddsCalc"
		Me.pic_OddsCalc.Size = New System.Drawing.Size(360, 40)
		Me.pic_OddsCalc.TabStop = False
		'
		'pic_GameType
		'
		Me.pic_GameType.Location = New System.Drawing.Point(8, 56)
		Me.pic_GameType.Name = "pic_GameType"
		Me.pic_GameType.Size = New System.Drawing.Size(184, 40)
		Me.pic_GameType.TabStop = False
		'
		'lbl_GameType
		'
		Me.lbl_GameType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_GameType.ForeColor = System.Drawing.Color.White
		Me.lbl_GameType.Location = New System.Drawing.Point(200, 56)
		Me.lbl_GameType.Name = "lbl_GameType"
		Me.lbl_GameType.Size = New System.Drawing.Size(168, 20)
		Me.lbl_GameType.Text = "Game: Jacks"
		Me.lbl_GameType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_HandsPlayed
		'
		Me.lbl_HandsPlayed.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_HandsPlayed.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_HandsPlayed.Location = New System.Drawing.Point(200, 76)
		Me.lbl_HandsPlayed.Name = "lbl_HandsPlayed"
		Me.lbl_HandsPlayed.Size = New System.Drawing.Size(168, 20)
		Me.lbl_HandsPlayed.Text = "0"
		Me.lbl_HandsPlayed.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_RF_Won
		'
		Me.lbl_RF_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_RF_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_RF_Won.Location = New System.Drawing.Point(40, 104)
		Me.lbl_RF_Won.Name = "lbl_RF_Won"
		Me.lbl_RF_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_RF_Won.Text = "0"
		Me.lbl_RF_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_RF_Hands
		'
		Me.lbl_RF_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_RF_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_RF_Hands.Location = New System.Drawing.Point(160, 104)
		Me.lbl_RF_Hands.Name = "lbl_RF_Hands"
		Me.lbl_RF_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_RF_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_SF_Won
		'
		Me.lbl_SF_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_SF_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_SF_Won.Location = New System.Drawing.Point(40, 128)
		Me.lbl_SF_Won.Name = "lbl_SF_Won"
		Me.lbl_SF_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_SF_Won.Text = "0"
		Me.lbl_SF_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_SF_Hands
		'
		Me.lbl_SF_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_SF_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_SF_Hands.Location = New System.Drawing.Point(160, 128)
		Me.lbl_SF_Hands.Name = "lbl_SF_Hands"
		Me.lbl_SF_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_SF_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_4K_Won
		'
		Me.lbl_4K_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_4K_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_4K_Won.Location = New System.Drawing.Point(40, 152)
		Me.lbl_4K_Won.Name = "lbl_4K_Won"
		Me.lbl_4K_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_4K_Won.Text = "0"
		Me.lbl_4K_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_4K_Hands
		'
		Me.lbl_4K_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_4K_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_4K_Hands.Location = New System.Drawing.Point(160, 152)
		Me.lbl_4K_Hands.Name = "lbl_4K_Hands"
		Me.lbl_4K_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_4K_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_FH_Won
		'
		Me.lbl_FH_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_FH_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_FH_Won.Location = New System.Drawing.Point(40, 176)
		Me.lbl_FH_Won.Name = "lbl_FH_Won"
		Me.lbl_FH_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_FH_Won.Text = "0"
		Me.lbl_FH_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_FH_Hands
		'
		Me.lbl_FH_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_FH_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_FH_Hands.Location = New System.Drawing.Point(160, 176)
		Me.lbl_FH_Hands.Name = "lbl_FH_Hands"
		Me.lbl_FH_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_FH_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_FL_Won
		'
		Me.lbl_FL_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_FL_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_FL_Won.Location = New System.Drawing.Point(40, 200)
		Me.lbl_FL_Won.Name = "lbl_FL_Won"
		Me.lbl_FL_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_FL_Won.Text = "0"
		Me.lbl_FL_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_FL_Hands
		'
		Me.lbl_FL_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_FL_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_FL_Hands.Location = New System.Drawing.Point(160, 200)
		Me.lbl_FL_Hands.Name = "lbl_FL_Hands"
		Me.lbl_FL_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_FL_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_ST_Won
		'
		Me.lbl_ST_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_ST_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_ST_Won.Location = New System.Drawing.Point(40, 224)
		Me.lbl_ST_Won.Name = "lbl_ST_Won"
		Me.lbl_ST_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_ST_Won.Text = "0"
		Me.lbl_ST_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_ST_Hands
		'
		Me.lbl_ST_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_ST_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_ST_Hands.Location = New System.Drawing.Point(160, 224)
		Me.lbl_ST_Hands.Name = "lbl_ST_Hands"
		Me.lbl_ST_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_ST_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_3K_Won
		'
		Me.lbl_3K_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_3K_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_3K_Won.Location = New System.Drawing.Point(40, 248)
		Me.lbl_3K_Won.Name = "lbl_3K_Won"
		Me.lbl_3K_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_3K_Won.Text = "0"
		Me.lbl_3K_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_3K_Hands
		'
		Me.lbl_3K_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_3K_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_3K_Hands.Location = New System.Drawing.Point(160, 248)
		Me.lbl_3K_Hands.Name = "lbl_3K_Hands"
		Me.lbl_3K_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_3K_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_2P_Won
		'
		Me.lbl_2P_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_2P_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_2P_Won.Location = New System.Drawing.Point(40, 272)
		Me.lbl_2P_Won.Name = "lbl_2P_Won"
		Me.lbl_2P_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_2P_Won.Text = "0"
		Me.lbl_2P_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_2P_Hands
		'
		Me.lbl_2P_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_2P_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_2P_Hands.Location = New System.Drawing.Point(160, 272)
		Me.lbl_2P_Hands.Name = "lbl_2P_Hands"
		Me.lbl_2P_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_2P_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'lbl_JB_Won
		'
		Me.lbl_JB_Won.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_JB_Won.ForeColor = System.Drawing.Color.White
		Me.lbl_JB_Won.Location = New System.Drawing.Point(40, 296)
		Me.lbl_JB_Won.Name = "lbl_JB_Won"
		Me.lbl_JB_Won.Size = New System.Drawing.Size(100, 20)
		Me.lbl_JB_Won.Text = "0"
		Me.lbl_JB_Won.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'lbl_JB_Hands
		'
		Me.lbl_JB_Hands.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
		Me.lbl_JB_Hands.ForeColor = System.Drawing.Color.Cyan
		Me.lbl_JB_Hands.Location = New System.Drawing.Point(160, 296)
		Me.lbl_JB_Hands.Name = "lbl_JB_Hands"
		Me.lbl_JB_Hands.Size = New System.Drawing.Size(180, 20)
		Me.lbl_JB_Hands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'
		'btn_Close
		'
		Me.btn_Close.BackColor = System.Drawing.SystemColors.ControlDark
		Me.btn_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
		Me.btn_Close.ForeColor = System.Drawing.Color.Teal
		Me.btn_Close.Location = New System.Drawing.Point(160, 328)
		Me.btn_Close.Name = "btn_Close"
		Me.btn_Close.Size = New System.Drawing.Size(56, 32)
		Me.btn_Close.TabIndex = 0
		Me.btn_Close.Text = "Exit"
		'
		'frm_Odds_Calculator
		'
		Me.BackColor = System.Drawing.Color.Black
		Me.CancelButton = Me.btn_Close
		Me.ClientSize = New System.Drawing.Size(376, 368)
		Me.ControlBox = False
		Me.Controls.Add(Me.lbl_GameType)
		Me.Controls.Add(Me.lbl_HandsPlayed)
		Me.Controls.Add(Me.lbl_RF_Won)
		Me.Controls.Add(Me.lbl_RF_Hands)
		Me.Controls.Add(Me.lbl_SF_Won)
		Me.Controls.Add(Me.lbl_SF_Hands)
		Me.Controls.Add(Me.lbl_4K_Won)
		Me.Controls.Add(Me.lbl_4K_Hands)
		Me.Controls.Add(Me.lbl_FH_Won)
		Me.Controls.Add(Me.lbl_FH_Hands)
		Me.Controls.Add(Me.lbl_FL_Won)
		Me.Controls.Add(Me.lbl_FL_Hands)
		Me.Controls.Add(Me.lbl_ST_Won)
		Me.Controls.Add(Me.lbl_ST_Hands)
		Me.Controls.Add(Me.lbl_3K_Won)
		Me.Controls.Add(Me.lbl_3K_Hands)
		Me.Controls.Add(Me.lbl_2P_Won)
		Me.Controls.Add(Me.lbl_2P_Hands)
		Me.Controls.Add(Me.lbl_JB_Won)
		Me.Controls.Add(Me.lbl_JB_Hands)
		Me.Controls.Add(Me.btn_Close)
		Me.Controls.Add(Me.pic_GameType)
		Me.Controls.Add(Me.pic_OddsCalc)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
		Me.Name = "frm_Odds_Calculator"
		Me.ShowInTaskbar = False
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
		Me.ResumeLayout(False)

	End Sub

End Class
