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
End Class
