<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Cards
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
	Friend WithEvents pic_Temp As System.Windows.Forms.PictureBox
	Friend WithEvents pic_CustomTemp As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Card As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Back_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Back_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Back_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Back_4 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Back_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Back_6 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Back_7 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Back_8 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_4 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_6 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_7 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_8 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_9 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_10 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_11 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_12 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Spade_13 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_4 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_6 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_7 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_8 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_9 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_10 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_11 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_12 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Diamond_13 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_4 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_6 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_7 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_8 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_9 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_10 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_11 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_12 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Club_13 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_1 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_2 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_3 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_4 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_5 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_6 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_7 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_8 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_9 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_10 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_11 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_12 As System.Windows.Forms.PictureBox
	Friend WithEvents pic_Heart_13 As System.Windows.Forms.PictureBox
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.pic_Temp = New System.Windows.Forms.PictureBox
		Me.pic_CustomTemp = New System.Windows.Forms.PictureBox
		Me.pic_Card = New System.Windows.Forms.PictureBox
		Me.pic_Back_1 = New System.Windows.Forms.PictureBox
		Me.pic_Back_2 = New System.Windows.Forms.PictureBox
		Me.pic_Back_3 = New System.Windows.Forms.PictureBox
		Me.pic_Back_4 = New System.Windows.Forms.PictureBox
		Me.pic_Back_5 = New System.Windows.Forms.PictureBox
		Me.pic_Back_6 = New System.Windows.Forms.PictureBox
		Me.pic_Back_7 = New System.Windows.Forms.PictureBox
		Me.pic_Back_8 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_1 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_2 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_3 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_4 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_5 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_6 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_7 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_8 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_9 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_10 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_11 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_12 = New System.Windows.Forms.PictureBox
		Me.pic_Spade_13 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_1 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_2 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_3 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_4 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_5 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_6 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_7 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_8 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_9 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_10 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_11 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_12 = New System.Windows.Forms.PictureBox
		Me.pic_Diamond_13 = New System.Windows.Forms.PictureBox
		Me.pic_Club_1 = New System.Windows.Forms.PictureBox
		Me.pic_Club_2 = New System.Windows.Forms.PictureBox
		Me.pic_Club_3 = New System.Windows.Forms.PictureBox
		Me.pic_Club_4 = New System.Windows.Forms.PictureBox
		Me.pic_Club_5 = New System.Windows.Forms.PictureBox
		Me.pic_Club_6 = New System.Windows.Forms.PictureBox
		Me.pic_Club_7 = New System.Windows.Forms.PictureBox
		Me.pic_Club_8 = New System.Windows.Forms.PictureBox
		Me.pic_Club_9 = New System.Windows.Forms.PictureBox
		Me.pic_Club_10 = New System.Windows.Forms.PictureBox
		Me.pic_Club_11 = New System.Windows.Forms.PictureBox
		Me.pic_Club_12 = New System.Windows.Forms.PictureBox
		Me.pic_Club_13 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_1 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_2 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_3 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_4 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_5 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_6 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_7 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_8 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_9 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_10 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_11 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_12 = New System.Windows.Forms.PictureBox
		Me.pic_Heart_13 = New System.Windows.Forms.PictureBox
		Me.SuspendLayout()
		'
		'pic_Temp
		'
		Me.pic_Temp.Location = New System.Drawing.Point(8, 8)
		Me.pic_Temp.Name = "pic_Temp"
		Me.pic_Temp.Size = New System.Drawing.Size(100, 134)
		Me.pic_Temp.TabIndex = 0
		Me.pic_Temp.TabStop = False
		'
		'pic_CustomTemp
		'
		Me.pic_CustomTemp.Location = New System.Drawing.Point(112, 8)
		Me.pic_CustomTemp.Name = "pic_CustomTemp"
		Me.pic_CustomTemp.Size = New System.Drawing.Size(100, 134)
		Me.pic_CustomTemp.TabIndex = 1
		Me.pic_CustomTemp.TabStop = False
		'
		'pic_Card
		'
		Me.pic_Card.Location = New System.Drawing.Point(216, 8)
		Me.pic_Card.Name = "pic_Card"
		Me.pic_Card.Size = New System.Drawing.Size(100, 134)
		Me.pic_Card.TabIndex = 2
		Me.pic_Card.TabStop = False
		'
		'pic_Back_1
		'
		Me.pic_Back_1.Image = Global.Video_Poker.My.Resources.Resources.Back_1
		Me.pic_Back_1.Location = New System.Drawing.Point(320, 8)
		Me.pic_Back_1.Name = "pic_Back_1"
		Me.pic_Back_1.Size = New System.Drawing.Size(100, 134)
		Me.pic_Back_1.TabIndex = 3
		Me.pic_Back_1.TabStop = False
		'
		'pic_Back_2
		'
		Me.pic_Back_2.Image = Global.Video_Poker.My.Resources.Resources.Back_2
		Me.pic_Back_2.Location = New System.Drawing.Point(424, 8)
		Me.pic_Back_2.Name = "pic_Back_2"
		Me.pic_Back_2.Size = New System.Drawing.Size(100, 134)
		Me.pic_Back_2.TabIndex = 4
		Me.pic_Back_2.TabStop = False
		'
		'pic_Back_3
		'
		Me.pic_Back_3.Image = Global.Video_Poker.My.Resources.Resources.Back_3
		Me.pic_Back_3.Location = New System.Drawing.Point(528, 8)
		Me.pic_Back_3.Name = "pic_Back_3"
		Me.pic_Back_3.Size = New System.Drawing.Size(100, 134)
		Me.pic_Back_3.TabIndex = 5
		Me.pic_Back_3.TabStop = False
		'
		'pic_Back_4
		'
		Me.pic_Back_4.Image = Global.Video_Poker.My.Resources.Resources.Back_4
		Me.pic_Back_4.Location = New System.Drawing.Point(632, 8)
		Me.pic_Back_4.Name = "pic_Back_4"
		Me.pic_Back_4.Size = New System.Drawing.Size(100, 134)
		Me.pic_Back_4.TabIndex = 6
		Me.pic_Back_4.TabStop = False
		'
		'pic_Back_5
		'
		Me.pic_Back_5.Image = Global.Video_Poker.My.Resources.Resources.Back_5
		Me.pic_Back_5.Location = New System.Drawing.Point(736, 8)
		Me.pic_Back_5.Name = "pic_Back_5"
		Me.pic_Back_5.Size = New System.Drawing.Size(100, 134)
		Me.pic_Back_5.TabIndex = 7
		Me.pic_Back_5.TabStop = False
		'
		'pic_Back_6
		'
		Me.pic_Back_6.Image = Global.Video_Poker.My.Resources.Resources.Back_6
		Me.pic_Back_6.Location = New System.Drawing.Point(840, 8)
		Me.pic_Back_6.Name = "pic_Back_6"
		Me.pic_Back_6.Size = New System.Drawing.Size(100, 134)
		Me.pic_Back_6.TabIndex = 8
		Me.pic_Back_6.TabStop = False
		'
		'pic_Back_7
		'
		Me.pic_Back_7.Image = Global.Video_Poker.My.Resources.Resources.Back_7
		Me.pic_Back_7.Location = New System.Drawing.Point(944, 8)
		Me.pic_Back_7.Name = "pic_Back_7"
		Me.pic_Back_7.Size = New System.Drawing.Size(100, 134)
		Me.pic_Back_7.TabIndex = 9
		Me.pic_Back_7.TabStop = False
		'
		'pic_Back_8
		'
		Me.pic_Back_8.Image = Global.Video_Poker.My.Resources.Resources.Back_8
		Me.pic_Back_8.Location = New System.Drawing.Point(1048, 8)
		Me.pic_Back_8.Name = "pic_Back_8"
		Me.pic_Back_8.Size = New System.Drawing.Size(100, 134)
		Me.pic_Back_8.TabIndex = 10
		Me.pic_Back_8.TabStop = False
		'
		'pic_Spade_1
		'
		Me.pic_Spade_1.Image = Global.Video_Poker.My.Resources.Resources.Spade_1
		Me.pic_Spade_1.Location = New System.Drawing.Point(1152, 8)
		Me.pic_Spade_1.Name = "pic_Spade_1"
		Me.pic_Spade_1.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_1.TabIndex = 11
		Me.pic_Spade_1.TabStop = False
		'
		'pic_Spade_2
		'
		Me.pic_Spade_2.Image = Global.Video_Poker.My.Resources.Resources.Spade_2
		Me.pic_Spade_2.Location = New System.Drawing.Point(1256, 8)
		Me.pic_Spade_2.Name = "pic_Spade_2"
		Me.pic_Spade_2.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_2.TabIndex = 12
		Me.pic_Spade_2.TabStop = False
		'
		'pic_Spade_3
		'
		Me.pic_Spade_3.Image = Global.Video_Poker.My.Resources.Resources.Spade_3
		Me.pic_Spade_3.Location = New System.Drawing.Point(8, 146)
		Me.pic_Spade_3.Name = "pic_Spade_3"
		Me.pic_Spade_3.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_3.TabIndex = 13
		Me.pic_Spade_3.TabStop = False
		'
		'pic_Spade_4
		'
		Me.pic_Spade_4.Image = Global.Video_Poker.My.Resources.Resources.Spade_4
		Me.pic_Spade_4.Location = New System.Drawing.Point(112, 146)
		Me.pic_Spade_4.Name = "pic_Spade_4"
		Me.pic_Spade_4.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_4.TabIndex = 14
		Me.pic_Spade_4.TabStop = False
		'
		'pic_Spade_5
		'
		Me.pic_Spade_5.Image = Global.Video_Poker.My.Resources.Resources.Spade_5
		Me.pic_Spade_5.Location = New System.Drawing.Point(216, 146)
		Me.pic_Spade_5.Name = "pic_Spade_5"
		Me.pic_Spade_5.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_5.TabIndex = 15
		Me.pic_Spade_5.TabStop = False
		'
		'pic_Spade_6
		'
		Me.pic_Spade_6.Image = Global.Video_Poker.My.Resources.Resources.Spade_6
		Me.pic_Spade_6.Location = New System.Drawing.Point(320, 146)
		Me.pic_Spade_6.Name = "pic_Spade_6"
		Me.pic_Spade_6.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_6.TabIndex = 16
		Me.pic_Spade_6.TabStop = False
		'
		'pic_Spade_7
		'
		Me.pic_Spade_7.Image = Global.Video_Poker.My.Resources.Resources.Spade_7
		Me.pic_Spade_7.Location = New System.Drawing.Point(424, 146)
		Me.pic_Spade_7.Name = "pic_Spade_7"
		Me.pic_Spade_7.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_7.TabIndex = 17
		Me.pic_Spade_7.TabStop = False
		'
		'pic_Spade_8
		'
		Me.pic_Spade_8.Image = Global.Video_Poker.My.Resources.Resources.Spade_8
		Me.pic_Spade_8.Location = New System.Drawing.Point(528, 146)
		Me.pic_Spade_8.Name = "pic_Spade_8"
		Me.pic_Spade_8.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_8.TabIndex = 18
		Me.pic_Spade_8.TabStop = False
		'
		'pic_Spade_9
		'
		Me.pic_Spade_9.Image = Global.Video_Poker.My.Resources.Resources.Spade_9
		Me.pic_Spade_9.Location = New System.Drawing.Point(632, 146)
		Me.pic_Spade_9.Name = "pic_Spade_9"
		Me.pic_Spade_9.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_9.TabIndex = 19
		Me.pic_Spade_9.TabStop = False
		'
		'pic_Spade_10
		'
		Me.pic_Spade_10.Image = Global.Video_Poker.My.Resources.Resources.Spade_10
		Me.pic_Spade_10.Location = New System.Drawing.Point(736, 146)
		Me.pic_Spade_10.Name = "pic_Spade_10"
		Me.pic_Spade_10.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_10.TabIndex = 20
		Me.pic_Spade_10.TabStop = False
		'
		'pic_Spade_11
		'
		Me.pic_Spade_11.Image = Global.Video_Poker.My.Resources.Resources.Spade_11
		Me.pic_Spade_11.Location = New System.Drawing.Point(840, 146)
		Me.pic_Spade_11.Name = "pic_Spade_11"
		Me.pic_Spade_11.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_11.TabIndex = 21
		Me.pic_Spade_11.TabStop = False
		'
		'pic_Spade_12
		'
		Me.pic_Spade_12.Image = Global.Video_Poker.My.Resources.Resources.Spade_12
		Me.pic_Spade_12.Location = New System.Drawing.Point(944, 146)
		Me.pic_Spade_12.Name = "pic_Spade_12"
		Me.pic_Spade_12.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_12.TabIndex = 22
		Me.pic_Spade_12.TabStop = False
		'
		'pic_Spade_13
		'
		Me.pic_Spade_13.Image = Global.Video_Poker.My.Resources.Resources.Spade_13
		Me.pic_Spade_13.Location = New System.Drawing.Point(1048, 146)
		Me.pic_Spade_13.Name = "pic_Spade_13"
		Me.pic_Spade_13.Size = New System.Drawing.Size(100, 134)
		Me.pic_Spade_13.TabIndex = 23
		Me.pic_Spade_13.TabStop = False
		'
		'pic_Diamond_1
		'
		Me.pic_Diamond_1.Image = Global.Video_Poker.My.Resources.Resources.Diamond_1
		Me.pic_Diamond_1.Location = New System.Drawing.Point(1152, 146)
		Me.pic_Diamond_1.Name = "pic_Diamond_1"
		Me.pic_Diamond_1.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_1.TabIndex = 24
		Me.pic_Diamond_1.TabStop = False
		'
		'pic_Diamond_2
		'
		Me.pic_Diamond_2.Image = Global.Video_Poker.My.Resources.Resources.Diamond_2
		Me.pic_Diamond_2.Location = New System.Drawing.Point(1256, 146)
		Me.pic_Diamond_2.Name = "pic_Diamond_2"
		Me.pic_Diamond_2.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_2.TabIndex = 25
		Me.pic_Diamond_2.TabStop = False
		'
		'pic_Diamond_3
		'
		Me.pic_Diamond_3.Image = Global.Video_Poker.My.Resources.Resources.Diamond_3
		Me.pic_Diamond_3.Location = New System.Drawing.Point(8, 284)
		Me.pic_Diamond_3.Name = "pic_Diamond_3"
		Me.pic_Diamond_3.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_3.TabIndex = 26
		Me.pic_Diamond_3.TabStop = False
		'
		'pic_Diamond_4
		'
		Me.pic_Diamond_4.Image = Global.Video_Poker.My.Resources.Resources.Diamond_4
		Me.pic_Diamond_4.Location = New System.Drawing.Point(112, 284)
		Me.pic_Diamond_4.Name = "pic_Diamond_4"
		Me.pic_Diamond_4.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_4.TabIndex = 27
		Me.pic_Diamond_4.TabStop = False
		'
		'pic_Diamond_5
		'
		Me.pic_Diamond_5.Image = Global.Video_Poker.My.Resources.Resources.Diamond_5
		Me.pic_Diamond_5.Location = New System.Drawing.Point(216, 284)
		Me.pic_Diamond_5.Name = "pic_Diamond_5"
		Me.pic_Diamond_5.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_5.TabIndex = 28
		Me.pic_Diamond_5.TabStop = False
		'
		'pic_Diamond_6
		'
		Me.pic_Diamond_6.Image = Global.Video_Poker.My.Resources.Resources.Diamond_6
		Me.pic_Diamond_6.Location = New System.Drawing.Point(320, 284)
		Me.pic_Diamond_6.Name = "pic_Diamond_6"
		Me.pic_Diamond_6.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_6.TabIndex = 29
		Me.pic_Diamond_6.TabStop = False
		'
		'pic_Diamond_7
		'
		Me.pic_Diamond_7.Image = Global.Video_Poker.My.Resources.Resources.Diamond_7
		Me.pic_Diamond_7.Location = New System.Drawing.Point(424, 284)
		Me.pic_Diamond_7.Name = "pic_Diamond_7"
		Me.pic_Diamond_7.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_7.TabIndex = 30
		Me.pic_Diamond_7.TabStop = False
		'
		'pic_Diamond_8
		'
		Me.pic_Diamond_8.Image = Global.Video_Poker.My.Resources.Resources.Diamond_8
		Me.pic_Diamond_8.Location = New System.Drawing.Point(528, 284)
		Me.pic_Diamond_8.Name = "pic_Diamond_8"
		Me.pic_Diamond_8.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_8.TabIndex = 31
		Me.pic_Diamond_8.TabStop = False
		'
		'pic_Diamond_9
		'
		Me.pic_Diamond_9.Image = Global.Video_Poker.My.Resources.Resources.Diamond_9
		Me.pic_Diamond_9.Location = New System.Drawing.Point(632, 284)
		Me.pic_Diamond_9.Name = "pic_Diamond_9"
		Me.pic_Diamond_9.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_9.TabIndex = 32
		Me.pic_Diamond_9.TabStop = False
		'
		'pic_Diamond_10
		'
		Me.pic_Diamond_10.Image = Global.Video_Poker.My.Resources.Resources.Diamond_10
		Me.pic_Diamond_10.Location = New System.Drawing.Point(736, 284)
		Me.pic_Diamond_10.Name = "pic_Diamond_10"
		Me.pic_Diamond_10.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_10.TabIndex = 33
		Me.pic_Diamond_10.TabStop = False
		'
		'pic_Diamond_11
		'
		Me.pic_Diamond_11.Image = Global.Video_Poker.My.Resources.Resources.Diamond_11
		Me.pic_Diamond_11.Location = New System.Drawing.Point(840, 284)
		Me.pic_Diamond_11.Name = "pic_Diamond_11"
		Me.pic_Diamond_11.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_11.TabIndex = 34
		Me.pic_Diamond_11.TabStop = False
		'
		'pic_Diamond_12
		'
		Me.pic_Diamond_12.Image = Global.Video_Poker.My.Resources.Resources.Diamond_12
		Me.pic_Diamond_12.Location = New System.Drawing.Point(944, 284)
		Me.pic_Diamond_12.Name = "pic_Diamond_12"
		Me.pic_Diamond_12.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_12.TabIndex = 35
		Me.pic_Diamond_12.TabStop = False
		'
		'pic_Diamond_13
		'
		Me.pic_Diamond_13.Image = Global.Video_Poker.My.Resources.Resources.Diamond_13
		Me.pic_Diamond_13.Location = New System.Drawing.Point(1048, 284)
		Me.pic_Diamond_13.Name = "pic_Diamond_13"
		Me.pic_Diamond_13.Size = New System.Drawing.Size(100, 134)
		Me.pic_Diamond_13.TabIndex = 36
		Me.pic_Diamond_13.TabStop = False
		'
		'pic_Club_1
		'
		Me.pic_Club_1.Image = Global.Video_Poker.My.Resources.Resources.Club_1
		Me.pic_Club_1.Location = New System.Drawing.Point(1152, 284)
		Me.pic_Club_1.Name = "pic_Club_1"
		Me.pic_Club_1.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_1.TabIndex = 37
		Me.pic_Club_1.TabStop = False
		'
		'pic_Club_2
		'
		Me.pic_Club_2.Image = Global.Video_Poker.My.Resources.Resources.Club_2
		Me.pic_Club_2.Location = New System.Drawing.Point(1256, 284)
		Me.pic_Club_2.Name = "pic_Club_2"
		Me.pic_Club_2.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_2.TabIndex = 38
		Me.pic_Club_2.TabStop = False
		'
		'pic_Club_3
		'
		Me.pic_Club_3.Image = Global.Video_Poker.My.Resources.Resources.Club_3
		Me.pic_Club_3.Location = New System.Drawing.Point(8, 422)
		Me.pic_Club_3.Name = "pic_Club_3"
		Me.pic_Club_3.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_3.TabIndex = 39
		Me.pic_Club_3.TabStop = False
		'
		'pic_Club_4
		'
		Me.pic_Club_4.Image = Global.Video_Poker.My.Resources.Resources.Club_4
		Me.pic_Club_4.Location = New System.Drawing.Point(112, 422)
		Me.pic_Club_4.Name = "pic_Club_4"
		Me.pic_Club_4.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_4.TabIndex = 40
		Me.pic_Club_4.TabStop = False
		'
		'pic_Club_5
		'
		Me.pic_Club_5.Image = Global.Video_Poker.My.Resources.Resources.Club_5
		Me.pic_Club_5.Location = New System.Drawing.Point(216, 422)
		Me.pic_Club_5.Name = "pic_Club_5"
		Me.pic_Club_5.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_5.TabIndex = 41
		Me.pic_Club_5.TabStop = False
		'
		'pic_Club_6
		'
		Me.pic_Club_6.Image = Global.Video_Poker.My.Resources.Resources.Club_6
		Me.pic_Club_6.Location = New System.Drawing.Point(320, 422)
		Me.pic_Club_6.Name = "pic_Club_6"
		Me.pic_Club_6.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_6.TabIndex = 42
		Me.pic_Club_6.TabStop = False
		'
		'pic_Club_7
		'
		Me.pic_Club_7.Image = Global.Video_Poker.My.Resources.Resources.Club_7
		Me.pic_Club_7.Location = New System.Drawing.Point(424, 422)
		Me.pic_Club_7.Name = "pic_Club_7"
		Me.pic_Club_7.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_7.TabIndex = 43
		Me.pic_Club_7.TabStop = False
		'
		'pic_Club_8
		'
		Me.pic_Club_8.Image = Global.Video_Poker.My.Resources.Resources.Club_8
		Me.pic_Club_8.Location = New System.Drawing.Point(528, 422)
		Me.pic_Club_8.Name = "pic_Club_8"
		Me.pic_Club_8.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_8.TabIndex = 44
		Me.pic_Club_8.TabStop = False
		'
		'pic_Club_9
		'
		Me.pic_Club_9.Image = Global.Video_Poker.My.Resources.Resources.Club_9
		Me.pic_Club_9.Location = New System.Drawing.Point(632, 422)
		Me.pic_Club_9.Name = "pic_Club_9"
		Me.pic_Club_9.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_9.TabIndex = 45
		Me.pic_Club_9.TabStop = False
		'
		'pic_Club_10
		'
		Me.pic_Club_10.Image = Global.Video_Poker.My.Resources.Resources.Club_10
		Me.pic_Club_10.Location = New System.Drawing.Point(736, 422)
		Me.pic_Club_10.Name = "pic_Club_10"
		Me.pic_Club_10.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_10.TabIndex = 46
		Me.pic_Club_10.TabStop = False
		'
		'pic_Club_11
		'
		Me.pic_Club_11.Image = Global.Video_Poker.My.Resources.Resources.Club_11
		Me.pic_Club_11.Location = New System.Drawing.Point(840, 422)
		Me.pic_Club_11.Name = "pic_Club_11"
		Me.pic_Club_11.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_11.TabIndex = 47
		Me.pic_Club_11.TabStop = False
		'
		'pic_Club_12
		'
		Me.pic_Club_12.Image = Global.Video_Poker.My.Resources.Resources.Club_12
		Me.pic_Club_12.Location = New System.Drawing.Point(944, 422)
		Me.pic_Club_12.Name = "pic_Club_12"
		Me.pic_Club_12.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_12.TabIndex = 48
		Me.pic_Club_12.TabStop = False
		'
		'pic_Club_13
		'
		Me.pic_Club_13.Image = Global.Video_Poker.My.Resources.Resources.Club_13
		Me.pic_Club_13.Location = New System.Drawing.Point(1048, 422)
		Me.pic_Club_13.Name = "pic_Club_13"
		Me.pic_Club_13.Size = New System.Drawing.Size(100, 134)
		Me.pic_Club_13.TabIndex = 49
		Me.pic_Club_13.TabStop = False
		'
		'pic_Heart_1
		'
		Me.pic_Heart_1.Image = Global.Video_Poker.My.Resources.Resources.Heart_1
		Me.pic_Heart_1.Location = New System.Drawing.Point(1152, 422)
		Me.pic_Heart_1.Name = "pic_Heart_1"
		Me.pic_Heart_1.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_1.TabIndex = 50
		Me.pic_Heart_1.TabStop = False
		'
		'pic_Heart_2
		'
		Me.pic_Heart_2.Image = Global.Video_Poker.My.Resources.Resources.Heart_2
		Me.pic_Heart_2.Location = New System.Drawing.Point(1256, 422)
		Me.pic_Heart_2.Name = "pic_Heart_2"
		Me.pic_Heart_2.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_2.TabIndex = 51
		Me.pic_Heart_2.TabStop = False
		'
		'pic_Heart_3
		'
		Me.pic_Heart_3.Image = Global.Video_Poker.My.Resources.Resources.Heart_3
		Me.pic_Heart_3.Location = New System.Drawing.Point(8, 560)
		Me.pic_Heart_3.Name = "pic_Heart_3"
		Me.pic_Heart_3.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_3.TabIndex = 52
		Me.pic_Heart_3.TabStop = False
		'
		'pic_Heart_4
		'
		Me.pic_Heart_4.Image = Global.Video_Poker.My.Resources.Resources.Heart_4
		Me.pic_Heart_4.Location = New System.Drawing.Point(112, 560)
		Me.pic_Heart_4.Name = "pic_Heart_4"
		Me.pic_Heart_4.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_4.TabIndex = 53
		Me.pic_Heart_4.TabStop = False
		'
		'pic_Heart_5
		'
		Me.pic_Heart_5.Image = Global.Video_Poker.My.Resources.Resources.Heart_5
		Me.pic_Heart_5.Location = New System.Drawing.Point(216, 560)
		Me.pic_Heart_5.Name = "pic_Heart_5"
		Me.pic_Heart_5.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_5.TabIndex = 54
		Me.pic_Heart_5.TabStop = False
		'
		'pic_Heart_6
		'
		Me.pic_Heart_6.Image = Global.Video_Poker.My.Resources.Resources.Heart_6
		Me.pic_Heart_6.Location = New System.Drawing.Point(320, 560)
		Me.pic_Heart_6.Name = "pic_Heart_6"
		Me.pic_Heart_6.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_6.TabIndex = 55
		Me.pic_Heart_6.TabStop = False
		'
		'pic_Heart_7
		'
		Me.pic_Heart_7.Image = Global.Video_Poker.My.Resources.Resources.Heart_7
		Me.pic_Heart_7.Location = New System.Drawing.Point(424, 560)
		Me.pic_Heart_7.Name = "pic_Heart_7"
		Me.pic_Heart_7.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_7.TabIndex = 56
		Me.pic_Heart_7.TabStop = False
		'
		'pic_Heart_8
		'
		Me.pic_Heart_8.Image = Global.Video_Poker.My.Resources.Resources.Heart_8
		Me.pic_Heart_8.Location = New System.Drawing.Point(528, 560)
		Me.pic_Heart_8.Name = "pic_Heart_8"
		Me.pic_Heart_8.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_8.TabIndex = 57
		Me.pic_Heart_8.TabStop = False
		'
		'pic_Heart_9
		'
		Me.pic_Heart_9.Image = Global.Video_Poker.My.Resources.Resources.Heart_9
		Me.pic_Heart_9.Location = New System.Drawing.Point(632, 560)
		Me.pic_Heart_9.Name = "pic_Heart_9"
		Me.pic_Heart_9.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_9.TabIndex = 58
		Me.pic_Heart_9.TabStop = False
		'
		'pic_Heart_10
		'
		Me.pic_Heart_10.Image = Global.Video_Poker.My.Resources.Resources.Heart_10
		Me.pic_Heart_10.Location = New System.Drawing.Point(736, 560)
		Me.pic_Heart_10.Name = "pic_Heart_10"
		Me.pic_Heart_10.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_10.TabIndex = 59
		Me.pic_Heart_10.TabStop = False
		'
		'pic_Heart_11
		'
		Me.pic_Heart_11.Image = Global.Video_Poker.My.Resources.Resources.Heart_11
		Me.pic_Heart_11.Location = New System.Drawing.Point(840, 560)
		Me.pic_Heart_11.Name = "pic_Heart_11"
		Me.pic_Heart_11.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_11.TabIndex = 60
		Me.pic_Heart_11.TabStop = False
		'
		'pic_Heart_12
		'
		Me.pic_Heart_12.Image = Global.Video_Poker.My.Resources.Resources.Heart_12
		Me.pic_Heart_12.Location = New System.Drawing.Point(944, 560)
		Me.pic_Heart_12.Name = "pic_Heart_12"
		Me.pic_Heart_12.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_12.TabIndex = 61
		Me.pic_Heart_12.TabStop = False
		'
		'pic_Heart_13
		'
		Me.pic_Heart_13.Image = Global.Video_Poker.My.Resources.Resources.Heart_13
		Me.pic_Heart_13.Location = New System.Drawing.Point(1048, 560)
		Me.pic_Heart_13.Name = "pic_Heart_13"
		Me.pic_Heart_13.Size = New System.Drawing.Size(100, 134)
		Me.pic_Heart_13.TabIndex = 62
		Me.pic_Heart_13.TabStop = False
		'
		'frm_Cards
		'
		Me.ClientSize = New System.Drawing.Size(1360, 700)
		Me.Controls.Add(Me.pic_Temp)
		Me.Controls.Add(Me.pic_CustomTemp)
		Me.Controls.Add(Me.pic_Card)
		Me.Controls.Add(Me.pic_Back_1)
		Me.Controls.Add(Me.pic_Back_2)
		Me.Controls.Add(Me.pic_Back_3)
		Me.Controls.Add(Me.pic_Back_4)
		Me.Controls.Add(Me.pic_Back_5)
		Me.Controls.Add(Me.pic_Back_6)
		Me.Controls.Add(Me.pic_Back_7)
		Me.Controls.Add(Me.pic_Back_8)
		Me.Controls.Add(Me.pic_Spade_1)
		Me.Controls.Add(Me.pic_Spade_2)
		Me.Controls.Add(Me.pic_Spade_3)
		Me.Controls.Add(Me.pic_Spade_4)
		Me.Controls.Add(Me.pic_Spade_5)
		Me.Controls.Add(Me.pic_Spade_6)
		Me.Controls.Add(Me.pic_Spade_7)
		Me.Controls.Add(Me.pic_Spade_8)
		Me.Controls.Add(Me.pic_Spade_9)
		Me.Controls.Add(Me.pic_Spade_10)
		Me.Controls.Add(Me.pic_Spade_11)
		Me.Controls.Add(Me.pic_Spade_12)
		Me.Controls.Add(Me.pic_Spade_13)
		Me.Controls.Add(Me.pic_Diamond_1)
		Me.Controls.Add(Me.pic_Diamond_2)
		Me.Controls.Add(Me.pic_Diamond_3)
		Me.Controls.Add(Me.pic_Diamond_4)
		Me.Controls.Add(Me.pic_Diamond_5)
		Me.Controls.Add(Me.pic_Diamond_6)
		Me.Controls.Add(Me.pic_Diamond_7)
		Me.Controls.Add(Me.pic_Diamond_8)
		Me.Controls.Add(Me.pic_Diamond_9)
		Me.Controls.Add(Me.pic_Diamond_10)
		Me.Controls.Add(Me.pic_Diamond_11)
		Me.Controls.Add(Me.pic_Diamond_12)
		Me.Controls.Add(Me.pic_Diamond_13)
		Me.Controls.Add(Me.pic_Club_1)
		Me.Controls.Add(Me.pic_Club_2)
		Me.Controls.Add(Me.pic_Club_3)
		Me.Controls.Add(Me.pic_Club_4)
		Me.Controls.Add(Me.pic_Club_5)
		Me.Controls.Add(Me.pic_Club_6)
		Me.Controls.Add(Me.pic_Club_7)
		Me.Controls.Add(Me.pic_Club_8)
		Me.Controls.Add(Me.pic_Club_9)
		Me.Controls.Add(Me.pic_Club_10)
		Me.Controls.Add(Me.pic_Club_11)
		Me.Controls.Add(Me.pic_Club_12)
		Me.Controls.Add(Me.pic_Club_13)
		Me.Controls.Add(Me.pic_Heart_1)
		Me.Controls.Add(Me.pic_Heart_2)
		Me.Controls.Add(Me.pic_Heart_3)
		Me.Controls.Add(Me.pic_Heart_4)
		Me.Controls.Add(Me.pic_Heart_5)
		Me.Controls.Add(Me.pic_Heart_6)
		Me.Controls.Add(Me.pic_Heart_7)
		Me.Controls.Add(Me.pic_Heart_8)
		Me.Controls.Add(Me.pic_Heart_9)
		Me.Controls.Add(Me.pic_Heart_10)
		Me.Controls.Add(Me.pic_Heart_11)
		Me.Controls.Add(Me.pic_Heart_12)
		Me.Controls.Add(Me.pic_Heart_13)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.Name = "frm_Cards"
		Me.ShowInTaskbar = False
		Me.Text = "Cards"
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
