<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Backs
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

    Friend WithEvents pic_Back_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Back_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Back_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Back_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Back_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Back_6 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Back_7 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Back_8 As System.Windows.Forms.PictureBox
    Friend WithEvents rad_1 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_2 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_3 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_4 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_5 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_6 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_7 As System.Windows.Forms.RadioButton
    Friend WithEvents rad_8 As System.Windows.Forms.RadioButton
    Friend WithEvents btn_OK As System.Windows.Forms.Button
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pic_Back_1 = New System.Windows.Forms.PictureBox
        Me.pic_Back_2 = New System.Windows.Forms.PictureBox
        Me.pic_Back_3 = New System.Windows.Forms.PictureBox
        Me.pic_Back_4 = New System.Windows.Forms.PictureBox
        Me.pic_Back_5 = New System.Windows.Forms.PictureBox
        Me.pic_Back_6 = New System.Windows.Forms.PictureBox
        Me.pic_Back_7 = New System.Windows.Forms.PictureBox
        Me.pic_Back_8 = New System.Windows.Forms.PictureBox
        Me.rad_1 = New System.Windows.Forms.RadioButton
        Me.rad_2 = New System.Windows.Forms.RadioButton
        Me.rad_3 = New System.Windows.Forms.RadioButton
        Me.rad_4 = New System.Windows.Forms.RadioButton
        Me.rad_5 = New System.Windows.Forms.RadioButton
        Me.rad_6 = New System.Windows.Forms.RadioButton
        Me.rad_7 = New System.Windows.Forms.RadioButton
        Me.rad_8 = New System.Windows.Forms.RadioButton
        Me.btn_OK = New System.Windows.Forms.Button
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'pic_Back_1
        '
        Me.pic_Back_1.Image = Global.Video_Poker.My.Resources.Resources.Back_1
        Me.pic_Back_1.Location = New System.Drawing.Point(8, 8)
        Me.pic_Back_1.Name = "pic_Back_1"
        Me.pic_Back_1.Size = New System.Drawing.Size(100, 134)
        Me.pic_Back_1.TabStop = False
        '
        'pic_Back_2
        '
        Me.pic_Back_2.Image = Global.Video_Poker.My.Resources.Resources.Back_2
        Me.pic_Back_2.Location = New System.Drawing.Point(120, 8)
        Me.pic_Back_2.Name = "pic_Back_2"
        Me.pic_Back_2.Size = New System.Drawing.Size(100, 134)
        Me.pic_Back_2.TabStop = False
        '
        'pic_Back_3
        '
        Me.pic_Back_3.Image = Global.Video_Poker.My.Resources.Resources.Back_3
        Me.pic_Back_3.Location = New System.Drawing.Point(232, 8)
        Me.pic_Back_3.Name = "pic_Back_3"
        Me.pic_Back_3.Size = New System.Drawing.Size(100, 134)
        Me.pic_Back_3.TabStop = False
        '
        'pic_Back_4
        '
        Me.pic_Back_4.Image = Global.Video_Poker.My.Resources.Resources.Back_4
        Me.pic_Back_4.Location = New System.Drawing.Point(344, 8)
        Me.pic_Back_4.Name = "pic_Back_4"
        Me.pic_Back_4.Size = New System.Drawing.Size(100, 134)
        Me.pic_Back_4.TabStop = False
        '
        'pic_Back_5
        '
        Me.pic_Back_5.Image = Global.Video_Poker.My.Resources.Resources.Back_5
        Me.pic_Back_5.Location = New System.Drawing.Point(8, 176)
        Me.pic_Back_5.Name = "pic_Back_5"
        Me.pic_Back_5.Size = New System.Drawing.Size(100, 134)
        Me.pic_Back_5.TabStop = False
        '
        'pic_Back_6
        '
        Me.pic_Back_6.Image = Global.Video_Poker.My.Resources.Resources.Back_6
        Me.pic_Back_6.Location = New System.Drawing.Point(120, 176)
        Me.pic_Back_6.Name = "pic_Back_6"
        Me.pic_Back_6.Size = New System.Drawing.Size(100, 134)
        Me.pic_Back_6.TabStop = False
        '
        'pic_Back_7
        '
        Me.pic_Back_7.Image = Global.Video_Poker.My.Resources.Resources.Back_7
        Me.pic_Back_7.Location = New System.Drawing.Point(232, 176)
        Me.pic_Back_7.Name = "pic_Back_7"
        Me.pic_Back_7.Size = New System.Drawing.Size(100, 134)
        Me.pic_Back_7.TabStop = False
        '
        'pic_Back_8
        '
        Me.pic_Back_8.Image = Global.Video_Poker.My.Resources.Resources.Back_8
        Me.pic_Back_8.Location = New System.Drawing.Point(344, 176)
        Me.pic_Back_8.Name = "pic_Back_8"
        Me.pic_Back_8.Size = New System.Drawing.Size(100, 134)
        Me.pic_Back_8.TabStop = False
        '
        'rad_1
        '
        Me.rad_1.Location = New System.Drawing.Point(30, 146)
        Me.rad_1.Name = "rad_1"
        Me.rad_1.Size = New System.Drawing.Size(64, 20)
        Me.rad_1.TabIndex = 0
        Me.rad_1.Text = "Back 1"
        '
        'rad_2
        '
        Me.rad_2.Location = New System.Drawing.Point(142, 146)
        Me.rad_2.Name = "rad_2"
        Me.rad_2.Size = New System.Drawing.Size(64, 20)
        Me.rad_2.TabIndex = 1
        Me.rad_2.Text = "Back 2"
        '
        'rad_3
        '
        Me.rad_3.Location = New System.Drawing.Point(254, 146)
        Me.rad_3.Name = "rad_3"
        Me.rad_3.Size = New System.Drawing.Size(64, 20)
        Me.rad_3.TabIndex = 2
        Me.rad_3.Text = "Back 3"
        '
        'rad_4
        '
        Me.rad_4.Location = New System.Drawing.Point(366, 146)
        Me.rad_4.Name = "rad_4"
        Me.rad_4.Size = New System.Drawing.Size(64, 20)
        Me.rad_4.TabIndex = 3
        Me.rad_4.Text = "Back 4"
        '
        'rad_5
        '
        Me.rad_5.Location = New System.Drawing.Point(30, 314)
        Me.rad_5.Name = "rad_5"
        Me.rad_5.Size = New System.Drawing.Size(64, 20)
        Me.rad_5.TabIndex = 4
        Me.rad_5.Text = "Back 5"
        '
        'rad_6
        '
        Me.rad_6.Location = New System.Drawing.Point(142, 314)
        Me.rad_6.Name = "rad_6"
        Me.rad_6.Size = New System.Drawing.Size(64, 20)
        Me.rad_6.TabIndex = 5
        Me.rad_6.Text = "Back 6"
        '
        'rad_7
        '
        Me.rad_7.Location = New System.Drawing.Point(254, 314)
        Me.rad_7.Name = "rad_7"
        Me.rad_7.Size = New System.Drawing.Size(64, 20)
        Me.rad_7.TabIndex = 6
        Me.rad_7.Text = "Back 7"
        '
        'rad_8
        '
        Me.rad_8.Location = New System.Drawing.Point(366, 314)
        Me.rad_8.Name = "rad_8"
        Me.rad_8.Size = New System.Drawing.Size(64, 20)
        Me.rad_8.TabIndex = 7
        Me.rad_8.Text = "Back 8"
        '
        'btn_OK
        '
        Me.btn_OK.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_OK.Location = New System.Drawing.Point(136, 346)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(75, 23)
        Me.btn_OK.TabIndex = 8
        Me.btn_OK.Text = "OK"
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.Location = New System.Drawing.Point(248, 346)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_Cancel.TabIndex = 9
        Me.btn_Cancel.Text = "Cancel"
        '
        'frm_Backs
        '
        Me.AcceptButton = Me.btn_OK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(456, 378)
        Me.Controls.Add(Me.pic_Back_1)
        Me.Controls.Add(Me.pic_Back_2)
        Me.Controls.Add(Me.pic_Back_3)
        Me.Controls.Add(Me.pic_Back_4)
        Me.Controls.Add(Me.pic_Back_5)
        Me.Controls.Add(Me.pic_Back_6)
        Me.Controls.Add(Me.pic_Back_7)
        Me.Controls.Add(Me.pic_Back_8)
        Me.Controls.Add(Me.rad_1)
        Me.Controls.Add(Me.rad_2)
        Me.Controls.Add(Me.rad_3)
        Me.Controls.Add(Me.rad_4)
        Me.Controls.Add(Me.rad_5)
        Me.Controls.Add(Me.rad_6)
        Me.Controls.Add(Me.rad_7)
        Me.Controls.Add(Me.rad_8)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.btn_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_Backs"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Card Backs"
        Me.ResumeLayout(False)

    End Sub

End Class
