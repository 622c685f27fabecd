' Animates a five-card poker hand and shows a one-time startup notice, all through Windows Forms
' timers. Each handler disables its own timer, does one step, and re-enables it to schedule the
' next step, so the shared counters I, K and L record how far each chain has got. Dealing runs
' from Timer_DealBacks (card backs) into Timer_DealUpCards (faces C01..C05). Drawing runs from
' Timer_DrawBacks into Timer_DrawCards (faces C06..C10 for unheld positions only) and then
' Timer_CheckHands. Each face goes through shared state: cTemp is set, LoadCards fills vTemp, Suit
' and CardForm.pic_Card, and the handler copies these into V1..V5, S1..S5 and the matching picture
' box.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Code on Monitoring System Timers "

    ''' <summary>
    ''' One-shot notice chosen by priority: Reinstalled wins and exits, then RegisteredNotice wins
    ''' and exits. Otherwise up to three independent messages (FreeOver, FirstGame, SecurityAlert)
    ''' can appear one after another before the screen is refreshed.
    ''' </summary>
    Private Sub Timer_PopUpNotice_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_PopUpNotice.Tick

        ' FORM_ON is just a local True, so a test such as Reinstalled = FORM_ON is simply the
        ' flag's own value.
        Dim FORM_ON As Boolean = True

        ' Disabling first makes the notice fire once per enable. A modal MsgBox still pumps
        ' messages, so a live timer could tick again and reopen the box while it is showing.
        Timer_PopUpNotice.Enabled = False
        If (Reinstalled = FORM_ON) Then
            MsgBox("A " & Chr(34) & "Security Protection Alert" & Chr(34) & " has been issued! " & NL & _
            "" & NL & _
            "You are entitled to install this software only once and " & NL & _
            "only on one (1) computer system. " & NL & _
            " " & NL & _
            "It appears that this non-registered version has been " & NL & _
            "previously installed on this computer system. " & NL & _
            " " & NL & _
            "If this information is incorrect or if you encountered " & NL & _
            "a problem during the installation or operation of this " & NL & _
            "program, contact customer support immediately and " & NL & _
            "provide full details of the problem experienced. " & NL & _
            " " & NL & _
            "Sorry, this software is being disabled because of the " & NL & _
            "information provided by Security Protection. ", MsgBoxStyle.Critical, "Critical Alert")
            ' Setting FreeOver here makes later code that reads FreeOver treat the program as past
            ' its trial. RefreshScreen is called now because the Exit Sub below skips the refresh
            ' at the end.
            FreeOver = True
            RefreshScreen()
            ' Leaving here keeps the trial, welcome and other alert messages from also appearing
            ' after this one.
            Exit Sub
        Else
            If (RegisteredNotice = FORM_ON) Then
                MsgBox("This software program has been preset to display a screen " & NL & _
                "layout of 800 x 600. If your screen display is currently set " & NL & _
                "to 1024 x 768 or more, please change our screen layout to " & NL & _
                "best match your screen display setting in Windows. " & NL & _
                " " & NL & _
                "This can be quickly accomplished by selecting Screen Size in " & NL & _
                "the Options menu and then selecting the 1024 x 768 option. " & NL & _
                "This won't have any effect on your current display settings. " & NL & _
                " " & NL & _
                "This change will provide you with enhanced screen graphics " & NL & _
                "and a more enjoyable gaming experience. " & NL & _
                " " & NL & _
                "Thank you for selecting Ultimate Video Poker. Enjoy! ", MsgBoxStyle.OkOnly, "Registered Version")
                ' Both flags are cleared so that enabling this timer again repeats neither this
                ' notice nor the trial welcome. This branch exits without calling RefreshScreen.
                RegisteredNotice = False
                FirstGame = False
                Exit Sub
            Else
                ' These three checks are separate Ifs, not an ElseIf chain. For example, with
                ' FreeOver and FirstGame both True the user sees the expiry box and then the
                ' welcome box.
                If (FreeOver = FORM_ON) Then
                    MsgBox("You have now played 1,000 hands and you must register " & NL & _
                    "Ultimate Video Poker to continue playing this fantastic " & NL & _
                    "game. Check the Help menu for additional information " & NL & _
                    "on how to register this program. ", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, "Free Trial Period Has Expired")
                End If

                If (FirstGame = FORM_ON) Then
                    MsgBox("During your free-trial period, you are entitled to play 1,000 " & NL & _
                "hands to determine if you would like to own a registered " & NL & _
                "version of this fasinating and addictive program. You will " & NL & _
                "find resgistration information in the Help menu above. " & NL & _
                " " & NL & _
                "This software program has been preset to display a screen " & NL & _
                "layout of 800 x 600. If your screen display is currently set " & NL & _
                "to 1024 x 768 or more, please change our screen layout to " & NL & _
                "best match your screen display setting in Windows. " & NL & _
                " " & NL & _
                "This can be quickly accomplished by selecting Screen Size in " & NL & _
                "the Options menu and then selecting the 1024 x 768 option. " & NL & _
                "This won't have any effect on your current display settings. " & NL & _
                " " & NL & _
                "This change will provide you with enhanced screen graphics " & NL & _
                "and a more enjoyable gaming experience. " & NL & _
                " " & NL & _
                "Thank you for selecting Ultimate Video Poker. Enjoy! ", MsgBoxStyle.OkOnly, "Non-Registered Version")
                    ' Clearing FirstGame limits the trial welcome to one showing. SecurityAlert
                    ' below is not cleared, so it would show again on any later enable.
                    FirstGame = False
                End If

                If (SecurityAlert = FORM_ON) Then
                    MsgBox("A " & Chr(34) & "Security Protection Alert" & Chr(34) & " has been issued! " & NL & _
                    "" & NL & _
                    "It appears that this registered version does not belong" & NL & _
                    "on this computer system. Please take a minute to review " & NL & _
                    "your License Agreement in Quick Action Help (F1). " & NL & _
                    " " & NL & _
                    "You are entitled to install this software on only one (1) " & NL & _
                    "computer system. It seems that this software has already " & NL & _
                    "been installed on another computer. If this information is " & NL & _
                    "incorrect, please contact customer support immediately " & NL & _
                    "and provide that department with your Name and your " & NL & _
                    "Key ID from your registration purchase confirmation. " & NL & _
                    " " & NL & _
                    "Sorry... this software is being disabled at this time due to " & NL & _
                    "the information that was provided by security protection. ", MsgBoxStyle.Critical, "Critical Alert")
                End If

            End If
        End If
        ' Reached only on the path where neither Reinstalled nor RegisteredNotice was set.
        RefreshScreen()
    End Sub

#End Region   'Code on Monitoring System Timers 

#Region " Code on Handing Cards Out "

    Private Sub Timer_DealBacks_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_DealBacks.Tick

        Timer_DealBacks.Enabled = False

        Select Case I
            Case 1
                ' CustomCardBack picks which staged back image on CardForm is shown. The same
                ' choice is repeated for every position here and in the draw handler.
                If CustomCardBack = False Then
                    MainForm.pic_Card_1.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_1.Image = CardForm.pic_CustomTemp.Image
                End If

                ' The sound only accompanies the step. The chain advances whether or not Sound is
                ' on.
                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                Timer_DealBacks.Enabled = True

            Case 2
                If CustomCardBack = False Then
                    MainForm.pic_Card_2.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_2.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                Timer_DealBacks.Enabled = True

            Case 3
                If CustomCardBack = False Then
                    MainForm.pic_Card_3.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_3.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                Timer_DealBacks.Enabled = True

            Case 4
                If CustomCardBack = False Then
                    MainForm.pic_Card_4.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_4.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                Timer_DealBacks.Enabled = True

            Case 5
                If CustomCardBack = False Then
                    MainForm.pic_Card_5.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_5.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                ' K must be reset before the face timer starts because it selects which position
                ' that timer flips first. This is the only place in the deal where K is set.
                K = 1
                Timer_DealUpCards.Enabled = True
        End Select
        I = I + 1

    End Sub

    ''' <summary>
    ''' Flips positions 1..5 face up, one per tick, using cards C01..C05 in that order. After the
    ''' fifth card it marks the hand ready for a draw and does not re-arm, which ends the deal chain
    ''' with K at 6.
    ''' </summary>
    Private Sub Timer_DealUpCards_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_DealUpCards.Tick

        Timer_DealUpCards.Enabled = False

        Select Case K
            Case 1
                ' The order matters: cTemp is LoadCards' input, and vTemp, Suit and
                ' CardForm.pic_Card.Image are read only after LoadCards has run. Reading them
                ' earlier would give the previous card's data.
                cTemp = C01
                LoadCards()
                V1 = vTemp
                S1 = Suit
                MainForm.pic_Card_1.Image = CardForm.pic_Card.Image
                ' The staging picture box is emptied after its image is taken, so it holds no face
                ' between loads.
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_1.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
                Timer_DealUpCards.Enabled = True

            Case 2
                cTemp = C02
                LoadCards()
                V2 = vTemp
                S2 = Suit
                MainForm.pic_Card_2.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_2.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
                Timer_DealUpCards.Enabled = True

            Case 3
                cTemp = C03
                LoadCards()
                V3 = vTemp
                S3 = Suit
                MainForm.pic_Card_3.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_3.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
                Timer_DealUpCards.Enabled = True

            Case 4
                cTemp = C04
                LoadCards()
                V4 = vTemp
                S4 = Suit
                MainForm.pic_Card_4.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_4.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
                Timer_DealUpCards.Enabled = True

            Case 5
                cTemp = C05
                LoadCards()
                V5 = vTemp
                S5 = Suit
                MainForm.pic_Card_5.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_5.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If

                ' These flags mark the deal as finished and the hand as still in play. The pulsar
                ' shows that the player may now hold cards and draw.
                Dealt = True
                DealFinished = True
                HandOver = False
                MainForm.pic_Draw_Pulsar.Visible = True
        End Select
        K = K + 1

    End Sub

