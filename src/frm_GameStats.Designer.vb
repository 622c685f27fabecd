<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_GameStats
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
	Friend WithEvents btn_Close As System.Windows.Forms.Button
	Friend WithEvents pic_GameStats As System.Windows.Forms.PictureBox
	Friend WithEvents lbl_GS_11 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_10 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_9 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_8 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_7 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_NetWinnings As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_6 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_5 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_4 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_AmtLost As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_3 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_2 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_1 As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_LostPct As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_Bankroll As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_AmtBet As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_AvgBet As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_HandsLost As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_NumHands As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_HandsWon As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_WonPct As System.Windows.Forms.Label
	Friend WithEvents lbl_GS_AmtWon As System.Windows.Forms.Label
#End Region 
End Class
