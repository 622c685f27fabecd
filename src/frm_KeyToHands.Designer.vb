<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_KeyToHands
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

    Friend WithEvents btn_Close As System.Windows.Forms.Button
    Friend WithEvents pic_HandKey As System.Windows.Forms.PictureBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.btn_Close = New System.Windows.Forms.Button
        Me.pic_HandKey = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'btn_Close
        '
        Me.btn_Close.BackColor = System.Drawing.SystemColors.ControlDark
        Me.btn_Close.Cursor = System.Windows.Forms.Cursors.Default
        Me.btn_Close.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold)
        Me.btn_Close.ForeColor = System.Drawing.Color.Teal
        Me.btn_Close.Location = New System.Drawing.Point(409, 9)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(56, 32)
        Me.btn_Close.TabIndex = 17
        Me.btn_Close.Text = "Exit"
        '
        'pic_HandKey
        '
        Me.pic_HandKey.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.pic_HandKey.Image = Global.Video_Poker.My.Resources.Resources.Key_to_Hands
        Me.pic_HandKey.InitialImage = Nothing
        Me.pic_HandKey.Location = New System.Drawing.Point(8, 8)
        Me.pic_HandKey.Name = "pic_HandKey"
        Me.pic_HandKey.Size = New System.Drawing.Size(453, 352)
        Me.pic_HandKey.TabIndex = 18
        Me.pic_HandKey.TabStop = False
        '
        'frm_KeyToHands
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(474, 368)
        Me.ControlBox = False
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.pic_HandKey)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_KeyToHands"
        Me.ResumeLayout(False)

    End Sub

End Class
