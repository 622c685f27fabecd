<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frm_Odds_Calculator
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
	Friend WithEvents pic_OddsCalc As System.Windows.Forms.PictureBox
	Friend WithEvents lbl_RF_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_RF_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_SF_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_4K_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_FH_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_FL_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_ST_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_GameType As System.Windows.Forms.Label
	Friend WithEvents lbl_3K_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_2P_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_HandsPlayed As System.Windows.Forms.Label
	Friend WithEvents lbl_JB_Hands As System.Windows.Forms.Label
	Friend WithEvents lbl_SF_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_JB_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_4K_Won As System.Windows.Forms.Label
	Friend WithEvents btn_Close As System.Windows.Forms.Button
	Friend WithEvents lbl_FH_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_FL_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_2P_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_ST_Won As System.Windows.Forms.Label
	Friend WithEvents lbl_3K_Won As System.Windows.Forms.Label
End Class