#End Region   'Code on Handing Cards Out 

#Region " Code on Drawing Cards "

    ''' <summary>
    ''' Replaces each unheld card with a back. A held position moves L on and falls into the next If
    ''' in the same tick, so held cards cost no delay. For example, with Hold_1 and Hold_2 set and L
    ''' = 1, L goes 1→2→3, card 3 gets a back, the timer re-arms, and L becomes 4 for the next tick.
    ''' L must be 1 when this timer is first enabled.
    ''' </summary>
    Private Sub Timer_DrawBacks_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_DrawBacks.Tick

        Timer_DrawBacks.Enabled = False

        If L = 1 Then
            If Hold_1 = False Then
                If CustomCardBack = False Then
                    MainForm.pic_Card_1.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_1.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                ' While L is unchanged, no later block matches in this tick. The L = L + 1 at the
                ' bottom then moves to the next position.
                Timer_DrawBacks.Enabled = True
            Else
                L = 2
            End If
        End If
        If L = 2 Then
            If Hold_2 = False Then
                If CustomCardBack = False Then
                    MainForm.pic_Card_2.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_2.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                Timer_DrawBacks.Enabled = True
            Else
                L = 3
            End If
        End If
        If L = 3 Then
            If Hold_3 = False Then
                If CustomCardBack = False Then
                    MainForm.pic_Card_3.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_3.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                Timer_DrawBacks.Enabled = True
            Else
                L = 4
            End If
        End If
        If L = 4 Then
            If Hold_4 = False Then
                If CustomCardBack = False Then
                    MainForm.pic_Card_4.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_4.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
                Timer_DrawBacks.Enabled = True
            Else
                L = 5
            End If
        End If
        ' Position 5 always ends this chain, held or not. If all five cards are held, a single
        ' tick walks L from 1 to 5 and goes straight on to the draw.
        If L = 5 Then
            If Hold_5 = False Then
                If CustomCardBack = False Then
                    MainForm.pic_Card_5.Image = CardForm.pic_Temp.Image
                Else
                    MainForm.pic_Card_5.Image = CardForm.pic_CustomTemp.Image
                End If

                If Sound = True Then
                    WAV_FileName = "deal-back.wav"
                    PlayWAVfile()
                End If
            End If

            ' L is reset to 1 for the face-up pass, and Exit Sub skips the increment below so the
            ' reset value survives.
            L = 1
            ' The first face flips after 250 ms. Each DrawCards tick then sets the interval back
            ' to 450, so later flips come 450 ms apart.
            Timer_DrawCards.Interval = 250
            Timer_DrawCards.Enabled = True
            Exit Sub
        End If
        L = L + 1

    End Sub

    ''' <summary>
    ''' Flips new faces into unheld positions using the same fall-through walk over L as the backs.
    ''' Each replacement card is fixed to its position: position n gets card C05+n. For example,
    ''' holding cards 1 and 3 puts C07, C09 and C10 into positions 2, 4 and 5. After position 5 it
    ''' starts the hand check and leaves L at 6.
    ''' </summary>
    Private Sub Timer_DrawCards_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_DrawCards.Tick

        Timer_DrawCards.Enabled = False
        ' Setting the interval before any re-arm means every later tick in this chain waits 450
        ' ms, whatever value started the chain.
        Timer_DrawCards.Interval = 450

        If L = 1 Then
            If Hold_1 = False Then
                cTemp = C06
                LoadCards()
                V1 = vTemp
                S1 = Suit
                MainForm.pic_Card_1.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_1.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
                ' Re-arming only for an unheld card means only replaced cards take a tick.
                Timer_DrawCards.Enabled = True
            Else
                L = 2
            End If
        End If
        If L = 2 Then
            If Hold_2 = False Then
                cTemp = C07
                LoadCards()
                V2 = vTemp
                S2 = Suit
                MainForm.pic_Card_2.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_2.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
                Timer_DrawCards.Enabled = True
            Else
                L = 3
            End If
        End If
        If L = 3 Then
            If Hold_3 = False Then
                cTemp = C08
                LoadCards()
                V3 = vTemp
                S3 = Suit
                MainForm.pic_Card_3.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_3.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
                Timer_DrawCards.Enabled = True
            Else
                L = 4
            End If
        End If
        If L = 4 Then
            If Hold_4 = False Then
                cTemp = C09
                LoadCards()
                V4 = vTemp
                S4 = Suit
                MainForm.pic_Card_4.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_4.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
                Timer_DrawCards.Enabled = True
            Else
                L = 5
            End If
        End If
        If L = 5 Then
            If Hold_5 = False Then
                cTemp = C10
                LoadCards()
                V5 = vTemp
                S5 = Suit
                MainForm.pic_Card_5.Image = CardForm.pic_Card.Image
                CardForm.pic_Card.Image = Nothing
                MainForm.pic_Card_5.Visible = True

                If Sound = True Then
                    WAV_FileName = "flip-card.wav"
                    PlayWAVfile()
                End If
            End If
            ' The check runs through its own timer rather than a direct call, so evaluation waits
            ' one more interval after the last flip. This happens whether or not card 5 was held.
            Timer_CheckHands.Enabled = True
        End If
        L = L + 1

    End Sub

    ''' <summary>
    ''' One-shot wrapper: the timer is disabled before CheckHands runs, so the hand is evaluated
    ''' once per enable.
    ''' </summary>
    Private Sub Timer_CheckHands_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer_CheckHands.Tick

        Timer_CheckHands.Enabled = False
        CheckHands()

    End Sub

#End Region 'Code on Drawing Cards 

End Class
