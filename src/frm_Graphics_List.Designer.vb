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
#End Region 
End Class
