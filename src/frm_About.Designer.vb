Partial Class frm_About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lbl_UVP As System.Windows.Forms.Label
    Friend WithEvents pic_HiQS As System.Windows.Forms.PictureBox
    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents lbl_HiQS As System.Windows.Forms.Label
    Friend WithEvents lbl_W_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_SD As System.Windows.Forms.Label
    Friend WithEvents lbl_CR As System.Windows.Forms.Label
    Friend WithEvents lbl_ARR As System.Windows.Forms.Label
    Friend WithEvents lbl_W_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_V As System.Windows.Forms.Label
    Friend WithEvents lbl_Licensed_To As System.Windows.Forms.Label
    Friend WithEvents txt_Licensed_To As System.Windows.Forms.TextBox
    Friend WithEvents lbl_Name As System.Windows.Forms.Label
    Friend WithEvents lbl_W_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_KeyID As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_KeyID As System.Windows.Forms.Label
    Friend WithEvents lbl_Reg_Name As System.Windows.Forms.Label
    Friend WithEvents lbl_W_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_Warning As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_UVP = New System.Windows.Forms.Label()
        Me.lbl_V = New System.Windows.Forms.Label()
        Me.lbl_CR = New System.Windows.Forms.Label()
        Me.lbl_ARR = New System.Windows.Forms.Label()
        Me.lbl_SD = New System.Windows.Forms.Label()
        Me.lbl_HiQS = New System.Windows.Forms.Label()
        Me.pic_HiQS = New System.Windows.Forms.PictureBox()
        Me.lbl_Licensed_To = New System.Windows.Forms.Label()
        Me.lbl_Name = New System.Windows.Forms.Label()
        Me.lbl_Reg_Name = New System.Windows.Forms.Label()
        Me.lbl_KeyID = New System.Windows.Forms.Label()
        Me.lbl_Reg_KeyID = New System.Windows.Forms.Label()
        Me.txt_Licensed_To = New System.Windows.Forms.TextBox()
        Me.lbl_Warning = New System.Windows.Forms.Label()
        Me.lbl_W_1 = New System.Windows.Forms.Label()
        Me.lbl_W_2 = New System.Windows.Forms.Label()
        Me.lbl_W_3 = New System.Windows.Forms.Label()
        Me.lbl_W_4 = New System.Windows.Forms.Label()
        Me.btn_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lbl_UVP
        '
        Me.lbl_UVP.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        Me.lbl_UVP.ForeColor = System.Drawing.Color.Teal
        Me.lbl_UVP.Location = New System.Drawing.Point(8, 8)
        Me.lbl_UVP.Name = "lbl_UVP"
        Me.lbl_UVP.Size = New System.Drawing.Size(384, 32)
        Me.lbl_UVP.Text = "Video Poker"
        Me.lbl_UVP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_V
        '
        Me.lbl_V.Location = New System.Drawing.Point(8, 40)
        Me.lbl_V.Name = "lbl_V"
        Me.lbl_V.Size = New System.Drawing.Size(384, 16)
        Me.lbl_V.Text = "Version 1.0"
        Me.lbl_V.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_CR
        '
        Me.lbl_CR.Location = New System.Drawing.Point(8, 60)
        Me.lbl_CR.Name = "lbl_CR"
        Me.lbl_CR.Size = New System.Drawing.Size(384, 16)
        Me.lbl_CR.Text = "Copyright (C) 2002"
        Me.lbl_CR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_ARR
        '
        Me.lbl_ARR.Location = New System.Drawing.Point(8, 76)
        Me.lbl_ARR.Name = "lbl_ARR"
        Me.lbl_ARR.Size = New System.Drawing.Size(384, 16)
        Me.lbl_ARR.Text = "All rights reserved."
        Me.lbl_ARR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_SD
        '
        Me.lbl_SD.Location = New System.Drawing.Point(8, 100)
        Me.lbl_SD.Name = "lbl_SD"
        Me.lbl_SD.Size = New System.Drawing.Size(384, 16)
        Me.lbl_SD.Text = "Software Development"
        Me.lbl_SD.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_HiQS
        '
        Me.lbl_HiQS.BackColor = System.Drawing.Color.Black
        Me.lbl_HiQS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_HiQS.ForeColor = System.Drawing.Color.White
        Me.lbl_HiQS.Location = New System.Drawing.Point(119, 127)
        Me.lbl_HiQS.Name = "lbl_HiQS"
        Me.lbl_HiQS.Size = New System.Drawing.Size(162, 16)
        Me.lbl_HiQS.Text = "Hi-Quality Software"
        Me.lbl_HiQS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_HiQS
        '
        Me.pic_HiQS.Image = Global.Video_Poker.My.Resources.Resources.HiQS
        Me.pic_HiQS.Location = New System.Drawing.Point(110, 118)
        Me.pic_HiQS.Name = "pic_HiQS"
        Me.pic_HiQS.Size = New System.Drawing.Size(180, 60)
        Me.pic_HiQS.TabStop = False
        '
        'lbl_Licensed_To
        '
        Me.lbl_Licensed_To.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_Licensed_To.Location = New System.Drawing.Point(8, 188)
        Me.lbl_Licensed_To.Name = "lbl_Licensed_To"
        Me.lbl_Licensed_To.Size = New System.Drawing.Size(384, 16)
        Me.lbl_Licensed_To.Text = "Licensed To:"
        '
        'lbl_Name
        '
        Me.lbl_Name.BackColor = System.Drawing.Color.White
        Me.lbl_Name.Location = New System.Drawing.Point(16, 212)
        Me.lbl_Name.Name = "lbl_Name"
        Me.lbl_Name.Size = New System.Drawing.Size(60, 18)
        Me.lbl_Name.Text = "Name:"
        '
        'lbl_Reg_Name
        '
        Me.lbl_Reg_Name.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_Name.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_Reg_Name.Location = New System.Drawing.Point(80, 212)
        Me.lbl_Reg_Name.Name = "lbl_Reg_Name"
        Me.lbl_Reg_Name.Size = New System.Drawing.Size(304, 18)
        Me.lbl_Reg_Name.Text = "Non-Registered Software"
        '
        'lbl_KeyID
        '
        Me.lbl_KeyID.BackColor = System.Drawing.Color.White
        Me.lbl_KeyID.Location = New System.Drawing.Point(16, 234)
        Me.lbl_KeyID.Name = "lbl_KeyID"
        Me.lbl_KeyID.Size = New System.Drawing.Size(60, 18)
        Me.lbl_KeyID.Text = "Key ID:"
        '
        'lbl_Reg_KeyID
        '
        Me.lbl_Reg_KeyID.BackColor = System.Drawing.Color.White
        Me.lbl_Reg_KeyID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_Reg_KeyID.Location = New System.Drawing.Point(80, 234)
        Me.lbl_Reg_KeyID.Name = "lbl_Reg_KeyID"
        Me.lbl_Reg_KeyID.Size = New System.Drawing.Size(304, 18)
        Me.lbl_Reg_KeyID.Text = "None"
        '
        'txt_Licensed_To
        '
        Me.txt_Licensed_To.BackColor = System.Drawing.Color.White
        Me.txt_Licensed_To.Location = New System.Drawing.Point(8, 206)
        Me.txt_Licensed_To.Multiline = True
        Me.txt_Licensed_To.Name = "txt_Licensed_To"
        Me.txt_Licensed_To.ReadOnly = True
        Me.txt_Licensed_To.Size = New System.Drawing.Size(384, 52)
        Me.txt_Licensed_To.TabStop = False
        '
        'lbl_Warning
        '
        Me.lbl_Warning.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lbl_Warning.ForeColor = System.Drawing.Color.Red
        Me.lbl_Warning.Location = New System.Drawing.Point(8, 268)
        Me.lbl_Warning.Name = "lbl_Warning"
        Me.lbl_Warning.Size = New System.Drawing.Size(64, 16)
        '
        'lbl_W_1
        '
        Me.lbl_W_1.Location = New System.Drawing.Point(72, 268)
        Me.lbl_W_1.Name = "lbl_W_1"
        Me.lbl_W_1.Size = New System.Drawing.Size(320, 16)
        '
        'lbl_W_2
        '
        Me.lbl_W_2.Location = New System.Drawing.Point(8, 284)
        Me.lbl_W_2.Name = "lbl_W_2"
        Me.lbl_W_2.Size = New System.Drawing.Size(384, 16)
        '
        'lbl_W_3
        '
        Me.lbl_W_3.Location = New System.Drawing.Point(8, 300)
        Me.lbl_W_3.Name = "lbl_W_3"
        Me.lbl_W_3.Size = New System.Drawing.Size(384, 16)
        '
        'lbl_W_4
        '
        Me.lbl_W_4.Location = New System.Drawing.Point(8, 316)
        Me.lbl_W_4.Name = "lbl_W_4"
        Me.lbl_W_4.Size = New System.Drawing.Size(384, 16)
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btn_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Close.ForeColor = System.Drawing.Color.Teal
        Me.btn_Close.Location = New System.Drawing.Point(160, 340)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(80, 32)
        Me.btn_Close.TabIndex = 0
        Me.btn_Close.Text = "Close"
        '
        'frm_About
        '
        Me.AcceptButton = Me.btn_Close
        Me.CancelButton = Me.btn_Close
        Me.ClientSize = New System.Drawing.Size(400, 380)
        Me.ControlBox = False
        Me.Controls.Add(Me.lbl_UVP)
        Me.Controls.Add(Me.lbl_V)
        Me.Controls.Add(Me.lbl_CR)
        Me.Controls.Add(Me.lbl_ARR)
        Me.Controls.Add(Me.lbl_SD)
        Me.Controls.Add(Me.lbl_HiQS)
        Me.Controls.Add(Me.pic_HiQS)
        Me.Controls.Add(Me.lbl_Licensed_To)
        Me.Controls.Add(Me.lbl_Name)
        Me.Controls.Add(Me.lbl_Reg_Name)
        Me.Controls.Add(Me.lbl_KeyID)
        Me.Controls.Add(Me.lbl_Reg_KeyID)
        Me.Controls.Add(Me.txt_Licensed_To)
        Me.Controls.Add(Me.lbl_Warning)
        Me.Controls.Add(Me.lbl_W_1)
        Me.Controls.Add(Me.lbl_W_2)
        Me.Controls.Add(Me.lbl_W_3)
        Me.Controls.Add(Me.lbl_W_4)
        Me.Controls.Add(Me.btn_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frm_About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub

End Class
