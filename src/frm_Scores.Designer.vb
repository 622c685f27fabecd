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
#End Region
End Class
