' A dialog for choosing one of twelve preset backgrounds for MainForm, with each preset shown as a
' picture box paired with a radio button. On load it checks the radio that matches the shared
' Background number. Clicking a picture only checks its radio, while OK or a double-click on a
' picture runs MakeSelection. MakeSelection stores the chosen number in Background, copies the
' matching picture from BackgroundForm onto MainForm, clears CustomBackground and closes the
' dialog. Cancel closes the dialog without touching Background or the image.
Partial Public Class frm_Backgrounds

    ''' <summary>
    ''' Reflects the current setting so the dialog opens with the active preset selected, and OK
    ''' with no changes reapplies it.
    ''' </summary>
    Private Sub frm_Backgrounds_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A Background value outside 1 to 12 matches no Case, so this code checks no radio and the
        ' buttons keep whatever state they already had.
        Select Case Background
            Case 1
                rad_01.Checked = True
            Case 2
                rad_02.Checked = True
            Case 3
                rad_03.Checked = True
            Case 4
                rad_04.Checked = True
            Case 5
                rad_05.Checked = True
            Case 6
                rad_06.Checked = True
            Case 7
                rad_07.Checked = True
            Case 8
                rad_08.Checked = True
            Case 9
                rad_09.Checked = True
            Case 10
                rad_10.Checked = True
            Case 11
                rad_11.Checked = True
            Case 12
                rad_12.Checked = True
        End Select
    End Sub

    ''' <summary>
    ''' OK commits whichever radio is checked at this moment.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        MakeSelection()
    End Sub

    ''' <summary>
    ''' Cancel still calls RefreshScreen but assigns neither Background nor
    ''' MainForm.BackgroundImage, so the previous preset stays in effect.
    ''' </summary>
    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        RefreshScreen()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Maps the checked radio to both a number and an image, so Background and the displayed
    ''' picture stay in step. For example, with rad_05 checked, Background becomes 5 and MainForm
    ''' shows BackgroundForm.pic_Background_05.Image.
    ''' </summary>
    Private Sub MakeSelection()
        ' The ElseIf chain tests rad_01 through rad_12 in order, and the first checked button
        ' wins. Any later buttons are never examined.
        If rad_01.Checked = True Then
            Background = 1
            MainForm.BackgroundImage = BackgroundForm.pic_Background_01.Image
        ElseIf rad_02.Checked = True Then
            Background = 2
            MainForm.BackgroundImage = BackgroundForm.pic_Background_02.Image
        ElseIf rad_03.Checked = True Then
            Background = 3
            MainForm.BackgroundImage = BackgroundForm.pic_Background_03.Image
        ElseIf rad_04.Checked = True Then
            Background = 4
            MainForm.BackgroundImage = BackgroundForm.pic_Background_04.Image
        ElseIf rad_05.Checked = True Then
            Background = 5
            MainForm.BackgroundImage = BackgroundForm.pic_Background_05.Image
        ElseIf rad_06.Checked = True Then
            Background = 6
            MainForm.BackgroundImage = BackgroundForm.pic_Background_06.Image
        ElseIf rad_07.Checked = True Then
            Background = 7
            MainForm.BackgroundImage = BackgroundForm.pic_Background_07.Image
        ElseIf rad_08.Checked = True Then
            Background = 8
            MainForm.BackgroundImage = BackgroundForm.pic_Background_08.Image
        ElseIf rad_09.Checked = True Then
            Background = 9
            MainForm.BackgroundImage = BackgroundForm.pic_Background_09.Image
        ElseIf rad_10.Checked = True Then
            Background = 10
            MainForm.BackgroundImage = BackgroundForm.pic_Background_10.Image
        ElseIf rad_11.Checked = True Then
            Background = 11
            MainForm.BackgroundImage = BackgroundForm.pic_Background_11.Image
        ElseIf rad_12.Checked = True Then
            Background = 12
            MainForm.BackgroundImage = BackgroundForm.pic_Background_12.Image
        End If

        ' This point is reached even when no radio is checked. In that case Background and the
        ' image keep their old values, but the refresh, the flag reset and the close below still
        ' happen.
        RefreshScreen()
        ' Choosing any preset marks the background as not custom, and this holds even on the path
        ' where nothing was checked.
        CustomBackground = False
        Me.Close()
    End Sub

    ''' <summary>
    ''' A single click only moves the selection; nothing is applied until OK or a double-click.
    ''' </summary>
    Private Sub pic_Background_01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_01.Click
        rad_01.Checked = True
    End Sub

    ''' <summary>
    ''' In Windows Forms the first click of a double-click raises Click before DoubleClick. That
    ''' checks rad_01 first, so MakeSelection then applies this picture rather than the previously
    ''' checked one.
    ''' </summary>
    Private Sub pic_Background_01_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_01.DoubleClick
        MakeSelection()
    End Sub

    ''' <summary>
    ''' Each numbered picture must check the radio with the same number, or a click would select a
    ''' different preset than the one shown.
    ''' </summary>
    Private Sub pic_Background_02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_02.Click
        rad_02.Checked = True
    End Sub

    Private Sub pic_Background_02_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_02.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_03.Click
        rad_03.Checked = True
    End Sub

    Private Sub pic_Background_03_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_03.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_04.Click
        rad_04.Checked = True
    End Sub

    Private Sub pic_Background_04_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_04.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_05.Click
        rad_05.Checked = True
    End Sub

    Private Sub pic_Background_05_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_05.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_06.Click
        rad_06.Checked = True
    End Sub

    Private Sub pic_Background_06_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_06.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_07.Click
        rad_07.Checked = True
    End Sub

    Private Sub pic_Background_07_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_07.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_08.Click
        rad_08.Checked = True
    End Sub

    Private Sub pic_Background_08_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_08.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_09.Click
        rad_09.Checked = True
    End Sub

    Private Sub pic_Background_09_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_09.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_10.Click
        rad_10.Checked = True
    End Sub

    Private Sub pic_Background_10_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_10.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_11.Click
        rad_11.Checked = True
    End Sub

    Private Sub pic_Background_11_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_11.DoubleClick
        MakeSelection()
    End Sub

    Private Sub pic_Background_12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_12.Click
        rad_12.Checked = True
    End Sub

    ''' <summary>
    ''' Adding a thirteenth preset needs a matching Case in the Load handler, an ElseIf branch in
    ''' MakeSelection, and a Click and DoubleClick pair like this one.
    ''' </summary>
    Private Sub pic_Background_12_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles pic_Background_12.DoubleClick
        MakeSelection()
    End Sub

End Class
