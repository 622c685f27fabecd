<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Hands_Won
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
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents pic_HandsWon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Won_RF As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_SF As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_4K As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_JB As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_3K As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_FH As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_FL As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_ST As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_2P As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pic_GameType = New System.Windows.Forms.PictureBox()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.pic_HandsWon = New System.Windows.Forms.PictureBox()
        Me.lbl_Won_RF = New System.Windows.Forms.Label()
        Me.lbl_Won_SF = New System.Windows.Forms.Label()
        Me.lbl_Won_4K = New System.Windows.Forms.Label()
        Me.lbl_Won_JB = New System.Windows.Forms.Label()
        Me.lbl_Won_3K = New System.Windows.Forms.Label()
        Me.lbl_Won_FH = New System.Windows.Forms.Label()
        Me.lbl_Won_FL = New System.Windows.Forms.Label()
        Me.lbl_Won_ST = New System.Windows.Forms.Label()
        Me.lbl_Won_2P = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'pic_GameType
        '
        Me.pic_GameType.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic_GameType.Location = New System.Drawing.Point(16, 8)
        Me.pic_GameType.Name = "pic_GameType"
        Me.pic_GameType.Size = New System.Drawing.Size(184, 40)
        Me.pic_GameType.TabIndex = 0
        Me.pic_GameType.TabStop = False
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btn_Close.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Close.ForeColor = System.Drawing.Color.Teal
        Me.btn_Close.Location = New System.Drawing.Point(408, 8)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(56, 32)
        Me.btn_Close.TabIndex = 18
        Me.btn_Close.Text = "Exit"
        '
        'pic_HandsWon
        '
        Me.pic_HandsWon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Tile
        Me.pic_HandsWon.Image = Global.Video_Poker.My.Resources.Resources.Payouts_Won
        Me.pic_HandsWon.Location = New System.Drawing.Point(296, 120)
        Me.pic_HandsWon.Name = "pic_HandsWon"
        Me.pic_HandsWon.Size = New System.Drawing.Size(80, 248)
        Me.pic_HandsWon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_HandsWon.TabIndex = 19
        Me.pic_HandsWon.TabStop = False
        '
        'lbl_Won_RF
        '
        Me.lbl_Won_RF.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_RF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_RF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_RF.Location = New System.Drawing.Point(304, 152)
        Me.lbl_Won_RF.Name = "lbl_Won_RF"
        Me.lbl_Won_RF.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_RF.TabIndex = 20
        Me.lbl_Won_RF.Text = "9999"
        Me.lbl_Won_RF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_SF
        '
        Me.lbl_Won_SF.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_SF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_SF.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_SF.Location = New System.Drawing.Point(304, 184)
        Me.lbl_Won_SF.Name = "lbl_Won_SF"
        Me.lbl_Won_SF.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_SF.TabIndex = 21
        Me.lbl_Won_SF.Text = "9999"
        Me.lbl_Won_SF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_4K
        '
        Me.lbl_Won_4K.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_4K.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_4K.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_4K.Location = New System.Drawing.Point(304, 216)
        Me.lbl_Won_4K.Name = "lbl_Won_4K"
        Me.lbl_Won_4K.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_4K.TabIndex = 22
        Me.lbl_Won_4K.Text = "9999"
        Me.lbl_Won_4K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_JB
        '
        Me.lbl_Won_JB.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_JB.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_JB.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_JB.Location = New System.Drawing.Point(304, 248)
        Me.lbl_Won_JB.Name = "lbl_Won_JB"
        Me.lbl_Won_JB.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_JB.TabIndex = 23
        Me.lbl_Won_JB.Text = "9999"
        Me.lbl_Won_JB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_3K
        '
        Me.lbl_Won_3K.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_3K.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_3K.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_3K.Location = New System.Drawing.Point(304, 280)
        Me.lbl_Won_3K.Name = "lbl_Won_3K"
        Me.lbl_Won_3K.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_3K.TabIndex = 24
        Me.lbl_Won_3K.Text = "9999"
        Me.lbl_Won_3K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_FH
        '
        Me.lbl_Won_FH.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_FH.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_FH.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_FH.Location = New System.Drawing.Point(304, 312)
        Me.lbl_Won_FH.Name = "lbl_Won_FH"
        Me.lbl_Won_FH.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_FH.TabIndex = 25
        Me.lbl_Won_FH.Text = "9999"
        Me.lbl_Won_FH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_FL
        '
        Me.lbl_Won_FL.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_FL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_FL.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_FL.Location = New System.Drawing.Point(304, 344)
        Me.lbl_Won_FL.Name = "lbl_Won_FL"
        Me.lbl_Won_FL.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_FL.TabIndex = 26
        Me.lbl_Won_FL.Text = "9999"
        Me.lbl_Won_FL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_ST
        '
        Me.lbl_Won_ST.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_ST.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_ST.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_ST.Location = New System.Drawing.Point(304, 376)
        Me.lbl_Won_ST.Name = "lbl_Won_ST"
        Me.lbl_Won_ST.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_ST.TabIndex = 27
        Me.lbl_Won_ST.Text = "9999"
        Me.lbl_Won_ST.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_2P
        '
        Me.lbl_Won_2P.BackColor = System.Drawing.SystemColors.ControlDark
        Me.lbl_Won_2P.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.lbl_Won_2P.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lbl_Won_2P.Location = New System.Drawing.Point(304, 408)
        Me.lbl_Won_2P.Name = "lbl_Won_2P"
        Me.lbl_Won_2P.Size = New System.Drawing.Size(64, 24)
        Me.lbl_Won_2P.TabIndex = 28
        Me.lbl_Won_2P.Text = "9999"
        Me.lbl_Won_2P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frm_Hands_Won
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(672, 473)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_Won_2P)
        Me.Controls.Add(Me.lbl_Won_ST)
        Me.Controls.Add(Me.lbl_Won_FL)
        Me.Controls.Add(Me.lbl_Won_FH)
        Me.Controls.Add(Me.lbl_Won_3K)
        Me.Controls.Add(Me.lbl_Won_JB)
        Me.Controls.Add(Me.lbl_Won_4K)
        Me.Controls.Add(Me.lbl_Won_SF)
        Me.Controls.Add(Me.lbl_Won_RF)
        Me.Controls.Add(Me.pic_HandsWon)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.pic_GameType)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_Hands_Won"
        Me.ResumeLayout(False)

    End Sub

End Class
