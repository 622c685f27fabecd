<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Graphics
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
	Friend WithEvents pic_MaxBet_Down As System.Windows.Forms.PictureBox
	Friend WithEvents pic_CV_Left_Up As System.Windows.Forms.PictureBox
	Friend WithEvents pic_MaxBet_Up As System.Windows.Forms.PictureBox
	Friend WithEvents pic_CV_Left_Down As System.Windows.Forms.PictureBox
	Friend WithEvents pic_CV_Right_Up As System.Windows.Forms.PictureBox
	Friend WithEvents pic_CV_Right_Down As System.Windows.Forms.PictureBox
	Friend WithEvents pic_BetOne_Down As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Hold_Up_F As System.Windows.Forms.PictureBox
	Friend WithEvents pic_BetOne_Up As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Hold_Up_T As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Hold_Down As System.Windows.Forms.PictureBox
	Friend WithEvents pic_DealCards_Down As System.Windows.Forms.PictureBox
	Friend WithEvents pic_DrawCards_Down As System.Windows.Forms.PictureBox
	Friend WithEvents pic_DealCards_Up As System.Windows.Forms.PictureBox
	Friend WithEvents pic_DrawCards_Up As System.Windows.Forms.PictureBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.pic_MaxBet_Down = New System.Windows.Forms.PictureBox
		Me.pic_CV_Left_Up = New System.Windows.Forms.PictureBox
		Me.pic_MaxBet_Up = New System.Windows.Forms.PictureBox
		Me.pic_CV_Left_Down = New System.Windows.Forms.PictureBox
		Me.pic_CV_Right_Up = New System.Windows.Forms.PictureBox
		Me.pic_CV_Right_Down = New System.Windows.Forms.PictureBox
		Me.pic_BetOne_Down = New System.Windows.Forms.PictureBox
		Me.pic_Hold_Up_F = New System.Windows.Forms.PictureBox
		Me.pic_BetOne_Up = New System.Windows.Forms.PictureBox
		Me.pic_Hold_Up_T = New System.Windows.Forms.PictureBox
		Me.pic_Hold_Down = New System.Windows.Forms.PictureBox
		Me.pic_DealCards_Down = New System.Windows.Forms.PictureBox
		Me.pic_DrawCards_Down = New System.Windows.Forms.PictureBox
		Me.pic_DealCards_Up = New System.Windows.Forms.PictureBox
		Me.pic_DrawCards_Up = New System.Windows.Forms.PictureBox
		Me.SuspendLayout()
		'
		'pic_MaxBet_Down
		'
		Me.pic_MaxBet_Down.Image = Global.Video_Poker.My.Resources.Resources.MaxBet_Down
		Me.pic_MaxBet_Down.Location = New System.Drawing.Point(8, 8)
		Me.pic_MaxBet_Down.Name = "pic_MaxBet_Down"
		Me.pic_MaxBet_Down.Size = New System.Drawing.Size(82, 48)
		Me.pic_MaxBet_Down.TabIndex = 0
		Me.pic_MaxBet_Down.TabStop = False
		'
		'pic_CV_Left_Up
		'
		Me.pic_CV_Left_Up.Image = Global.Video_Poker.My.Resources.Resources.CV_Left_Up
		Me.pic_CV_Left_Up.Location = New System.Drawing.Point(98, 8)
		Me.pic_CV_Left_Up.Name = "pic_CV_Left_Up"
		Me.pic_CV_Left_Up.Size = New System.Drawing.Size(24, 24)
		Me.pic_CV_Left_Up.TabIndex = 1
		Me.pic_CV_Left_Up.TabStop = False
		'
		'pic_MaxBet_Up
		'
		Me.pic_MaxBet_Up.Image = Global.Video_Poker.My.Resources.Resources.MaxBet_Up
		Me.pic_MaxBet_Up.Location = New System.Drawing.Point(188, 8)
		Me.pic_MaxBet_Up.Name = "pic_MaxBet_Up"
		Me.pic_MaxBet_Up.Size = New System.Drawing.Size(82, 48)
		Me.pic_MaxBet_Up.TabIndex = 2
		Me.pic_MaxBet_Up.TabStop = False
		'
		'pic_CV_Left_Down
		'
		Me.pic_CV_Left_Down.Image = Global.Video_Poker.My.Resources.Resources.CV_Left_Down
		Me.pic_CV_Left_Down.Location = New System.Drawing.Point(278, 8)
		Me.pic_CV_Left_Down.Name = "pic_CV_Left_Down"
		Me.pic_CV_Left_Down.Size = New System.Drawing.Size(24, 24)
		Me.pic_CV_Left_Down.TabIndex = 3
		Me.pic_CV_Left_Down.TabStop = False
		'
		'pic_CV_Right_Up
		'
		Me.pic_CV_Right_Up.Image = Global.Video_Poker.My.Resources.Resources.CV_Right_Up
		Me.pic_CV_Right_Up.Location = New System.Drawing.Point(368, 8)
		Me.pic_CV_Right_Up.Name = "pic_CV_Right_Up"
		Me.pic_CV_Right_Up.Size = New System.Drawing.Size(24, 24)
		Me.pic_CV_Right_Up.TabIndex = 4
		Me.pic_CV_Right_Up.TabStop = False
		'
		'pic_CV_Right_Down
		'
		Me.pic_CV_Right_Down.Image = Global.Video_Poker.My.Resources.Resources.CV_Right_Down
		Me.pic_CV_Right_Down.Location = New System.Drawing.Point(8, 64)
		Me.pic_CV_Right_Down.Name = "pic_CV_Right_Down"
		Me.pic_CV_Right_Down.Size = New System.Drawing.Size(24, 24)
		Me.pic_CV_Right_Down.TabIndex = 5
		Me.pic_CV_Right_Down.TabStop = False
		'
		'pic_BetOne_Down
		'
		Me.pic_BetOne_Down.Image = Global.Video_Poker.My.Resources.Resources.BetOne_Down
		Me.pic_BetOne_Down.Location = New System.Drawing.Point(98, 64)
		Me.pic_BetOne_Down.Name = "pic_BetOne_Down"
		Me.pic_BetOne_Down.Size = New System.Drawing.Size(82, 48)
		Me.pic_BetOne_Down.TabIndex = 6
		Me.pic_BetOne_Down.TabStop = False
		'
		'pic_Hold_Up_F
		'
		Me.pic_Hold_Up_F.Image = Global.Video_Poker.My.Resources.Resources.Hold_Up_F
		Me.pic_Hold_Up_F.Location = New System.Drawing.Point(188, 64)
		Me.pic_Hold_Up_F.Name = "pic_Hold_Up_F"
		Me.pic_Hold_Up_F.Size = New System.Drawing.Size(82, 30)
		Me.pic_Hold_Up_F.TabIndex = 7
		Me.pic_Hold_Up_F.TabStop = False
		'
		'pic_BetOne_Up
		'
		Me.pic_BetOne_Up.Image = Global.Video_Poker.My.Resources.Resources.BetOne_Up
		Me.pic_BetOne_Up.Location = New System.Drawing.Point(278, 64)
		Me.pic_BetOne_Up.Name = "pic_BetOne_Up"
		Me.pic_BetOne_Up.Size = New System.Drawing.Size(82, 48)
		Me.pic_BetOne_Up.TabIndex = 8
		Me.pic_BetOne_Up.TabStop = False
		'
		'pic_Hold_Up_T
		'
		Me.pic_Hold_Up_T.Image = Global.Video_Poker.My.Resources.Resources.Hold_Up_T
		Me.pic_Hold_Up_T.Location = New System.Drawing.Point(368, 64)
		Me.pic_Hold_Up_T.Name = "pic_Hold_Up_T"
		Me.pic_Hold_Up_T.Size = New System.Drawing.Size(82, 30)
		Me.pic_Hold_Up_T.TabIndex = 9
		Me.pic_Hold_Up_T.TabStop = False
		'
		'pic_Hold_Down
		'
		Me.pic_Hold_Down.Image = Global.Video_Poker.My.Resources.Resources.Hold_Down
		Me.pic_Hold_Down.Location = New System.Drawing.Point(8, 120)
		Me.pic_Hold_Down.Name = "pic_Hold_Down"
		Me.pic_Hold_Down.Size = New System.Drawing.Size(82, 30)
		Me.pic_Hold_Down.TabIndex = 10
		Me.pic_Hold_Down.TabStop = False
		'
		'pic_DealCards_Down
		'
		Me.pic_DealCards_Down.Image = Global.Video_Poker.My.Resources.Resources.DealCards_Down
		Me.pic_DealCards_Down.Location = New System.Drawing.Point(98, 120)
		Me.pic_DealCards_Down.Name = "pic_DealCards_Down"
		Me.pic_DealCards_Down.Size = New System.Drawing.Size(82, 48)
		Me.pic_DealCards_Down.TabIndex = 11
		Me.pic_DealCards_Down.TabStop = False
		'
		'pic_DrawCards_Down
		'
		Me.pic_DrawCards_Down.Image = Global.Video_Poker.My.Resources.Resources.DrawCards_Down
		Me.pic_DrawCards_Down.Location = New System.Drawing.Point(188, 120)
		Me.pic_DrawCards_Down.Name = "pic_DrawCards_Down"
		Me.pic_DrawCards_Down.Size = New System.Drawing.Size(82, 48)
		Me.pic_DrawCards_Down.TabIndex = 12
		Me.pic_DrawCards_Down.TabStop = False
		'
		'pic_DealCards_Up
		'
		Me.pic_DealCards_Up.Image = Global.Video_Poker.My.Resources.Resources.DealCards_Up
		Me.pic_DealCards_Up.Location = New System.Drawing.Point(278, 120)
		Me.pic_DealCards_Up.Name = "pic_DealCards_Up"
		Me.pic_DealCards_Up.Size = New System.Drawing.Size(82, 48)
		Me.pic_DealCards_Up.TabIndex = 13
		Me.pic_DealCards_Up.TabStop = False
		'
		'pic_DrawCards_Up
		'
		Me.pic_DrawCards_Up.Image = Global.Video_Poker.My.Resources.Resources.DrawCards_Up
		Me.pic_DrawCards_Up.Location = New System.Drawing.Point(368, 120)
		Me.pic_DrawCards_Up.Name = "pic_DrawCards_Up"
		Me.pic_DrawCards_Up.Size = New System.Drawing.Size(82, 48)
		Me.pic_DrawCards_Up.TabIndex = 14
		Me.pic_DrawCards_Up.TabStop = False
		'
		'frm_Graphics
		'
		Me.ClientSize = New System.Drawing.Size(460, 180)
		Me.Controls.Add(Me.pic_MaxBet_Down)
		Me.Controls.Add(Me.pic_CV_Left_Up)
		Me.Controls.Add(Me.pic_MaxBet_Up)
		Me.Controls.Add(Me.pic_CV_Left_Down)
		Me.Controls.Add(Me.pic_CV_Right_Up)
		Me.Controls.Add(Me.pic_CV_Right_Down)
		Me.Controls.Add(Me.pic_BetOne_Down)
		Me.Controls.Add(Me.pic_Hold_Up_F)
		Me.Controls.Add(Me.pic_BetOne_Up)
		Me.Controls.Add(Me.pic_Hold_Up_T)
		Me.Controls.Add(Me.pic_Hold_Down)
		Me.Controls.Add(Me.pic_DealCards_Down)
		Me.Controls.Add(Me.pic_DrawCards_Down)
		Me.Controls.Add(Me.pic_DealCards_Up)
		Me.Controls.Add(Me.pic_DrawCards_Up)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "frm_Graphics"
		Me.ShowInTaskbar = False
		Me.Text = "Graphics"
		Me.ResumeLayout(False)
	End Sub
#End Region 
End Class
