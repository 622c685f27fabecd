Partial Public Class frm_Backs

    ''' <summary>
    ''' The radio button matching the current BackNum is checked, so the dialog opens on the back
    ''' already in use; for any other value every option starts unchecked.
    ''' </summary>
    Private Sub frm_Backs_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only values 1 to 8 mark an option.
        Select Case BackNum
            Case 1
                rad_1.Checked = True
            Case 2
                rad_2.Checked = True
            Case 3
                rad_3.Checked = True
            Case 4
                rad_4.Checked = True
            Case 5
                rad_5.Checked = True
            Case 6
                rad_6.Checked = True
            Case 7
                rad_7.Checked = True
            Case 8
                rad_8.Checked = True
        End Select
    End Sub

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        ' MakeSelection also applies the new back and closes the form, so nothing else is needed
        ' here.
        MakeSelection()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Cancel leaves BackNum and the card images as they were and only redraws the main screen
        ' before closing.
        RefreshScreen()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Stores the checked option, 1 to 8, in BackNum and puts that back on the five cards.
    ''' CustomCardBack is cleared first, so LoadCardBack loads the stock back into pic_Temp.
    ''' </summary>
    Private Sub MakeSelection()
        ' With no option checked, BackNum keeps its previous value and that back is loaded again.
        If rad_1.Checked = True Then
            BackNum = 1
        ElseIf rad_2.Checked = True Then
            BackNum = 2
        ElseIf rad_3.Checked = True Then
            BackNum = 3
        ElseIf rad_4.Checked = True Then
            BackNum = 4
        ElseIf rad_5.Checked = True Then
            BackNum = 5
        ElseIf rad_6.Checked = True Then
            BackNum = 6
        ElseIf rad_7.Checked = True Then
            BackNum = 7
        ElseIf rad_8.Checked = True Then
            BackNum = 8
        End If

        CustomCardBack = False
        LoadCardBack()
        ' For a stock back LoadCardBack only fills pic_Temp, so these five assignments are what
        ' put the chosen back on the cards.
        MainForm.pic_Card_1.Image = CardForm.pic_Temp.Image
        MainForm.pic_Card_2.Image = CardForm.pic_Temp.Image
        MainForm.pic_Card_3.Image = CardForm.pic_Temp.Image
        MainForm.pic_Card_4.Image = CardForm.pic_Temp.Image
        MainForm.pic_Card_5.Image = CardForm.pic_Temp.Image
        RefreshScreen()
        Me.Close()
    End Sub

End Class
