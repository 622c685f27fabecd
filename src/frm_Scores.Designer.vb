<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Scores
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Friend WithEvents pic_Top10Scores As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_10 As System.Windows.Forms.Label
    Friend WithEvents lbl_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_6 As System.Windows.Forms.Label
    Friend WithEvents lbl_7 As System.Windows.Forms.Label
    Friend WithEvents lbl_8 As System.Windows.Forms.Label
    Friend WithEvents lbl_9 As System.Windows.Forms.Label
    Friend WithEvents lbl_Score_1 As System.Windows.Forms.Label
    Friend WithEvents timer_WAV As System.Windows.Forms.Timer
    Friend WithEvents lbl_Score_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Score_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Score_4 As System.Windows.Forms.Label
    Friend WithEvents pic_R_Pulsar As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Score_6 As System.Windows.Forms.Label
    Friend WithEvents lbl_Score_7 As System.Windows.Forms.Label
    Friend WithEvents pic_L_Pulsar As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Score_8 As System.Windows.Forms.Label
    Friend WithEvents lbl_Score_9 As System.Windows.Forms.Label
    Friend WithEvents lbl_Score_10 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_10 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_9 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_6 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_8 As System.Windows.Forms.Label
    Friend WithEvents lbl_Name_7 As System.Windows.Forms.Label
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.pic_Top10Scores = New System.Windows.Forms.PictureBox()
        Me.pic_L_Pulsar = New System.Windows.Forms.PictureBox()
        Me.pic_R_Pulsar = New System.Windows.Forms.PictureBox()
        Me.lbl_1 = New System.Windows.Forms.Label()
        Me.lbl_Score_1 = New System.Windows.Forms.Label()
        Me.lbl_Name_1 = New System.Windows.Forms.Label()
        Me.lbl_2 = New System.Windows.Forms.Label()
        Me.lbl_Score_2 = New System.Windows.Forms.Label()
        Me.lbl_Name_2 = New System.Windows.Forms.Label()
        Me.lbl_3 = New System.Windows.Forms.Label()
        Me.lbl_Score_3 = New System.Windows.Forms.Label()
        Me.lbl_Name_3 = New System.Windows.Forms.Label()
        Me.lbl_4 = New System.Windows.Forms.Label()
        Me.lbl_Score_4 = New System.Windows.Forms.Label()
        Me.lbl_Name_4 = New System.Windows.Forms.Label()
        Me.lbl_5 = New System.Windows.Forms.Label()
        Me.lbl_Score_5 = New System.Windows.Forms.Label()
        Me.lbl_Name_5 = New System.Windows.Forms.Label()
        Me.lbl_6 = New System.Windows.Forms.Label()
        Me.lbl_Score_6 = New System.Windows.Forms.Label()
        Me.lbl_Name_6 = New System.Windows.Forms.Label()
        Me.lbl_7 = New System.Windows.Forms.Label()
        Me.lbl_Score_7 = New System.Windows.Forms.Label()
        Me.lbl_Name_7 = New System.Windows.Forms.Label()
        Me.lbl_8 = New System.Windows.Forms.Label()
        Me.lbl_Score_8 = New System.Windows.Forms.Label()
        Me.lbl_Name_8 = New System.Windows.Forms.Label()
        Me.lbl_9 = New System.Windows.Forms.Label()
        Me.lbl_Score_9 = New System.Windows.Forms.Label()
        Me.lbl_Name_9 = New System.Windows.Forms.Label()
        Me.lbl_10 = New System.Windows.Forms.Label()
        Me.lbl_Score_10 = New System.Windows.Forms.Label()
        Me.lbl_Name_10 = New System.Windows.Forms.Label()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.timer_WAV = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'pic_Top10Scores
        '
        Me.pic_Top10Scores.Image = Global.Video_Poker.My.Resources.Resources.Top10_Scores
        Me.pic_Top10Scores.Location = New System.Drawing.Point(8, 8)
        Me.pic_Top10Scores.Name = "pic_Top10Scores"
        Me.pic_Top10Scores.Size = New System.Drawing.Size(360, 40)
        Me.pic_Top10Scores.TabStop = False
        '
        'pic_L_Pulsar
        '
        Me.pic_L_Pulsar.Image = Global.Video_Poker.My.Resources.Resources.Pulsar
        Me.pic_L_Pulsar.Location = New System.Drawing.Point(8, 58)
        Me.pic_L_Pulsar.Name = "pic_L_Pulsar"
        Me.pic_L_Pulsar.Size = New System.Drawing.Size(16, 16)
        Me.pic_L_Pulsar.TabStop = False
        '
        'pic_R_Pulsar
        '
        Me.pic_R_Pulsar.Image = Global.Video_Poker.My.Resources.Resources.Pulsar
        Me.pic_R_Pulsar.Location = New System.Drawing.Point(352, 58)
        Me.pic_R_Pulsar.Name = "pic_R_Pulsar"
        Me.pic_R_Pulsar.Size = New System.Drawing.Size(16, 16)
        Me.pic_R_Pulsar.TabStop = False
        '
        'lbl_1
        '
        Me.lbl_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_1.ForeColor = System.Drawing.Color.White
        Me.lbl_1.Location = New System.Drawing.Point(28, 56)
        Me.lbl_1.Name = "lbl_1"
        Me.lbl_1.Size = New System.Drawing.Size(32, 20)
        Me.lbl_1.Text = "1."
        Me.lbl_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_1
        '
        Me.lbl_Score_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_1.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_1.Location = New System.Drawing.Point(64, 56)
        Me.lbl_Score_1.Name = "lbl_Score_1"
        Me.lbl_Score_1.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_1.Text = "0"
        Me.lbl_Score_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_1
        '
        Me.lbl_Name_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_1.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_1.Location = New System.Drawing.Point(176, 56)
        Me.lbl_Name_1.Name = "lbl_Name_1"
        Me.lbl_Name_1.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_2
        '
        Me.lbl_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_2.ForeColor = System.Drawing.Color.White
        Me.lbl_2.Location = New System.Drawing.Point(28, 80)
        Me.lbl_2.Name = "lbl_2"
        Me.lbl_2.Size = New System.Drawing.Size(32, 20)
        Me.lbl_2.Text = "2."
        Me.lbl_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_2
        '
        Me.lbl_Score_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_2.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_2.Location = New System.Drawing.Point(64, 80)
        Me.lbl_Score_2.Name = "lbl_Score_2"
        Me.lbl_Score_2.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_2.Text = "0"
        Me.lbl_Score_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_2
        '
        Me.lbl_Name_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_2.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_2.Location = New System.Drawing.Point(176, 80)
        Me.lbl_Name_2.Name = "lbl_Name_2"
        Me.lbl_Name_2.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_3
        '
        Me.lbl_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_3.ForeColor = System.Drawing.Color.White
        Me.lbl_3.Location = New System.Drawing.Point(28, 104)
        Me.lbl_3.Name = "lbl_3"
        Me.lbl_3.Size = New System.Drawing.Size(32, 20)
        Me.lbl_3.Text = "3."
        Me.lbl_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_3
        '
        Me.lbl_Score_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_3.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_3.Location = New System.Drawing.Point(64, 104)
        Me.lbl_Score_3.Name = "lbl_Score_3"
        Me.lbl_Score_3.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_3.Text = "0"
        Me.lbl_Score_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_3
        '
        Me.lbl_Name_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_3.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_3.Location = New System.Drawing.Point(176, 104)
        Me.lbl_Name_3.Name = "lbl_Name_3"
        Me.lbl_Name_3.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_4
        '
        Me.lbl_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_4.ForeColor = System.Drawing.Color.White
        Me.lbl_4.Location = New System.Drawing.Point(28, 128)
        Me.lbl_4.Name = "lbl_4"
        Me.lbl_4.Size = New System.Drawing.Size(32, 20)
        Me.lbl_4.Text = "4."
        Me.lbl_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_4
        '
        Me.lbl_Score_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_4.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_4.Location = New System.Drawing.Point(64, 128)
        Me.lbl_Score_4.Name = "lbl_Score_4"
        Me.lbl_Score_4.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_4.Text = "0"
        Me.lbl_Score_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_4
        '
        Me.lbl_Name_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_4.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_4.Location = New System.Drawing.Point(176, 128)
        Me.lbl_Name_4.Name = "lbl_Name_4"
        Me.lbl_Name_4.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_5
        '
        Me.lbl_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_5.ForeColor = System.Drawing.Color.White
        Me.lbl_5.Location = New System.Drawing.Point(28, 152)
        Me.lbl_5.Name = "lbl_5"
        Me.lbl_5.Size = New System.Drawing.Size(32, 20)
        Me.lbl_5.Text = "5."
        Me.lbl_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_5
        '
        Me.lbl_Score_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_5.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_5.Location = New System.Drawing.Point(64, 152)
        Me.lbl_Score_5.Name = "lbl_Score_5"
        Me.lbl_Score_5.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_5.Text = "0"
        Me.lbl_Score_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_5
        '
        Me.lbl_Name_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_5.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_5.Location = New System.Drawing.Point(176, 152)
        Me.lbl_Name_5.Name = "lbl_Name_5"
        Me.lbl_Name_5.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_6
        '
        Me.lbl_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_6.ForeColor = System.Drawing.Color.White
        Me.lbl_6.Location = New System.Drawing.Point(28, 176)
        Me.lbl_6.Name = "lbl_6"
        Me.lbl_6.Size = New System.Drawing.Size(32, 20)
        Me.lbl_6.Text = "6."
        Me.lbl_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_6
        '
        Me.lbl_Score_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_6.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_6.Location = New System.Drawing.Point(64, 176)
        Me.lbl_Score_6.Name = "lbl_Score_6"
        Me.lbl_Score_6.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_6.Text = "0"
        Me.lbl_Score_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_6
        '
        Me.lbl_Name_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_6.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_6.Location = New System.Drawing.Point(176, 176)
        Me.lbl_Name_6.Name = "lbl_Name_6"
        Me.lbl_Name_6.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_7
        '
        Me.lbl_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_7.ForeColor = System.Drawing.Color.White
        Me.lbl_7.Location = New System.Drawing.Point(28, 200)
        Me.lbl_7.Name = "lbl_7"
        Me.lbl_7.Size = New System.Drawing.Size(32, 20)
        Me.lbl_7.Text = "7."
        Me.lbl_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_7
        '
        Me.lbl_Score_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_7.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_7.Location = New System.Drawing.Point(64, 200)
        Me.lbl_Score_7.Name = "lbl_Score_7"
        Me.lbl_Score_7.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_7.Text = "0"
        Me.lbl_Score_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_7
        '
        Me.lbl_Name_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_7.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_7.Location = New System.Drawing.Point(176, 200)
        Me.lbl_Name_7.Name = "lbl_Name_7"
        Me.lbl_Name_7.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_8
        '
        Me.lbl_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_8.ForeColor = System.Drawing.Color.White
        Me.lbl_8.Location = New System.Drawing.Point(28, 224)
        Me.lbl_8.Name = "lbl_8"
        Me.lbl_8.Size = New System.Drawing.Size(32, 20)
        Me.lbl_8.Text = "8."
        Me.lbl_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_8
        '
        Me.lbl_Score_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_8.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_8.Location = New System.Drawing.Point(64, 224)
        Me.lbl_Score_8.Name = "lbl_Score_8"
        Me.lbl_Score_8.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_8.Text = "0"
        Me.lbl_Score_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_8
        '
        Me.lbl_Name_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_8.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_8.Location = New System.Drawing.Point(176, 224)
        Me.lbl_Name_8.Name = "lbl_Name_8"
        Me.lbl_Name_8.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_9
        '
        Me.lbl_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_9.ForeColor = System.Drawing.Color.White
        Me.lbl_9.Location = New System.Drawing.Point(28, 248)
        Me.lbl_9.Name = "lbl_9"
        Me.lbl_9.Size = New System.Drawing.Size(32, 20)
        Me.lbl_9.Text = "9."
        Me.lbl_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_9
        '
        Me.lbl_Score_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_9.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_9.Location = New System.Drawing.Point(64, 248)
        Me.lbl_Score_9.Name = "lbl_Score_9"
        Me.lbl_Score_9.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_9.Text = "0"
        Me.lbl_Score_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_9
        '
        Me.lbl_Name_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_9.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_9.Location = New System.Drawing.Point(176, 248)
        Me.lbl_Name_9.Name = "lbl_Name_9"
        Me.lbl_Name_9.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lbl_10
        '
        Me.lbl_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_10.ForeColor = System.Drawing.Color.White
        Me.lbl_10.Location = New System.Drawing.Point(28, 272)
        Me.lbl_10.Name = "lbl_10"
        Me.lbl_10.Size = New System.Drawing.Size(32, 20)
        Me.lbl_10.Text = "10."
        Me.lbl_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Score_10
        '
        Me.lbl_Score_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Score_10.ForeColor = System.Drawing.Color.White
        Me.lbl_Score_10.Location = New System.Drawing.Point(64, 272)
        Me.lbl_Score_10.Name = "lbl_Score_10"
        Me.lbl_Score_10.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Score_10.Text = "0"
        Me.lbl_Score_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Name_10
        '
        Me.lbl_Name_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lbl_Name_10.ForeColor = System.Drawing.Color.White
        Me.lbl_Name_10.Location = New System.Drawing.Point(176, 272)
        Me.lbl_Name_10.Name = "lbl_Name_10"
        Me.lbl_Name_10.Size = New System.Drawing.Size(172, 20)
        Me.lbl_Name_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btn_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Close.ForeColor = System.Drawing.Color.Teal
        Me.btn_Close.Location = New System.Drawing.Point(160, 304)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(56, 32)
        Me.btn_Close.TabIndex = 0
        Me.btn_Close.Text = "Exit"
        '
        'timer_WAV
        '
        Me.timer_WAV.Interval = 500
        '
        'frm_Scores
        '
        Me.BackColor = System.Drawing.Color.Black
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(376, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_1)
        Me.Controls.Add(Me.lbl_Score_1)
        Me.Controls.Add(Me.lbl_Name_1)
        Me.Controls.Add(Me.lbl_2)
        Me.Controls.Add(Me.lbl_Score_2)
        Me.Controls.Add(Me.lbl_Name_2)
        Me.Controls.Add(Me.lbl_3)
        Me.Controls.Add(Me.lbl_Score_3)
        Me.Controls.Add(Me.lbl_Name_3)
        Me.Controls.Add(Me.lbl_4)
        Me.Controls.Add(Me.lbl_Score_4)
        Me.Controls.Add(Me.lbl_Name_4)
        Me.Controls.Add(Me.lbl_5)
        Me.Controls.Add(Me.lbl_Score_5)
        Me.Controls.Add(Me.lbl_Name_5)
        Me.Controls.Add(Me.lbl_6)
        Me.Controls.Add(Me.lbl_Score_6)
        Me.Controls.Add(Me.lbl_Name_6)
        Me.Controls.Add(Me.lbl_7)
        Me.Controls.Add(Me.lbl_Score_7)
        Me.Controls.Add(Me.lbl_Name_7)
        Me.Controls.Add(Me.lbl_8)
        Me.Controls.Add(Me.lbl_Score_8)
        Me.Controls.Add(Me.lbl_Name_8)
        Me.Controls.Add(Me.lbl_9)
        Me.Controls.Add(Me.lbl_Score_9)
        Me.Controls.Add(Me.lbl_Name_9)
        Me.Controls.Add(Me.lbl_10)
        Me.Controls.Add(Me.lbl_Score_10)
        Me.Controls.Add(Me.lbl_Name_10)
        Me.Controls.Add(Me.pic_L_Pulsar)
        Me.Controls.Add(Me.pic_R_Pulsar)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.pic_Top10Scores)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frm_Scores"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

#End Region
End Class
