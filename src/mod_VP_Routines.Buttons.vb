' Holds screen and button helpers for a card game's two forms. CheckDisplayWidth reads the first
' screen's bounds text into DisplayWidth and DisplayHeight. HighlightCoins and LoadCardBack pick
' label colours and card-back images from CreditsBet, BackNum and CustomCardBack. ButtonsDown
' shows a button's pressed image and starts MainForm.Timer_Up. ButtonsUp reads the same shared
' Button value to restore the raised image, run the deal or draw, start Timer_Bet or play a sound.
' ResetScoresToZero overwrites the top score file with empty entries.
Option Strict Off
Option Explicit On
Partial Module mod_VP_Routines

    'Check display width and height
    Public Sub CheckDisplayWidth()
        Dim Temp As String
        Dim Temp_H As String
        Dim Temp_W As String

        Dim Found_W As Short

        ' Only the first entry of AllScreens is read, so on several monitors the sizes describe
        ' that screen alone.
        With System.Windows.Forms.Screen.AllScreens(0)
            ' Rectangle.ToString gives text such as "{X=0,Y=0,Width=1920,Height=1080}", which the
            ' two loops below cut apart by counting equals signs.
            strTemp = .Bounds.ToString
        End With

        ' J, I, strTemp and strChar are not declared in this method, so their shared values are
        ' overwritten here.
        J = Len(strTemp)

        For I = 1 To J
            strChar = Mid(strTemp, I, 1)
            ' The count is tested before the equals sign is counted, so the third "=" is not
            ' copied itself. In "{X=0,Y=0,Width=1920,Height=1080}" copying starts after "Width=",
            ' gathers "1920" and stops at the next comma.
            If Found_W = 3 Then
                If strChar = "," Then
                    Exit For
                Else
                    Temp_W = Temp_W & strChar
                End If
            End If
            If strChar = "=" Then Found_W = Found_W + 1
        Next I
        ' Temp_W is a string, so DisplayWidth receives digit text that relies on Option Strict Off
        ' for any conversion.
        DisplayWidth = Temp_W

        'Now to get the height
        Found_W = 0
        ' The count was reset just above, so the fourth "=" is found again from the start. In the
        ' example this gathers "1080" and stops at the closing brace, since Height is the last
        ' field.
        For I = 1 To J
            Temp = Mid(strTemp, I, 1)
            If Found_W = 4 Then
                If Temp = "}" Then
                    Exit For
                Else
                    Temp_H = Temp_H & Temp
                End If
            End If
            If Temp = "=" Then Found_W = Found_W + 1
        Next I
        DisplayHeight = Temp_H
    End Sub

    'Highlighting for the coins bet
    Public Sub HighlightCoins()
        ' Exactly one of the five coin labels turns cyan and the rest turn white. A CreditsBet
        ' outside 1 to 5 leaves every label colour as it was.
        Select Case CreditsBet
            Case 1
                MainForm.lbl_C_1.ForeColor = System.Drawing.Color.Cyan
                MainForm.lbl_C_2.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_3.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_4.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_5.ForeColor = System.Drawing.Color.White
            Case 2
                MainForm.lbl_C_1.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_2.ForeColor = System.Drawing.Color.Cyan
                MainForm.lbl_C_3.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_4.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_5.ForeColor = System.Drawing.Color.White
            Case 3
                MainForm.lbl_C_1.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_2.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_3.ForeColor = System.Drawing.Color.Cyan
                MainForm.lbl_C_4.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_5.ForeColor = System.Drawing.Color.White
            Case 4
                MainForm.lbl_C_1.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_2.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_3.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_4.ForeColor = System.Drawing.Color.Cyan
                MainForm.lbl_C_5.ForeColor = System.Drawing.Color.White
            Case 5
                MainForm.lbl_C_1.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_2.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_3.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_4.ForeColor = System.Drawing.Color.White
                MainForm.lbl_C_5.ForeColor = System.Drawing.Color.Cyan
        End Select
    End Sub

    'Load either custom cardback or normal backs
    Public Sub LoadCardBack()
        ' Without a custom back, the chosen image goes only into CardForm.pic_Temp and not onto
        ' the table cards. A BackNum outside 1 to 8 leaves pic_Temp unchanged.
        If Not CustomCardBack Then
            Select Case BackNum
                Case 1 : CardForm.pic_Temp.Image = CardForm.pic_Back_1.Image
                Case 2 : CardForm.pic_Temp.Image = CardForm.pic_Back_2.Image
                Case 3 : CardForm.pic_Temp.Image = CardForm.pic_Back_3.Image
                Case 4 : CardForm.pic_Temp.Image = CardForm.pic_Back_4.Image
                Case 5 : CardForm.pic_Temp.Image = CardForm.pic_Back_5.Image
                Case 6 : CardForm.pic_Temp.Image = CardForm.pic_Back_6.Image
                Case 7 : CardForm.pic_Temp.Image = CardForm.pic_Back_7.Image
                Case 8 : CardForm.pic_Temp.Image = CardForm.pic_Back_8.Image
            End Select
            BacksVisible = True
        Else
            ' The custom back is put straight onto all five MainForm card pictures.
            MainForm.pic_Card_1.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_2.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_3.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_4.Image = CardForm.pic_CustomTemp.Image
            MainForm.pic_Card_5.Image = CardForm.pic_CustomTemp.Image
            BacksVisible = True 'So they dont get removed
        End If
    End Sub

    'Move the image elements of the control in a downwards fashion
    Public Sub ButtonsDown()
        ' Copies Button into the shared strTemp, replacing whatever text CheckDisplayWidth or
        ' other code left there.
        strTemp = Button
        Select Case Button
            Case "Hold_1" : MainForm.pic_Hold_1.Image = GraphicsForm.pic_Hold_Down.Image
            Case "Hold_2" : MainForm.pic_Hold_2.Image = GraphicsForm.pic_Hold_Down.Image
            Case "Hold_3" : MainForm.pic_Hold_3.Image = GraphicsForm.pic_Hold_Down.Image
            Case "Hold_4" : MainForm.pic_Hold_4.Image = GraphicsForm.pic_Hold_Down.Image
            Case "Hold_5" : MainForm.pic_Hold_5.Image = GraphicsForm.pic_Hold_Down.Image
            Case "DealCards" : MainForm.pic_DealCards.Image = GraphicsForm.pic_DealCards_Down.Image
            Case "DrawCards" : MainForm.pic_DrawCards.Image = GraphicsForm.pic_DrawCards_Down.Image
            Case "BetOne" : MainForm.pic_BetOne.Image = GraphicsForm.pic_BetOne_Down.Image
            Case "MaxBet" : MainForm.pic_MaxBet.Image = GraphicsForm.pic_MaxBet_Down.Image
            Case "CV_Left"
                MainForm.pic_CV_Left.Image = GraphicsForm.pic_CV_Left_Down.Image
                ' The "$#.00" format drops a leading zero, so 0.25 shows as "$.25" and 1.5 shows
                ' as "$1.50".
                MainForm.lbl_CreditValue.Text = Format$(CreditValue, "$#.00")
                MainForm.lbl_AmountBet.Text = Format$(AmountBet, "$#.00")
            Case "CV_Right"
                MainForm.pic_CV_Right.Image = GraphicsForm.pic_CV_Right_Down.Image
                MainForm.lbl_CreditValue.Text = Format$(CreditValue, "$#.00")
                MainForm.lbl_AmountBet.Text = Format$(AmountBet, "$#.00")
        End Select

        ' Timer_Up is enabled even when Button matches no case, so the timer starts for any value
        ' of Button.
        MainForm.Timer_Up.Enabled = True

    End Sub

    'Play sound and move up
    Public Sub ButtonsUp()

        Select Case Button
            Case "Hold_1"
                ' The raised hold image depends on whether that card's Hold flag is set, so the
                ' flag must be set before this runs.
                If Hold_1 = True Then
                    MainForm.pic_Hold_1.Image = GraphicsForm.pic_Hold_Up_T.Image
                Else
                    MainForm.pic_Hold_1.Image = GraphicsForm.pic_Hold_Up_F.Image
                End If
                If Sound = True Then
                    WAV_FileName = "button-pop.wav"
                    PlayWAVfile()
                End If
            Case "Hold_2"
                If Hold_2 = True Then
                    MainForm.pic_Hold_2.Image = GraphicsForm.pic_Hold_Up_T.Image
                Else
                    MainForm.pic_Hold_2.Image = GraphicsForm.pic_Hold_Up_F.Image
                End If
                If Sound = True Then
                    WAV_FileName = "button-pop.wav"
                    PlayWAVfile()
                End If
            Case "Hold_3"
                If Hold_3 = True Then
                    MainForm.pic_Hold_3.Image = GraphicsForm.pic_Hold_Up_T.Image
                Else
                    MainForm.pic_Hold_3.Image = GraphicsForm.pic_Hold_Up_F.Image
                End If
                If Sound = True Then
                    WAV_FileName = "button-pop.wav"
                    PlayWAVfile()
                End If
            Case "Hold_4"
                If Hold_4 = True Then
                    MainForm.pic_Hold_4.Image = GraphicsForm.pic_Hold_Up_T.Image
                Else
                    MainForm.pic_Hold_4.Image = GraphicsForm.pic_Hold_Up_F.Image
                End If
                If Sound = True Then
                    WAV_FileName = "button-pop.wav"
                    PlayWAVfile()
                End If
            Case "Hold_5"
                If Hold_5 = True Then
                    MainForm.pic_Hold_5.Image = GraphicsForm.pic_Hold_Up_T.Image
                Else
                    MainForm.pic_Hold_5.Image = GraphicsForm.pic_Hold_Up_F.Image
                End If
                If Sound = True Then
                    WAV_FileName = "button-pop.wav"
                    PlayWAVfile()
                End If
            Case "DealCards"
                MainForm.pic_DealCards.Image = GraphicsForm.pic_DealCards_Up.Image
                ' The raised image is set before Deal_Cards runs. The sound plays only after
                ' Deal_Cards returns.
                Deal_Cards()
                If Sound = True Then
                    WAV_FileName = "deal-draw.wav"
                    PlayWAVfile()
                End If
            Case "DrawCards"
                MainForm.pic_DrawCards.Image = GraphicsForm.pic_DrawCards_Up.Image
                Draw_Cards()
                If Sound = True Then
                    WAV_FileName = "deal-draw.wav"
                    PlayWAVfile()
                End If
            Case "BetOne"
                MainForm.pic_BetOne.Image = GraphicsForm.pic_BetOne_Up.Image
                ' Betting buttons play no sound here and only start Timer_Bet, which does the rest
                ' of the bet handling.
                MainForm.Timer_Bet.Enabled = True
            Case "MaxBet"
                MainForm.pic_MaxBet.Image = GraphicsForm.pic_MaxBet_Up.Image
                MainForm.Timer_Bet.Enabled = True
            Case "CV_Left"
                MainForm.pic_CV_Left.Image = GraphicsForm.pic_CV_Left_Up.Image
                ' Credit-value sounds need both NoSound to be false and Sound to be true. Hold,
                ' deal and draw sounds check Sound only.
                If Not NoSound Then
                    If Sound = True Then
                        WAV_FileName = "credit-value.wav"
                        PlayWAVfile()
                    End If
                End If
            Case "CV_Right"
                MainForm.pic_CV_Right.Image = GraphicsForm.pic_CV_Right_Up.Image
                If Not NoSound Then
                    If Sound = True Then
                        WAV_FileName = "credit-value.wav"
                        PlayWAVfile()
                    End If
                End If
        End Select
    End Sub

    'Reset the top scores file
    Public Sub ResetScoresToZero()
        ' Channel number 1 is fixed, so this fails if channel 1 is already open elsewhere. Output
        ' mode creates the file or empties an existing one, and the Data folder must exist.
        FileOpen(1, strPath & "/Data/topscore.dat", OpenMode.Output)

        ' Ten lines each write a zero score and an empty name, so the file holds ten
        ' comma-separated entries with quoted empty strings.
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")
        Write(1, 0) : Write(1, "")

        ' Closing channel 1 flushes the written entries and frees the number for later FileOpen
        ' calls.
        FileClose(1)
    End Sub

End Module
