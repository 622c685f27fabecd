Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    Private Sub Timer_Final_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer_Final.Tick
        'DESCRIPTION:   This timer procedure plays the sound for the result of the hand,
        '               shows any pending messages, and shows the deal pulsar again.
        Dim bTrue As Boolean = True
        ' Disabling first makes each hand's sound and messages run once. A message box runs its
        ' own message loop, so an enabled timer could tick again while it is open.
        Timer_Final.Enabled = False

        ' An empty Hand means no paying hand. Any value other than the three named ones gets the
        ' generic win sound.
        If Hand = "" Then
            'hand lost, so play lost sound
            If Sound = bTrue Then
                WAV_FileName = "lost.wav"
                PlayWAVfile()
            End If
        ElseIf Hand = "Jacks+" Then
            'jacks or better paid out, so play the pair sound
            If Sound = bTrue Then
                WAV_FileName = "win-pair.wav"
                PlayWAVfile()
            End If
        ElseIf Hand = "Royal" Then
            'royal won, so play the clap.wav file 
            If Sound = bTrue Then
                WAV_FileName = "clap.wav"
                PlayWAVfile()
            End If
        Else
            'play the win.wav file  
            If Sound = bTrue Then
                WAV_FileName = "win.wav"
                PlayWAVfile()
            End If
        End If

        ' The expired-trial warning takes precedence, so the top-scores notice never appears in
        ' the same tick.
        If FreeOver = bTrue Then
            MsgBox("You have now played 1,000 hands and you must register " & NL & "Ultimate Video Poker to continue playing this fantastic " & NL & "game. Check the Help menu for additional information " & NL & "on how to register this program. ", MsgBoxStyle.Exclamation, "Free Trial Period Has Expired")
        ElseIf MetRequirements = False AndAlso (Recap_TotalHandsPlayed >= 100 And IsWinner = bTrue) Then
            MsgBox("You have now met the requirements to add your Net  " & NL & "Winnings to the Top 10 Scores. Please note that you  " & NL & "are only allowed to do this once per machine played. " & NL & " " & NL & "Requirements: 100+ Hands and Net Winnings ", MsgBoxStyle.OKOnly, "Congratulations")
            MetRequirements = True
        End If

        'Show the PULSAR so that the user can click on it to deal again...
        MainForm.pic_Deal_Pulsar.Visible = True


    End Sub


End Class
