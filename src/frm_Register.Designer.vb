Partial Class frm_Register
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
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
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Friend WithEvents lbl_R_3 As System.Windows.Forms.Label
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents lbl_Ready As System.Windows.Forms.Label
    Friend WithEvents lbl_R_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_R_1 As System.Windows.Forms.Label
    Friend WithEvents btn_Register As System.Windows.Forms.Button
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frm_Register))
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.btn_Register = New System.Windows.Forms.Button
        Me.lbl_Ready = New System.Windows.Forms.Label
        Me.lbl_R_1 = New System.Windows.Forms.Label
        Me.lbl_R_2 = New System.Windows.Forms.Label
        Me.lbl_R_3 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.Location = New System.Drawing.Point(143, 88)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.TabIndex = 1
        Me.btn_Cancel.Text = "Cancel"
        '
        'btn_Register
        '
        Me.btn_Register.BackColor = System.Drawing.Color.Gainsboro
        Me.btn_Register.Location = New System.Drawing.Point(47, 88)
        Me.btn_Register.Name = "btn_Register"
        Me.btn_Register.TabIndex = 0
        Me.btn_Register.Text = "Register"
        '
        'lbl_Ready
        '
        Me.lbl_Ready.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_Ready.Location = New System.Drawing.Point(8, 6)
        Me.lbl_Ready.Name = "lbl_Ready"
        Me.lbl_Ready.Size = New System.Drawing.Size(248, 16)
        Me.lbl_Ready.TabIndex = 2
        Me.lbl_Ready.Text = "Ready to Register?"
        Me.lbl_Ready.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_R_1
        '
        Me.lbl_R_1.Location = New System.Drawing.Point(17, 29)
        Me.lbl_R_1.Name = "lbl_R_1"
        Me.lbl_R_1.Size = New System.Drawing.Size(240, 16)
        Me.lbl_R_1.TabIndex = 3
        Me.lbl_R_1.Text = "If so, simply click on the Register button below"
        '
        'lbl_R_2
        '
        Me.lbl_R_2.Location = New System.Drawing.Point(17, 46)
        Me.lbl_R_2.Name = "lbl_R_2"
        Me.lbl_R_2.Size = New System.Drawing.Size(240, 16)
        Me.lbl_R_2.TabIndex = 4
        Me.lbl_R_2.Text = "and you'll be directed to the registration page"
        '
        'lbl_R_3
        '
        Me.lbl_R_3.Location = New System.Drawing.Point(17, 63)
        Me.lbl_R_3.Name = "lbl_R_3"
        Me.lbl_R_3.Size = New System.Drawing.Size(240, 16)
        Me.lbl_R_3.TabIndex = 5
        Me.lbl_R_3.Text = "on Brightleaf Games' website."
        '
        'frm_Register
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightGray
        Me.CancelButton = Me.btn_Cancel
        Me.ClientSize = New System.Drawing.Size(264, 120)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lbl_R_3, Me.lbl_R_2, Me.lbl_R_1, Me.lbl_Ready, Me.btn_Register, Me.btn_Cancel})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm_Register"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "How to Register"
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
