<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Backgrounds
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grp_Select As System.Windows.Forms.GroupBox
    Friend WithEvents rad_01 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_02 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_03 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_04 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_05 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_06 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_07 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_08 As System.Windows.Forms.RadioButton
    Friend WithEvents pic_Background_12 As System.Windows.Forms.PictureBox
    Friend WithEvents rad_09 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_10 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_11 As System.Windows.Forms.RadioButton
    Friend WithEvents pic_Background_11 As System.Windows.Forms.PictureBox
    Friend WithEvents rad_12 As System.Windows.Forms.RadioButton
    Friend WithEvents lbl_01 As System.Windows.Forms.Label
    Friend WithEvents lbl_05 As System.Windows.Forms.Label
    Friend WithEvents pic_Background_10 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_09 As System.Windows.Forms.Label
    Friend WithEvents lbl_02 As System.Windows.Forms.Label
    Friend WithEvents lbl_03 As System.Windows.Forms.Label
    Friend WithEvents lbl_04 As System.Windows.Forms.Label
    Friend WithEvents pic_Background_09 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_06 As System.Windows.Forms.Label
    Friend WithEvents lbl_07 As System.Windows.Forms.Label
    Friend WithEvents lbl_08 As System.Windows.Forms.Label
    Friend WithEvents lbl_10 As System.Windows.Forms.Label
    Friend WithEvents pic_Background_08 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_11 As System.Windows.Forms.Label
    Friend WithEvents lbl_12 As System.Windows.Forms.Label
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents pic_Background_07 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_06 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_05 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_04 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_03 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_02 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Background_01 As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grp_Select = New System.Windows.Forms.GroupBox()
        Me.pic_Background_01 = New System.Windows.Forms.PictureBox()
        Me.rad_01 = New System.Windows.Forms.RadioButton()
        Me.lbl_01 = New System.Windows.Forms.Label()
        Me.pic_Background_02 = New System.Windows.Forms.PictureBox()
        Me.rad_02 = New System.Windows.Forms.RadioButton()
        Me.lbl_02 = New System.Windows.Forms.Label()
        Me.pic_Background_03 = New System.Windows.Forms.PictureBox()
        Me.rad_03 = New System.Windows.Forms.RadioButton()
        Me.lbl_03 = New System.Windows.Forms.Label()
        Me.pic_Background_04 = New System.Windows.Forms.PictureBox()
        Me.rad_04 = New System.Windows.Forms.RadioButton()
        Me.lbl_04 = New System.Windows.Forms.Label()
        Me.pic_Background_05 = New System.Windows.Forms.PictureBox()
        Me.rad_05 = New System.Windows.Forms.RadioButton()
        Me.lbl_05 = New System.Windows.Forms.Label()
        Me.pic_Background_06 = New System.Windows.Forms.PictureBox()
        Me.rad_06 = New System.Windows.Forms.RadioButton()
        Me.lbl_06 = New System.Windows.Forms.Label()
        Me.pic_Background_07 = New System.Windows.Forms.PictureBox()
        Me.rad_07 = New System.Windows.Forms.RadioButton()
        Me.lbl_07 = New System.Windows.Forms.Label()
        Me.pic_Background_08 = New System.Windows.Forms.PictureBox()
        Me.rad_08 = New System.Windows.Forms.RadioButton()
        Me.lbl_08 = New System.Windows.Forms.Label()
        Me.pic_Background_09 = New System.Windows.Forms.PictureBox()
        Me.rad_09 = New System.Windows.Forms.RadioButton()
        Me.lbl_09 = New System.Windows.Forms.Label()
        Me.pic_Background_10 = New System.Windows.Forms.PictureBox()
        Me.rad_10 = New System.Windows.Forms.RadioButton()
        Me.lbl_10 = New System.Windows.Forms.Label()
        Me.pic_Background_11 = New System.Windows.Forms.PictureBox()
        Me.rad_11 = New System.Windows.Forms.RadioButton()
        Me.lbl_11 = New System.Windows.Forms.Label()
        Me.pic_Background_12 = New System.Windows.Forms.PictureBox()
        Me.rad_12 = New System.Windows.Forms.RadioButton()
        Me.lbl_12 = New System.Windows.Forms.Label()
        Me.btn_OK = New System.Windows.Forms.Button()
        Me.btn_Cancel = New System.Windows.Forms.Button()
        Me.grp_Select.SuspendLayout()
        Me.SuspendLayout()
        '
        'grp_Select
        '
        Me.grp_Select.Controls.Add(Me.pic_Background_01)
        Me.grp_Select.Controls.Add(Me.rad_01)
        Me.grp_Select.Controls.Add(Me.lbl_01)
        Me.grp_Select.Controls.Add(Me.pic_Background_02)
        Me.grp_Select.Controls.Add(Me.rad_02)
        Me.grp_Select.Controls.Add(Me.lbl_02)
        Me.grp_Select.Controls.Add(Me.pic_Background_03)
        Me.grp_Select.Controls.Add(Me.rad_03)
        Me.grp_Select.Controls.Add(Me.lbl_03)
        Me.grp_Select.Controls.Add(Me.pic_Background_04)
        Me.grp_Select.Controls.Add(Me.rad_04)
        Me.grp_Select.Controls.Add(Me.lbl_04)
        Me.grp_Select.Controls.Add(Me.pic_Background_05)
        Me.grp_Select.Controls.Add(Me.rad_05)
        Me.grp_Select.Controls.Add(Me.lbl_05)
        Me.grp_Select.Controls.Add(Me.pic_Background_06)
        Me.grp_Select.Controls.Add(Me.rad_06)
        Me.grp_Select.Controls.Add(Me.lbl_06)
        Me.grp_Select.Controls.Add(Me.pic_Background_07)
        Me.grp_Select.Controls.Add(Me.rad_07)
        Me.grp_Select.Controls.Add(Me.lbl_07)
        Me.grp_Select.Controls.Add(Me.pic_Background_08)
        Me.grp_Select.Controls.Add(Me.rad_08)
        Me.grp_Select.Controls.Add(Me.lbl_08)
        Me.grp_Select.Controls.Add(Me.pic_Background_09)
        Me.grp_Select.Controls.Add(Me.rad_09)
        Me.grp_Select.Controls.Add(Me.lbl_09)
        Me.grp_Select.Controls.Add(Me.pic_Background_10)
        Me.grp_Select.Controls.Add(Me.rad_10)
        Me.grp_Select.Controls.Add(Me.lbl_10)
        Me.grp_Select.Controls.Add(Me.pic_Background_11)
        Me.grp_Select.Controls.Add(Me.rad_11)
        Me.grp_Select.Controls.Add(Me.lbl_11)
        Me.grp_Select.Controls.Add(Me.pic_Background_12)
        Me.grp_Select.Controls.Add(Me.rad_12)
        Me.grp_Select.Controls.Add(Me.lbl_12)
        Me.grp_Select.Location = New System.Drawing.Point(8, 8)
        Me.grp_Select.Name = "grp_Select"
        Me.grp_Select.Size = New System.Drawing.Size(492, 352)
        Me.grp_Select.TabIndex = 0
        Me.grp_Select.TabStop = False
        Me.grp_Select.Text = "Select a Background"
        '
        'pic_Background_01
        '
        Me.pic_Background_01.Image = Global.Video_Poker.My.Resources.Resources.Background_01
        Me.pic_Background_01.Location = New System.Drawing.Point(12, 20)
        Me.pic_Background_01.Name = "pic_Background_01"
        Me.pic_Background_01.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_01.TabStop = False
        '
        'rad_01
        '
        Me.rad_01.Location = New System.Drawing.Point(12, 104)
        Me.rad_01.Name = "rad_01"
        Me.rad_01.Size = New System.Drawing.Size(16, 20)
        Me.rad_01.TabIndex = 0
        '
        'lbl_01
        '
        Me.lbl_01.Location = New System.Drawing.Point(30, 104)
        Me.lbl_01.Name = "lbl_01"
        Me.lbl_01.Size = New System.Drawing.Size(92, 20)
        Me.lbl_01.Text = "Background 1"
        Me.lbl_01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_02
        '
        Me.pic_Background_02.Image = Global.Video_Poker.My.Resources.Resources.Background_02
        Me.pic_Background_02.Location = New System.Drawing.Point(132, 20)
        Me.pic_Background_02.Name = "pic_Background_02"
        Me.pic_Background_02.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_02.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_02.TabStop = False
        '
        'rad_02
        '
        Me.rad_02.Location = New System.Drawing.Point(132, 104)
        Me.rad_02.Name = "rad_02"
        Me.rad_02.Size = New System.Drawing.Size(16, 20)
        Me.rad_02.TabIndex = 1
        '
        'lbl_02
        '
        Me.lbl_02.Location = New System.Drawing.Point(150, 104)
        Me.lbl_02.Name = "lbl_02"
        Me.lbl_02.Size = New System.Drawing.Size(92, 20)
        Me.lbl_02.Text = "Background 2"
        Me.lbl_02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_03
        '
        Me.pic_Background_03.Image = Global.Video_Poker.My.Resources.Resources.Background_03
        Me.pic_Background_03.Location = New System.Drawing.Point(252, 20)
        Me.pic_Background_03.Name = "pic_Background_03"
        Me.pic_Background_03.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_03.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_03.TabStop = False
        '
        'rad_03
        '
        Me.rad_03.Location = New System.Drawing.Point(252, 104)
        Me.rad_03.Name = "rad_03"
        Me.rad_03.Size = New System.Drawing.Size(16, 20)
        Me.rad_03.TabIndex = 2
        '
        'lbl_03
        '
        Me.lbl_03.Location = New System.Drawing.Point(270, 104)
        Me.lbl_03.Name = "lbl_03"
        Me.lbl_03.Size = New System.Drawing.Size(92, 20)
        Me.lbl_03.Text = "Background 3"
        Me.lbl_03.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_04
        '
        Me.pic_Background_04.Image = Global.Video_Poker.My.Resources.Resources.Background_04
        Me.pic_Background_04.Location = New System.Drawing.Point(372, 20)
        Me.pic_Background_04.Name = "pic_Background_04"
        Me.pic_Background_04.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_04.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_04.TabStop = False
        '
        'rad_04
        '
        Me.rad_04.Location = New System.Drawing.Point(372, 104)
        Me.rad_04.Name = "rad_04"
        Me.rad_04.Size = New System.Drawing.Size(16, 20)
        Me.rad_04.TabIndex = 3
        '
        'lbl_04
        '
        Me.lbl_04.Location = New System.Drawing.Point(390, 104)
        Me.lbl_04.Name = "lbl_04"
        Me.lbl_04.Size = New System.Drawing.Size(92, 20)
        Me.lbl_04.Text = "Background 4"
        Me.lbl_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_05
        '
        Me.pic_Background_05.Image = Global.Video_Poker.My.Resources.Resources.Background_05
        Me.pic_Background_05.Location = New System.Drawing.Point(12, 130)
        Me.pic_Background_05.Name = "pic_Background_05"
        Me.pic_Background_05.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_05.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_05.TabStop = False
        '
        'rad_05
        '
        Me.rad_05.Location = New System.Drawing.Point(12, 214)
        Me.rad_05.Name = "rad_05"
        Me.rad_05.Size = New System.Drawing.Size(16, 20)
        Me.rad_05.TabIndex = 4
        '
        'lbl_05
        '
        Me.lbl_05.Location = New System.Drawing.Point(30, 214)
        Me.lbl_05.Name = "lbl_05"
        Me.lbl_05.Size = New System.Drawing.Size(92, 20)
        Me.lbl_05.Text = "Background 5"
        Me.lbl_05.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_06
        '
        Me.pic_Background_06.Image = Global.Video_Poker.My.Resources.Resources.Background_06
        Me.pic_Background_06.Location = New System.Drawing.Point(132, 130)
        Me.pic_Background_06.Name = "pic_Background_06"
        Me.pic_Background_06.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_06.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_06.TabStop = False
        '
        'rad_06
        '
        Me.rad_06.Location = New System.Drawing.Point(132, 214)
        Me.rad_06.Name = "rad_06"
        Me.rad_06.Size = New System.Drawing.Size(16, 20)
        Me.rad_06.TabIndex = 5
        '
        'lbl_06
        '
        Me.lbl_06.Location = New System.Drawing.Point(150, 214)
        Me.lbl_06.Name = "lbl_06"
        Me.lbl_06.Size = New System.Drawing.Size(92, 20)
        Me.lbl_06.Text = "Background 6"
        Me.lbl_06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_07
        '
        Me.pic_Background_07.Image = Global.Video_Poker.My.Resources.Resources.Background_07
        Me.pic_Background_07.Location = New System.Drawing.Point(252, 130)
        Me.pic_Background_07.Name = "pic_Background_07"
        Me.pic_Background_07.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_07.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_07.TabStop = False
        '
        'rad_07
        '
        Me.rad_07.Location = New System.Drawing.Point(252, 214)
        Me.rad_07.Name = "rad_07"
        Me.rad_07.Size = New System.Drawing.Size(16, 20)
        Me.rad_07.TabIndex = 6
        '
        'lbl_07
        '
        Me.lbl_07.Location = New System.Drawing.Point(270, 214)
        Me.lbl_07.Name = "lbl_07"
        Me.lbl_07.Size = New System.Drawing.Size(92, 20)
        Me.lbl_07.Text = "Background 7"
        Me.lbl_07.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_08
        '
        Me.pic_Background_08.Image = Global.Video_Poker.My.Resources.Resources.Background_08
        Me.pic_Background_08.Location = New System.Drawing.Point(372, 130)
        Me.pic_Background_08.Name = "pic_Background_08"
        Me.pic_Background_08.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_08.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_08.TabStop = False
        '
        'rad_08
        '
        Me.rad_08.Location = New System.Drawing.Point(372, 214)
        Me.rad_08.Name = "rad_08"
        Me.rad_08.Size = New System.Drawing.Size(16, 20)
        Me.rad_08.TabIndex = 7
        '
        'lbl_08
        '
        Me.lbl_08.Location = New System.Drawing.Point(390, 214)
        Me.lbl_08.Name = "lbl_08"
        Me.lbl_08.Size = New System.Drawing.Size(92, 20)
        Me.lbl_08.Text = "Background 8"
        Me.lbl_08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_09
        '
        Me.pic_Background_09.Image = Global.Video_Poker.My.Resources.Resources.Background_09
        Me.pic_Background_09.Location = New System.Drawing.Point(12, 240)
        Me.pic_Background_09.Name = "pic_Background_09"
        Me.pic_Background_09.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_09.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_09.TabStop = False
        '
        'rad_09
        '
        Me.rad_09.Location = New System.Drawing.Point(12, 324)
        Me.rad_09.Name = "rad_09"
        Me.rad_09.Size = New System.Drawing.Size(16, 20)
        Me.rad_09.TabIndex = 8
        '
        'lbl_09
        '
        Me.lbl_09.Location = New System.Drawing.Point(30, 324)
        Me.lbl_09.Name = "lbl_09"
        Me.lbl_09.Size = New System.Drawing.Size(92, 20)
        Me.lbl_09.Text = "Background 9"
        Me.lbl_09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_10
        '
        Me.pic_Background_10.Image = Global.Video_Poker.My.Resources.Resources.Background_10
        Me.pic_Background_10.Location = New System.Drawing.Point(132, 240)
        Me.pic_Background_10.Name = "pic_Background_10"
        Me.pic_Background_10.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_10.TabStop = False
        '
        'rad_10
        '
        Me.rad_10.Location = New System.Drawing.Point(132, 324)
        Me.rad_10.Name = "rad_10"
        Me.rad_10.Size = New System.Drawing.Size(16, 20)
        Me.rad_10.TabIndex = 9
        '
        'lbl_10
        '
        Me.lbl_10.Location = New System.Drawing.Point(150, 324)
        Me.lbl_10.Name = "lbl_10"
        Me.lbl_10.Size = New System.Drawing.Size(92, 20)
        Me.lbl_10.Text = "Background 10"
        Me.lbl_10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_11
        '
        Me.pic_Background_11.Image = Global.Video_Poker.My.Resources.Resources.Background_11
        Me.pic_Background_11.Location = New System.Drawing.Point(252, 240)
        Me.pic_Background_11.Name = "pic_Background_11"
        Me.pic_Background_11.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_11.TabStop = False
        '
        'rad_11
        '
        Me.rad_11.Location = New System.Drawing.Point(252, 324)
        Me.rad_11.Name = "rad_11"
        Me.rad_11.Size = New System.Drawing.Size(16, 20)
        Me.rad_11.TabIndex = 10
        '
        'lbl_11
        '
        Me.lbl_11.Location = New System.Drawing.Point(270, 324)
        Me.lbl_11.Name = "lbl_11"
        Me.lbl_11.Size = New System.Drawing.Size(92, 20)
        Me.lbl_11.Text = "Background 11"
        Me.lbl_11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pic_Background_12
        '
        Me.pic_Background_12.Image = Global.Video_Poker.My.Resources.Resources.Background_12
        Me.pic_Background_12.Location = New System.Drawing.Point(372, 240)
        Me.pic_Background_12.Name = "pic_Background_12"
        Me.pic_Background_12.Size = New System.Drawing.Size(108, 81)
        Me.pic_Background_12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_Background_12.TabStop = False
        '
        'rad_12
        '
        Me.rad_12.Location = New System.Drawing.Point(372, 324)
        Me.rad_12.Name = "rad_12"
        Me.rad_12.Size = New System.Drawing.Size(16, 20)
        Me.rad_12.TabIndex = 11
        '
        'lbl_12
        '
        Me.lbl_12.Location = New System.Drawing.Point(390, 324)
        Me.lbl_12.Name = "lbl_12"
        Me.lbl_12.Size = New System.Drawing.Size(92, 20)
        Me.lbl_12.Text = "Background 12"
        Me.lbl_12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btn_OK
        '
        Me.btn_OK.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btn_OK.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btn_OK.ForeColor = System.Drawing.Color.Teal
        Me.btn_OK.Location = New System.Drawing.Point(320, 368)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(80, 32)
        Me.btn_OK.TabIndex = 12
        Me.btn_OK.Text = "OK"
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btn_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Teal
        Me.btn_Cancel.Location = New System.Drawing.Point(412, 368)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(80, 32)
        Me.btn_Cancel.TabIndex = 13
        Me.btn_Cancel.Text = "Cancel"
        '
        'frm_Backgrounds
        '
        Me.AcceptButton = Me.btn_OK
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(508, 408)
        Me.ControlBox = False
        Me.Controls.Add(Me.grp_Select)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.btn_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frm_Backgrounds"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.grp_Select.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
