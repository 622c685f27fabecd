Public Class frm_Hands_Won
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub frm_Hands_Won_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' GameType picks the payout bitmap from 1 to 4; any other value leaves the picture box
        ' empty. The form loads on each opening, so the last opening's bitmap is let go first.
        If pic_GameType.Image IsNot Nothing Then pic_GameType.Image.Dispose() : pic_GameType.Image = Nothing
        Select Case GameType
            Case 1
                ' Image.FromFile throws if the bitmap is missing and keeps the file locked while
                ' the image is shown.
                pic_GameType.Image = Image.FromFile(strPath & "/Graphics/Payouts_Tens.bmp")
            Case 2
                pic_GameType.Image = Image.FromFile(strPath & "/Graphics/Payouts_Jacks.bmp")
            Case 3
                pic_GameType.Image = Image.FromFile(strPath & "/Graphics/Payouts_Queens.bmp")
            Case 4
                pic_GameType.Image = Image.FromFile(strPath & "/Graphics/Payouts_Kings.bmp")
        End Select

        If Won_RF = 0 Then lbl_Won_RF.Text = "0"
        If Won_SF = 0 Then lbl_Won_SF.Text = "0"
        If Won_4K = 0 Then lbl_Won_4K.Text = "0"
        If Won_FH = 0 Then lbl_Won_FH.Text = "0"
        If Won_FL = 0 Then lbl_Won_FL.Text = "0"
        If Won_ST = 0 Then lbl_Won_ST.Text = "0"
        If Won_3K = 0 Then lbl_Won_3K.Text = "0"
        If Won_2P = 0 Then lbl_Won_2P.Text = "0"
        If Won_JB = 0 Then lbl_Won_JB.Text = "0"

    End Sub

    ''' <summary>
    ''' With no border or control box, this button is the only way to close the form.
    ''' </summary>
    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

End Class
