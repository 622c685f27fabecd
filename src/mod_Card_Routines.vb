''' <summary>
''' Runs one round of a five-card poker game on shared module-level state. ShuffleCards builds a
''' dash-separated string of the numbers 1 to 52 in random order, GetCardValues cuts the first ten
''' into C01 to C10, and LoadCards turns the number text in cTemp into vTemp, Suit and a picture on
''' CardForm. CheckHands runs the category checks in a fixed order; each check clears the shared
''' Hand and reports through its own string (Pairs, Trips, Straights, Flushes, Quads, Royals), and
''' CheckHands then combines those strings into Hand. HighlightPayouts reads Hand to pay, count and
''' colour the paytable on MainForm, and RefreshPayouts, RefreshHoldButtons and RemoveCards clear
''' the form when Deal_Cards starts the next round. Deal_Cards and Draw_Cards reset flags and
''' counters and then hand control to timers on MainForm.
''' </summary>
Module mod_Card_Routines
    ''' <summary>
    ''' Moves the marker picture pic_PH_Pulsar beside the paytable row named by Hand, or hides it
    ''' when Hand names no paying row; Display chooses between two layouts of the same rows.
    ''' </summary>
    Sub Display_PH_Pulsar()
        ' Rows sit 17 pixels apart and rise with the hand's rank: with Display = 1 the y runs from
        ' 194 for "Jacks+" to 58 for "Royal" (194 − 8 × 17 = 58), and the other layout uses the
        ' same steps shifted 87 pixels down, from 281 to 145.
        Select Case Hand
            Case "Jacks+"
                ' Display = 1 puts the marker at x = 123; every other Display value, not only 2,
                ' takes the Else branch with x = 235.
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 194)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 281)
                End If
                ' Visible is set after Location, so a hidden marker appears already placed at the
                ' new row.
                MainForm.pic_PH_Pulsar.Visible = True
            Case "2-Pairs"
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 177)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 264)
                End If
                MainForm.pic_PH_Pulsar.Visible = True
            Case "3-Kind"
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 160)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 247)
                End If
                MainForm.pic_PH_Pulsar.Visible = True
            Case "Straight"
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 143)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 230)
                End If
                MainForm.pic_PH_Pulsar.Visible = True
            Case "Flush"
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 126)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 213)
                End If
                MainForm.pic_PH_Pulsar.Visible = True
            Case "Full House"
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 109)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 196)
                End If
                MainForm.pic_PH_Pulsar.Visible = True
            Case "4-Kind"
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 92)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 179)
                End If
                MainForm.pic_PH_Pulsar.Visible = True
            Case "St-Flush"
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 75)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 162)
                End If
                MainForm.pic_PH_Pulsar.Visible = True
            ' Royal is the top row, so it gets the smallest y in each layout, 58 or 145.
            Case "Royal"
                If Display = 1 Then
                    MainForm.pic_PH_Pulsar.Location = New Point(123, 58)
                Else
                    MainForm.pic_PH_Pulsar.Location = New Point(235, 145)
                End If
                MainForm.pic_PH_Pulsar.Visible = True
            ' Any other Hand text, including "1-Pair", hides the marker; a Case matches only
            ' identical text, so a label spelled differently anywhere else lands here too.
            Case Else
                MainForm.pic_PH_Pulsar.Visible = False
        End Select
    End Sub

    ''' <summary>
    ''' Starts a deal: removes last round's payout highlights and paid amount, releases every hold,
    ''' blanks the five card pictures, and only then enables Timer_DealBacks.
    ''' </summary>
    Sub Deal_Cards()
        'Start dealing...
        RefreshPayouts()
        ' The paid amount is written as plain "$0", the same text the losing branch of
        ' HighlightPayouts writes.
        MainForm.lbl_AmountPaid.Text = "$0"
        RefreshHoldButtons()
        RemoveCards()
        I = 1
        ' The timer is enabled only after every reset above has run.
        MainForm.Timer_DealBacks.Enabled = True
    End Sub
    ''' <summary>
    ''' Ends the hand: clears DealStarted and DealFinished, sets L to 1 and starts Timer_DrawBacks,
    ''' then marks the round as over.
    ''' </summary>
    Sub Draw_Cards()
        DealStarted = False
        DealFinished = False
        L = 1
        MainForm.Timer_DrawBacks.Enabled = True
        ' BetMade and Dealt go False and HandOver True, so after this call the round state says no
        ' bet is standing and no hand is out.
        BetMade = False
        Dealt = False
        HandOver = True
    End Sub
    ''' <summary>
    ''' Classifies V1–V5 and S1–S5 into one Hand label and passes it on to HighlightPayouts. Each
    ''' check clears Hand on entry and leaves its finding in its own string, so after the last check
    ''' Hand is empty and is rebuilt from those strings alone.
    ''' </summary>
    Sub CheckHands()
        'Check for high value winning hands...
        Check_Pairs()
        ' Check_Pairs puts back any 1 it raised to 14 before returning, so the checks that follow
        ' start from the original values.
        Check_3_Kind()
        Check_Straight()
        Check_Flush()
        Check_4_Kind()
        ' Check_Royal_Flush reads Straights and Flushes, so it must stay after Check_Straight and
        ' Check_Flush.
        Check_Royal_Flush()
        ' A pair below the game's threshold gets no label, so the round falls to the losing branch
        ' of HighlightPayouts.
        If Pairs = "1-Pair" Then Hand = ""
        ' The tests below go in rising payout order and none stops early, so the last true one
        ' decides Hand; a flush that is also a straight passes the Straight, Flush and St-Flush
        ' tests and ends as "St-Flush".
        If Pairs = "Jacks+" Then Hand = "Jacks+"
        If Pairs = "2-Pairs" Then Hand = "2-Pairs"
        ' Trips overrides any pair label, "2-Pairs" included; the full-house test further down
        ' decides whether both hold.
        If Trips = "3-Kind" Then Hand = "3-Kind"
        If Straights = "Straight" Then Hand = "Straight"
        ' A flush that also holds a pair ends as "Flush", because this test follows the pair
        ' tests.
        If Flushes = "Flush" Then Hand = "Flush"
        ' Example: values 5, 5, 5, 9, 9 give Pairs = "2-Pairs" (the first pair found, V1 = V2,
        ' plus the 9s among the other three) and Trips = "3-Kind", so both halves hold and Hand
        ' becomes "Full House".
        If Pairs = "2-Pairs" And Trips = "3-Kind" Then Hand = "Full House"
        ' Four equal values also yield Pairs "2-Pairs" and Trips "3-Kind", since the pair search
        ' finds a second pair in the remaining three values; this test replaces the "Full House"
        ' that produced.
        If Quads = "4-Kind" Then Hand = "4-Kind"
        ' St-Flush needs only the two flags; a royal also meets them and is raised by the next
        ' test.
        If Straights = "Straight" And Flushes = "Flush" Then Hand = "St-Flush"
        If Royals = "Royal" Then Hand = "Royal"
        ' HighlightPayouts reads Hand, so the label must be final before this call.
        HighlightPayouts()
    End Sub
    ''' <summary>
    ''' Sets Pairs to "1-Pair", "Jacks+", "2-Pairs" or empty by dispatching on GameType to one of
    ''' four searches that differ only in the minimum value a pair needs for "Jacks+", and leaves
    ''' Hand holding the same text as Pairs.
    ''' </summary>
    Sub Check_Pairs()
        ' Both start empty, so a hand with no pair, or a GameType outside 1 to 4, ends with Pairs
        ' empty.
        Hand = ""
        Pairs = ""
        ' A 1 is raised to 14 for the search so that it counts above 13 and always meets the
        ' threshold; the values are put back after the search.
        If V1 = 1 Then V1 = 14
        If V2 = 1 Then V2 = 14
        If V3 = 1 Then V3 = 14
        If V4 = 1 Then V4 = 14
        If V5 = 1 Then V5 = 14
        ' GameType 1 to 4 selects thresholds 10, 11, 12 and 13; any other GameType runs no search,
        ' so no pair pays.
        Select Case GameType
            Case 1
                Check_Pairs_for_Tens()
            Case 2
                Check_Pairs_for_Jacks()
            Case 3
                Check_Pairs_for_Queens()
            Case 4
                Check_Pairs_for_Kings()
        End Select
        ' Restoring the 1s here means Check_3_Kind, Check_Straight and the rest see the original
        ' values; Check_Straight and Check_Royal_Flush do their own raising.
        If V1 = 14 Then V1 = 1
        If V2 = 14 Then V2 = 1
        If V3 = 14 Then V3 = 1
        If V4 = 14 Then V4 = 1
        If V5 = 14 Then V5 = 1
        ' The result is copied out because every later check resets Hand.
        Pairs = Hand
    End Sub
    ''' <summary>
    ''' Looks for the first equal pair in the order V1 = V2, V1 = V3, and so on to V4 = V5, and
    ''' handles only that pair. It is labelled "Jacks+" when its value is at least 10, otherwise
    ''' "1-Pair"; a second equal pair among the other three values then relabels it "2-Pairs"
    ''' whatever the values.
    ''' </summary>
    Sub Check_Pairs_for_Tens()
        ' Example: 10, 10, 4, 8, 2 matches here, the 10s meet the threshold and none of 4, 8, 2
        ' match each other, so Hand = "Jacks+".
        If V1 = V2 Then
            Hand = "1-Pair"
            If V1 = V2 And V1 >= 10 Then Hand = "Jacks+"
            ' Three equal values do not reach "2-Pairs" here: for 7, 7, 7, 2, 9 the other three
            ' are 7, 2, 9 with no pair, so the label stays a one-pair label and Check_3_Kind
            ' supplies the rest.
            If V3 = V4 Or V3 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            ' Leaving at the first pair stops a later match from overwriting the label; a second
            ' pair has already been checked inside this block.
            Exit Sub
        End If
        ' Tried only after V1 = V2 fails: for 4, 9, 4, 9, 2 this block finds the 4s (below 10, so
        ' "1-Pair") and the other three 9, 9, 2 turn it into "2-Pairs".
        If V1 = V3 Then
            Hand = "1-Pair"
            If V1 = V3 And V1 >= 10 Then Hand = "Jacks+"
            If V2 = V4 Or V2 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V4 Then
            Hand = "1-Pair"
            If V1 = V4 And V1 >= 10 Then Hand = "Jacks+"
            If V2 = V3 Or V2 = V5 Or V3 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V5 Then
            Hand = "1-Pair"
            If V1 = V5 And V1 >= 10 Then Hand = "Jacks+"
            If V2 = V3 Or V2 = V4 Or V3 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V3 Then
            Hand = "1-Pair"
            If V2 = V3 And V2 >= 10 Then Hand = "Jacks+"
            If V1 = V4 Or V1 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V4 Then
            Hand = "1-Pair"
            If V2 = V4 And V2 >= 10 Then Hand = "Jacks+"
            If V1 = V3 Or V1 = V5 Or V3 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V5 Then
            Hand = "1-Pair"
            If V2 = V5 And V2 >= 10 Then Hand = "Jacks+"
            If V1 = V3 Or V1 = V4 Or V3 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V3 = V4 Then
            Hand = "1-Pair"
            If V3 = V4 And V3 >= 10 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V5 Or V2 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V3 = V5 Then
            Hand = "1-Pair"
            If V3 = V5 And V3 >= 10 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V4 Or V2 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        ' The last pairing; when it also fails, Hand stays empty as Check_Pairs left it.
        If V4 = V5 Then
            Hand = "1-Pair"
            If V4 = V5 And V4 >= 10 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V3 Or V2 = V3 Then Hand = "2-Pairs"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The same search as Check_Pairs_for_Tens with threshold 11: 10, 10, 3, 6, 8 gives "1-Pair",
    ''' while 11, 11, 3, 6, 8 gives "Jacks+".
    ''' </summary>
    Sub Check_Pairs_for_Jacks()
        ' Example: 1, 1, 6, 8, 3 arrive here as 14, 14, 6, 8, 3, so the pair passes the threshold
        ' of 11 and Hand = "Jacks+".
        If V1 = V2 Then
            Hand = "1-Pair"
            If V1 = V2 And V1 >= 11 Then Hand = "Jacks+"
            If V3 = V4 Or V3 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V3 Then
            Hand = "1-Pair"
            If V1 = V3 And V1 >= 11 Then Hand = "Jacks+"
            If V2 = V4 Or V2 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V4 Then
            Hand = "1-Pair"
            If V1 = V4 And V1 >= 11 Then Hand = "Jacks+"
            If V2 = V3 Or V2 = V5 Or V3 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V5 Then
            Hand = "1-Pair"
            If V1 = V5 And V1 >= 11 Then Hand = "Jacks+"
            If V2 = V3 Or V2 = V4 Or V3 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V3 Then
            Hand = "1-Pair"
            If V2 = V3 And V2 >= 11 Then Hand = "Jacks+"
            If V1 = V4 Or V1 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V4 Then
            Hand = "1-Pair"
            If V2 = V4 And V2 >= 11 Then Hand = "Jacks+"
            If V1 = V3 Or V1 = V5 Or V3 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V5 Then
            Hand = "1-Pair"
            If V2 = V5 And V2 >= 11 Then Hand = "Jacks+"
            If V1 = V3 Or V1 = V4 Or V3 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V3 = V4 Then
            Hand = "1-Pair"
            If V3 = V4 And V3 >= 11 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V5 Or V2 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V3 = V5 Then
            Hand = "1-Pair"
            If V3 = V5 And V3 >= 11 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V4 Or V2 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        ' "2-Pairs" ignores the threshold, so two low pairs such as 2s and 3s still get that label
        ' under every GameType.
        If V4 = V5 Then
            Hand = "1-Pair"
            If V4 = V5 And V4 >= 11 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V3 Or V2 = V3 Then Hand = "2-Pairs"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The same search with threshold 12: a pair of 11s is "1-Pair" and pays nothing, while a pair
    ''' of 12s, 13s or 1s (seen as 14) is "Jacks+".
    ''' </summary>
    Sub Check_Pairs_for_Queens()
        ' Example: 11, 11, 5, 7, 9 passes the equality test but fails 11 >= 12, and the other
        ' three hold no pair, so Hand = "1-Pair".
        If V1 = V2 Then
            Hand = "1-Pair"
            If V1 = V2 And V1 >= 12 Then Hand = "Jacks+"
            If V3 = V4 Or V3 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V3 Then
            Hand = "1-Pair"
            If V1 = V3 And V1 >= 12 Then Hand = "Jacks+"
            If V2 = V4 Or V2 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V4 Then
            Hand = "1-Pair"
            If V1 = V4 And V1 >= 12 Then Hand = "Jacks+"
            If V2 = V3 Or V2 = V5 Or V3 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V5 Then
            Hand = "1-Pair"
            If V1 = V5 And V1 >= 12 Then Hand = "Jacks+"
            If V2 = V3 Or V2 = V4 Or V3 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V3 Then
            Hand = "1-Pair"
            If V2 = V3 And V2 >= 12 Then Hand = "Jacks+"
            If V1 = V4 Or V1 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V4 Then
            Hand = "1-Pair"
            If V2 = V4 And V2 >= 12 Then Hand = "Jacks+"
            If V1 = V3 Or V1 = V5 Or V3 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V5 Then
            Hand = "1-Pair"
            If V2 = V5 And V2 >= 12 Then Hand = "Jacks+"
            If V1 = V3 Or V1 = V4 Or V3 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V3 = V4 Then
            Hand = "1-Pair"
            If V3 = V4 And V3 >= 12 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V5 Or V2 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V3 = V5 Then
            Hand = "1-Pair"
            If V3 = V5 And V3 >= 12 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V4 Or V2 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V4 = V5 Then
            Hand = "1-Pair"
            If V4 = V5 And V4 >= 12 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V3 Or V2 = V3 Then Hand = "2-Pairs"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' The same search with threshold 13: only pairs of 13s and of 1s (seen as 14) reach "Jacks+".
    ''' </summary>
    Sub Check_Pairs_for_Kings()
        ' Example: 12, 12, 1, 4, 6 keeps "1-Pair" here although the same values give "Jacks+"
        ' under the Queens and lower searches.
        If V1 = V2 Then
            Hand = "1-Pair"
            If V1 = V2 And V1 >= 13 Then Hand = "Jacks+"
            If V3 = V4 Or V3 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V3 Then
            Hand = "1-Pair"
            If V1 = V3 And V1 >= 13 Then Hand = "Jacks+"
            If V2 = V4 Or V2 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V4 Then
            Hand = "1-Pair"
            If V1 = V4 And V1 >= 13 Then Hand = "Jacks+"
            If V2 = V3 Or V2 = V5 Or V3 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V1 = V5 Then
            Hand = "1-Pair"
            If V1 = V5 And V1 >= 13 Then Hand = "Jacks+"
            If V2 = V3 Or V2 = V4 Or V3 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V3 Then
            Hand = "1-Pair"
            If V2 = V3 And V2 >= 13 Then Hand = "Jacks+"
            If V1 = V4 Or V1 = V5 Or V4 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V4 Then
            Hand = "1-Pair"
            If V2 = V4 And V2 >= 13 Then Hand = "Jacks+"
            If V1 = V3 Or V1 = V5 Or V3 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V2 = V5 Then
            Hand = "1-Pair"
            If V2 = V5 And V2 >= 13 Then Hand = "Jacks+"
            If V1 = V3 Or V1 = V4 Or V3 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V3 = V4 Then
            Hand = "1-Pair"
            If V3 = V4 And V3 >= 13 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V5 Or V2 = V5 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V3 = V5 Then
            Hand = "1-Pair"
            If V3 = V5 And V3 >= 13 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V4 Or V2 = V4 Then Hand = "2-Pairs"
            Exit Sub
        End If
        If V4 = V5 Then
            Hand = "1-Pair"
            If V4 = V5 And V4 >= 13 Then Hand = "Jacks+"
            If V1 = V2 Or V1 = V3 Or V2 = V3 Then Hand = "2-Pairs"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Sets Trips to "3-Kind" when any three of V1–V5 are equal, testing one value against two
    ''' others at a time and stopping at the first match; four equal values match as well. Hand is
    ''' cleared but never written.
    ''' </summary>
    Sub Check_3_Kind()
        Hand = ""
        Trips = ""
        ' Values are compared as they come in; a 1 stays 1 here, which does not change the outcome
        ' because only equality is tested.
        If V1 = V2 And V1 = V3 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V1 = V2 And V1 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V1 = V2 And V1 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V1 = V3 And V1 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V1 = V3 And V1 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V1 = V4 And V1 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        ' The tests anchored on V2 and later repeat sets already tried above, so the result
        ' depends only on whether some three values are equal, not on which test finds them.
        If V2 = V1 And V2 = V3 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V2 = V1 And V2 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V2 = V1 And V2 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V2 = V3 And V2 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V2 = V3 And V2 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V2 = V4 And V2 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V3 = V1 And V3 = V2 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V3 = V1 And V3 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V3 = V1 And V3 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V3 = V2 And V3 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V3 = V2 And V3 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V3 = V4 And V3 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V4 = V1 And V4 = V2 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V4 = V1 And V4 = V3 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V4 = V1 And V4 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V4 = V2 And V4 = V3 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V4 = V2 And V4 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V4 = V3 And V4 = V5 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V5 = V1 And V5 = V2 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V5 = V1 And V5 = V3 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V5 = V1 And V5 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V5 = V2 And V5 = V3 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V5 = V2 And V5 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
        If V5 = V3 And V5 = V4 Then
            Trips = "3-Kind"
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Sets Straights to "Straight" when V1–V5 hold five consecutive values. Every ordering of the
    ''' five positions is tested as a chain a + 1 = b, b + 1 = c, c + 1 = d, d + 1 = e, and two
    ''' passes let a 1 count either below 2 or above 13.
    ''' </summary>
    Sub Check_Straight()
        ' Both outputs start empty, so a hand with no run leaves Straights empty.
        Hand = ""
        Straights = ""
        If Hand = "1-Pair" Or Hand = "Jacks+" Or Hand = "2-Pairs" Or Hand = "3-Kind" Then Exit Sub
        ' Pass 1 tests the values as given, so 1, 2, 3, 4, 5 in any order passes; pass 2 raises
        ' each 1 to 14, so 10, 11, 12, 13, 1 passes instead.
        For iPass As Int16 = 1 To 2
            If iPass = 2 Then
                If V1 = 1 Then V1 = 14
                If V2 = 1 Then V2 = 14
                If V3 = 1 Then V3 = 14
                If V4 = 1 Then V4 = 14
                If V5 = 1 Then V5 = 14
            End If
            ' Each test needs four +1 steps, which also rules out any repeated value; the first
            ' success sets Hand, and Exit For leaves the pass loop, so pass 2 is skipped after a
            ' pass-1 match.
            If V1 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V5 Then Hand = "Straight" : Exit For
            If V1 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V4 Then Hand = "Straight" : Exit For
            If V1 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V5 Then Hand = "Straight" : Exit For
            If V1 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V3 Then Hand = "Straight" : Exit For
            If V1 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V4 Then Hand = "Straight" : Exit For
            If V1 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V3 Then Hand = "Straight" : Exit For
            If V1 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V5 Then Hand = "Straight" : Exit For
            If V1 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V2 Then Hand = "Straight" : Exit For
            If V1 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V4 Then Hand = "Straight" : Exit For
            If V1 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V5 Then Hand = "Straight" : Exit For
            If V1 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V2 Then Hand = "Straight" : Exit For
            If V1 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V4 Then Hand = "Straight" : Exit For
            If V1 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V2 Then Hand = "Straight" : Exit For
            If V1 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V5 Then Hand = "Straight" : Exit For
            If V1 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V3 Then Hand = "Straight" : Exit For
            If V1 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V5 Then Hand = "Straight" : Exit For
            If V1 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V2 Then Hand = "Straight" : Exit For
            If V1 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V3 Then Hand = "Straight" : Exit For
            If V1 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V2 Then Hand = "Straight" : Exit For
            If V1 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V4 Then Hand = "Straight" : Exit For
            If V1 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V3 Then Hand = "Straight" : Exit For
            If V1 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V4 Then Hand = "Straight" : Exit For
            If V1 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V2 Then Hand = "Straight" : Exit For
            If V1 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V3 Then Hand = "Straight" : Exit For
            If V1 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V2 Then Hand = "Straight" : Exit For
            If V2 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V5 Then Hand = "Straight" : Exit For
            If V2 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V4 Then Hand = "Straight" : Exit For
            If V2 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V5 Then Hand = "Straight" : Exit For
            If V2 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V3 Then Hand = "Straight" : Exit For
            If V2 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V4 Then Hand = "Straight" : Exit For
            If V2 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V3 Then Hand = "Straight" : Exit For
            If V2 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V5 Then Hand = "Straight" : Exit For
            If V2 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V4 Then Hand = "Straight" : Exit For
            If V2 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V5 Then Hand = "Straight" : Exit For
            If V2 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V1 Then Hand = "Straight" : Exit For
            If V2 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V4 Then Hand = "Straight" : Exit For
            If V2 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V1 Then Hand = "Straight" : Exit For
            If V2 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V5 Then Hand = "Straight" : Exit For
            If V2 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V3 Then Hand = "Straight" : Exit For
            If V2 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V5 Then Hand = "Straight" : Exit For
            If V2 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V1 Then Hand = "Straight" : Exit For
            If V2 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V3 Then Hand = "Straight" : Exit For
            If V2 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V1 Then Hand = "Straight" : Exit For
            If V2 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V4 Then Hand = "Straight" : Exit For
            If V2 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V3 Then Hand = "Straight" : Exit For
            If V2 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V4 Then Hand = "Straight" : Exit For
            If V2 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V1 Then Hand = "Straight" : Exit For
            If V2 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V1 Then Hand = "Straight" : Exit For
            If V2 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V3 Then Hand = "Straight" : Exit For
            If V3 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V5 Then Hand = "Straight" : Exit For
            If V3 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V4 Then Hand = "Straight" : Exit For
            If V3 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V5 Then Hand = "Straight" : Exit For
            If V3 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V2 Then Hand = "Straight" : Exit For
            If V3 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V4 Then Hand = "Straight" : Exit For
            If V3 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V2 Then Hand = "Straight" : Exit For
            If V3 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V5 Then Hand = "Straight" : Exit For
            If V3 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V4 Then Hand = "Straight" : Exit For
            If V3 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V5 Then Hand = "Straight" : Exit For
            If V3 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V1 Then Hand = "Straight" : Exit For
            If V3 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V4 Then Hand = "Straight" : Exit For
            If V3 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V1 Then Hand = "Straight" : Exit For
            If V3 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V5 Then Hand = "Straight" : Exit For
            If V3 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V2 Then Hand = "Straight" : Exit For
            If V3 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V5 Then Hand = "Straight" : Exit For
            If V3 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V1 Then Hand = "Straight" : Exit For
            If V3 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V2 Then Hand = "Straight" : Exit For
            If V3 + 1 = V4 And V4 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V1 Then Hand = "Straight" : Exit For
            If V3 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V4 Then Hand = "Straight" : Exit For
            If V3 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V2 Then Hand = "Straight" : Exit For
            If V3 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V4 Then Hand = "Straight" : Exit For
            If V3 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V1 Then Hand = "Straight" : Exit For
            ' Worked example for V1–V5 = 13, 1, 10, 12, 11: pass 1 fails because nothing can
            ' follow 13; pass 2 makes V2 14, and this test walks V3 10, V5 11, V4 12, V1 13, V2
            ' 14, so Hand becomes "Straight".
            If V3 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V2 Then Hand = "Straight" : Exit For
            If V3 + 1 = V5 And V5 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V1 Then Hand = "Straight" : Exit For
            If V4 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V5 Then Hand = "Straight" : Exit For
            If V4 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V3 Then Hand = "Straight" : Exit For
            If V4 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V5 Then Hand = "Straight" : Exit For
            If V4 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V2 Then Hand = "Straight" : Exit For
            If V4 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V3 Then Hand = "Straight" : Exit For
            If V4 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V2 Then Hand = "Straight" : Exit For
            If V4 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V5 Then Hand = "Straight" : Exit For
            If V4 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V3 Then Hand = "Straight" : Exit For
            If V4 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V5 Then Hand = "Straight" : Exit For
            If V4 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V1 Then Hand = "Straight" : Exit For
            If V4 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V3 Then Hand = "Straight" : Exit For
            If V4 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V1 Then Hand = "Straight" : Exit For
            If V4 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V5 Then Hand = "Straight" : Exit For
            If V4 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V5 And V5 + 1 = V2 Then Hand = "Straight" : Exit For
            If V4 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V5 Then Hand = "Straight" : Exit For
            If V4 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V5 And V5 + 1 = V1 Then Hand = "Straight" : Exit For
            If V4 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V2 Then Hand = "Straight" : Exit For
            If V4 + 1 = V3 And V3 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V1 Then Hand = "Straight" : Exit For
            If V4 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V3 Then Hand = "Straight" : Exit For
            If V4 + 1 = V5 And V5 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V2 Then Hand = "Straight" : Exit For
            If V4 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V3 Then Hand = "Straight" : Exit For
            If V4 + 1 = V5 And V5 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V1 Then Hand = "Straight" : Exit For
            If V4 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V2 Then Hand = "Straight" : Exit For
            If V4 + 1 = V5 And V5 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V1 Then Hand = "Straight" : Exit For
            If V5 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V4 Then Hand = "Straight" : Exit For
            If V5 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V3 Then Hand = "Straight" : Exit For
            If V5 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V4 Then Hand = "Straight" : Exit For
            If V5 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V2 Then Hand = "Straight" : Exit For
            If V5 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V3 Then Hand = "Straight" : Exit For
            If V5 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V2 Then Hand = "Straight" : Exit For
            If V5 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V4 Then Hand = "Straight" : Exit For
            If V5 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V3 Then Hand = "Straight" : Exit For
            If V5 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V4 Then Hand = "Straight" : Exit For
            If V5 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V1 Then Hand = "Straight" : Exit For
            If V5 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V3 Then Hand = "Straight" : Exit For
            If V5 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V1 Then Hand = "Straight" : Exit For
            If V5 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V4 Then Hand = "Straight" : Exit For
            If V5 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V4 And V4 + 1 = V2 Then Hand = "Straight" : Exit For
            If V5 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V4 Then Hand = "Straight" : Exit For
            If V5 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V4 And V4 + 1 = V1 Then Hand = "Straight" : Exit For
            If V5 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V2 Then Hand = "Straight" : Exit For
            If V5 + 1 = V3 And V3 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V1 Then Hand = "Straight" : Exit For
            If V5 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V2 And V2 + 1 = V3 Then Hand = "Straight" : Exit For
            If V5 + 1 = V4 And V4 + 1 = V1 And V1 + 1 = V3 And V3 + 1 = V2 Then Hand = "Straight" : Exit For
            If V5 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V1 And V1 + 1 = V3 Then Hand = "Straight" : Exit For
            If V5 + 1 = V4 And V4 + 1 = V2 And V2 + 1 = V3 And V3 + 1 = V1 Then Hand = "Straight" : Exit For
            If V5 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V1 And V1 + 1 = V2 Then Hand = "Straight" : Exit For
            If V5 + 1 = V4 And V4 + 1 = V3 And V3 + 1 = V2 And V2 + 1 = V1 Then Hand = "Straight" : Exit For
        Next
        ' Undoes pass 2's raising; when the values coming in are at most 13, a 14 can only come
        ' from that pass, so the original values return.
        If V1 = 14 Then V1 = 1
        If V2 = 14 Then V2 = 1
        If V3 = 14 Then V3 = 1
        If V4 = 14 Then V4 = 1
        If V5 = 14 Then V5 = 1
        ' Copied out because the next check resets Hand.
        Straights = Hand
    End Sub
    ''' <summary>
    ''' Sets Flushes to "Flush" when S1 through S5 are all equal, and otherwise leaves it empty;
    ''' Hand is cleared but this method never writes it.
    ''' </summary>
    Sub Check_Flush()
        Hand = ""
        Flushes = ""
        ' Only equality is tested, so whatever S1–S5 hold, five equal entries make a flush.
        If S1 = S2 And S1 = S3 And S1 = S4 And S1 = S5 Then Flushes = "Flush"
    End Sub
    ''' <summary>
    ''' Sets Quads to "4-Kind" when any four of V1–V5 are equal, stopping at the first matching set;
    ''' Hand is cleared but not written.
    ''' </summary>
    Sub Check_4_Kind()
        Hand = ""
        Quads = ""
        ' Each of the five ways to pick four positions out of five appears at least once below, so
        ' any four equal values are found.
        If V1 = V2 And V1 = V3 And V1 = V4 Then Quads = "4-Kind" : Exit Sub
        If V1 = V2 And V1 = V3 And V1 = V5 Then Quads = "4-Kind" : Exit Sub
        If V1 = V3 And V1 = V4 And V1 = V5 Then Quads = "4-Kind" : Exit Sub
        If V2 = V1 And V2 = V3 And V2 = V4 Then Quads = "4-Kind" : Exit Sub
        If V2 = V1 And V2 = V3 And V2 = V5 Then Quads = "4-Kind" : Exit Sub
        If V2 = V3 And V2 = V4 And V2 = V5 Then Quads = "4-Kind" : Exit Sub
        If V3 = V1 And V3 = V2 And V3 = V4 Then Quads = "4-Kind" : Exit Sub
        If V3 = V1 And V3 = V2 And V3 = V5 Then Quads = "4-Kind" : Exit Sub
        If V3 = V2 And V3 = V4 And V3 = V5 Then Quads = "4-Kind" : Exit Sub
        If V4 = V1 And V4 = V2 And V4 = V3 Then Quads = "4-Kind" : Exit Sub
        If V4 = V1 And V4 = V2 And V4 = V5 Then Quads = "4-Kind" : Exit Sub
        If V4 = V2 And V4 = V3 And V4 = V5 Then Quads = "4-Kind" : Exit Sub
        If V5 = V1 And V5 = V2 And V5 = V3 Then Quads = "4-Kind" : Exit Sub
        If V5 = V1 And V5 = V2 And V5 = V4 Then Quads = "4-Kind" : Exit Sub
        If V5 = V2 And V5 = V3 And V5 = V4 Then Quads = "4-Kind" : Exit Sub
    End Sub
    ''' <summary>
    ''' Sets Royals to "Royal" only when Check_Straight and Check_Flush have already reported a
    ''' straight and a flush and all five values are at least 10 once each 1 is raised to 14.
    ''' </summary>
    Sub Check_Royal_Flush()
        Hand = ""
        Royals = ""
        ' Depends on results from earlier checks, so CheckHands must call this after
        ' Check_Straight and Check_Flush.
        If Straights <> "Straight" Or Flushes <> "Flush" Then Exit Sub
        ' Unlike Check_Pairs and Check_Straight, nothing below turns 14 back into 1, so once this
        ' point is reached any 1 in V1–V5 stays 14 after the method returns.
        If V1 = 1 Then V1 = 14
        If V2 = 1 Then V2 = 14
        If V3 = 1 Then V3 = 14
        If V4 = 1 Then V4 = 14
        If V5 = 1 Then V5 = 14
        ' A run of five consecutive values with none under 10 can only be 10 to 14, so these tests
        ' separate it from lower runs: 9, 10, 11, 12, 13 stops at the 9.
        If V1 < 10 Then Exit Sub
        If V2 < 10 Then Exit Sub
        If V3 < 10 Then Exit Sub
        If V4 < 10 Then Exit Sub
        If V5 < 10 Then Exit Sub
        ' Example: 12, 1, 10, 13, 11 with equal suits gives the 1 as 14, no value under 10, so
        ' Royals = "Royal".
        Royals = "Royal"
    End Sub
    ''' <summary>
    ''' Prepares a fresh deck; ShuffleCards must run first because GetCardValues parses the
    ''' strAllCards string it builds.
    ''' </summary>
    Sub GetCardsReady()
        ShuffleCards()
        GetCardValues()
    End Sub
    ''' <summary>
    ''' Clears the five card pictures on MainForm so none from the last round stays on screen.
    ''' </summary>
    Sub RemoveCards()
        MainForm.pic_Card_1.Image = Nothing
        MainForm.pic_Card_2.Image = Nothing
        MainForm.pic_Card_3.Image = Nothing
        MainForm.pic_Card_4.Image = Nothing
        MainForm.pic_Card_5.Image = Nothing
    End Sub
    ''' <summary>
    ''' Releases all five holds and puts the pic_Hold_Up_F picture on each hold button; Deal_Cards
    ''' calls it so no hold carries into a new deal.
    ''' </summary>
    Sub RefreshHoldButtons()
        'Hide Holds...
        Hold_1 = False : MainForm.pic_Hold_1.Image = GraphicsForm.pic_Hold_Up_F.Image
        Hold_2 = False : MainForm.pic_Hold_2.Image = GraphicsForm.pic_Hold_Up_F.Image
        Hold_3 = False : MainForm.pic_Hold_3.Image = GraphicsForm.pic_Hold_Up_F.Image
        Hold_4 = False : MainForm.pic_Hold_4.Image = GraphicsForm.pic_Hold_Up_F.Image
        Hold_5 = False : MainForm.pic_Hold_5.Image = GraphicsForm.pic_Hold_Up_F.Image
    End Sub
    ''' <summary>
    ''' Produces strAllCards: the numbers 1 to 52, each once, in random order, each followed by a
    ''' dash. Numbers are drawn with Rnd, any already used number is drawn again, and the results
    ''' are joined into one string and trimmed.
    ''' </summary>
    Sub ShuffleCards()
        'Shuffle the deck...
        Randomize()
        ' The module-level counters and work strings are cleared so nothing from an earlier call
        ' leaks into the new string.
        I = 0
        J = 0
        strAllCards = ""
        strChar = ""
        strTemp = ""
        ' Both arrays have indexes 0 to 54; only 1 to 52 are filled, so slots 0, 53 and 54 stay 0
        ' and appear in the joined string until it is trimmed.
        Dim arrCards(54) As Integer
        Dim arrFlags(54) As Integer

        'Start with a random number...
        I = Int(Rnd() * 52 + 1)
        ' J is the next slot of arrCards to fill, running from 1 to 52.
        J = 1

        ' Each pass stores one unused number; the loop ends once slot 52 is filled and J reaches
        ' 53.
        Do
            'Pick again while the number is a duplicate...
            Do While arrFlags(I) = 1
                ' Int(Rnd() * 52 + 1) yields 1 to 52 because Rnd returns values from 0 up to but
                ' not including 1; as fewer numbers remain unused, the last slots can take many
                ' draws.
                I = Int(Rnd() * 52 + 1)
            Loop
            'Did not find a duplicate so save the number...
            arrFlags(I) = 1
            ' arrFlags marks the number as used before the next draw, so it cannot be stored
            ' twice.
            arrCards(J) = I
            J += 1
        Loop While J <= 52
        ' The join covers all 55 slots, so strTemp starts with "-0" and ends with "-0-0" around
        ' the 52 numbers.
        For I = 0 To 54
            strChar = arrCards(I)
            strTemp = strTemp & "-" & strChar
        Next
        ' The 52 numbers are 9 one-digit and 43 two-digit numbers plus 52 dashes, 147 characters,
        ' so strTemp is 2 + 147 + 4 = 153 long; keeping the left 150 drops "0-0" from the end.
        strTemp = Left(strTemp, 150)
        ' Keeping the right 147 then drops the leading "-0-", leaving text such as "37-5-12-...-"
        ' in which every number is followed by a dash.
        strAllCards = Right(strTemp, 147)
    End Sub
    ''' <summary>
    ''' Reads strAllCards left to right and stores the first ten numbers as text in C01 to C10,
    ''' gathering digits until a dash closes each number.
    ''' </summary>
    Sub GetCardValues()
        'Only need the first 10 cards...
        Dim iFound As Short = 1
        ' strTemp is shared with ShuffleCards and is cleared here so its old contents do not
        ' prefix the first number.
        strTemp = ""
        ' 147 is the length ShuffleCards gives strAllCards; since every number is followed by a
        ' dash, the tenth number is closed well before the end.
        For I = 1 To 147
            If Mid(strAllCards, I, 1) <> "-" Then
                strTemp = strTemp & Mid(strAllCards, I, 1)
            Else
                ' iFound counts completed numbers: for "37-5-12-..." the first dash stores "37" in
                ' C01, the second stores "5" in C02 and the third "12" in C03.
                Select Case iFound
                    Case 1 : C01 = strTemp
                    Case 2 : C02 = strTemp
                    Case 3 : C03 = strTemp
                    Case 4 : C04 = strTemp
                    Case 5 : C05 = strTemp
                    Case 6 : C06 = strTemp
                    Case 7 : C07 = strTemp
                    Case 8 : C08 = strTemp
                    Case 9 : C09 = strTemp
                    Case 10 : C10 = strTemp
                End Select
                ' Stops at the tenth number; the remaining 42 are never read.
                If iFound = 10 Then Exit Sub
                iFound += 1
                strTemp = ""
            End If
        Next
    End Sub
    ''' <summary>
    ''' Maps the number text in cTemp to vTemp, Suit and one of CardForm's pictures, which is copied
    ''' into CardForm.pic_Card.
    ''' </summary>
    Sub LoadCards()
        ' Numbers come in four blocks of 13: 1–13 give Suit 1, 14–26 Suit 2, 27–39 Suit 3 and
        ' 40–52 Suit 4, and vTemp restarts at 1 in each block, so vTemp = ((n − 1) Mod 13) + 1;
        ' "27" gives vTemp 1 and Suit 3, and "50" gives vTemp 11 and Suit 4.
        Select Case cTemp
            ' Cases match exact text, so something like "07" or " 7" matches no case and vTemp,
            ' Suit and the picture keep whatever they held before.
            Case "1" : vTemp = 1 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_1.Image
            Case "2" : vTemp = 2 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_2.Image
            Case "3" : vTemp = 3 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_3.Image
            Case "4" : vTemp = 4 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_4.Image
            Case "5" : vTemp = 5 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_5.Image
            Case "6" : vTemp = 6 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_6.Image
            Case "7" : vTemp = 7 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_7.Image
            Case "8" : vTemp = 8 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_8.Image
            Case "9" : vTemp = 9 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_9.Image
            Case "10" : vTemp = 10 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_10.Image
            Case "11" : vTemp = 11 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_11.Image
            Case "12" : vTemp = 12 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_12.Image
            Case "13" : vTemp = 13 : Suit = 1 : CardForm.pic_Card.Image = CardForm.pic_Spade_13.Image
            Case "14" : vTemp = 1 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_1.Image
            Case "15" : vTemp = 2 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_2.Image
            Case "16" : vTemp = 3 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_3.Image
            Case "17" : vTemp = 4 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_4.Image
            Case "18" : vTemp = 5 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_5.Image
            Case "19" : vTemp = 6 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_6.Image
            Case "20" : vTemp = 7 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_7.Image
            Case "21" : vTemp = 8 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_8.Image
            Case "22" : vTemp = 9 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_9.Image
            Case "23" : vTemp = 10 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_10.Image
            Case "24" : vTemp = 11 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_11.Image
            Case "25" : vTemp = 12 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_12.Image
            Case "26" : vTemp = 13 : Suit = 2 : CardForm.pic_Card.Image = CardForm.pic_Diamond_13.Image
            Case "27" : vTemp = 1 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_1.Image
            Case "28" : vTemp = 2 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_2.Image
            Case "29" : vTemp = 3 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_3.Image
            Case "30" : vTemp = 4 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_4.Image
            Case "31" : vTemp = 5 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_5.Image
            Case "32" : vTemp = 6 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_6.Image
            Case "33" : vTemp = 7 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_7.Image
            Case "34" : vTemp = 8 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_8.Image
            Case "35" : vTemp = 9 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_9.Image
            Case "36" : vTemp = 10 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_10.Image
            Case "37" : vTemp = 11 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_11.Image
            Case "38" : vTemp = 12 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_12.Image
            Case "39" : vTemp = 13 : Suit = 3 : CardForm.pic_Card.Image = CardForm.pic_Club_13.Image
            Case "40" : vTemp = 1 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_1.Image
            Case "41" : vTemp = 2 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_2.Image
            Case "42" : vTemp = 3 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_3.Image
            Case "43" : vTemp = 4 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_4.Image
            Case "44" : vTemp = 5 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_5.Image
            Case "45" : vTemp = 6 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_6.Image
            Case "46" : vTemp = 7 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_7.Image
            Case "47" : vTemp = 8 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_8.Image
            Case "48" : vTemp = 9 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_9.Image
            Case "49" : vTemp = 10 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_10.Image
            Case "50" : vTemp = 11 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_11.Image
            Case "51" : vTemp = 12 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_12.Image
            Case "52" : vTemp = 13 : Suit = 4 : CardForm.pic_Card.Image = CardForm.pic_Heart_13.Image
        End Select
    End Sub
    ''' <summary>
    ''' Pays the round named by Hand: lights the hand's paytable name and the column for CreditsBet
    ''' in cyan, shows the amount in lbl_AmountPaid, adds it to Recap_TotalAmountWon and AmountWon,
    ''' calls Increase_Bankroll_by_Winnings and counts the win. Any other Hand is booked as a loss.
    ''' Every path ends by calling both update routines and enabling Timer_Final.
    ''' </summary>
    Sub HighlightPayouts()
        ' The amount is CreditValue times a per-credit rate times CreditsBet, with rates 1, 2, 3,
        ' 4, 6, 9, 25, 50 and 250 from "Jacks+" up to "Royal", except that a royal at five credits
        ' uses 4000 rather than 5 × 250.
        Select Case Hand
            ' Jacks+ pays one CreditValue per credit bet, from 1 × to 5 × CreditValue.
            Case "Jacks+" '1 pair of Jacks or higher...
                Display_PH_Pulsar()
                MainForm.lbl_JB.ForeColor = Color.Cyan
                ' Only CreditsBet 1 to 5 has a branch; any other value lights the row name and
                ' marker but pays, records and counts nothing.
                If CreditsBet = 1 Then
                    MainForm.lbl_JB_1.ForeColor = Color.Cyan
                    ' "$###.00" always keeps two decimals but forces no leading digit, so a
                    ' CreditValue of 0.25 shows "$.25" while 2 shows "$2.00".
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue, "$###.00")
                    ' AmountWon is assigned before Increase_Bankroll_by_Winnings runs, so the call
                    ' sees this hand's win.
                    Recap_TotalAmountWon += CreditValue : AmountWon = CreditValue
                    Increase_Bankroll_by_Winnings()
                    ' Each win adds one to Recap_TotalHandsWon and one to the row's own counter,
                    ' here Won_JB.
                    Recap_TotalHandsWon += 1 : Won_JB += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_JB_2.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 2, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 2 : AmountWon = (CreditValue * 2)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_JB += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_JB_3.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 3, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 3 : AmountWon = (CreditValue * 3)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_JB += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_JB_4.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 4, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 4 : AmountWon = (CreditValue * 4)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_JB += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_JB_5.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 5, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 5 : AmountWon = (CreditValue * 5)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_JB += 1
                End If
            ' Two pairs pay twice the "Jacks+" amount: CreditValue 0.50 at four credits gives 0.50
            ' × 8 = 4, shown "$4.00".
            Case "2-Pairs"
                Display_PH_Pulsar()
                MainForm.lbl_2P.ForeColor = Color.Cyan
                If CreditsBet = 1 Then
                    MainForm.lbl_2P_1.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 2, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 2 : AmountWon = (CreditValue * 2)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_2P += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_2P_2.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 4, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 4 : AmountWon = (CreditValue * 4)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_2P += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_2P_3.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 6, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 6 : AmountWon = (CreditValue * 6)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_2P += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_2P_4.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 8, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 8 : AmountWon = (CreditValue * 8)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_2P += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_2P_5.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 10, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 10 : AmountWon = (CreditValue * 10)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_2P += 1
                End If
            ' Three of a kind pays three per credit; five credits at CreditValue 1 gives 15, shown
            ' "$15.00".
            Case "3-Kind"
                Display_PH_Pulsar()
                MainForm.lbl_3K.ForeColor = Color.Cyan
                If CreditsBet = 1 Then
                    MainForm.lbl_3K_1.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 3, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 3 : AmountWon = (CreditValue * 3)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_3K += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_3K_2.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 6, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 6 : AmountWon = (CreditValue * 6)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_3K += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_3K_3.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 9, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 9 : AmountWon = (CreditValue * 9)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_3K += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_3K_4.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 12, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 12 : AmountWon = (CreditValue * 12)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_3K += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_3K_5.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 15, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 15 : AmountWon = (CreditValue * 15)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_3K += 1
                End If
            ' A straight pays four per credit, so five credits give 20 × CreditValue.
            Case "Straight"
                Display_PH_Pulsar()
                MainForm.lbl_ST.ForeColor = Color.Cyan
                If CreditsBet = 1 Then
                    MainForm.lbl_ST_1.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 4, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 4 : AmountWon = (CreditValue * 4)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_ST += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_ST_2.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 8, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 8 : AmountWon = (CreditValue * 8)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_ST += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_ST_3.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 12, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 12 : AmountWon = (CreditValue * 12)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_ST += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_ST_4.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 16, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 16 : AmountWon = (CreditValue * 16)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_ST += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_ST_5.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 20, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 20 : AmountWon = (CreditValue * 20)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_ST += 1
                End If
            ' Flush example: CreditValue 0.25 at three credits gives 18 × 0.25 = 4.50, shown
            ' "$4.50".
            Case "Flush"
                Display_PH_Pulsar()
                MainForm.lbl_FL.ForeColor = Color.Cyan
                If CreditsBet = 1 Then
                    MainForm.lbl_FL_1.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 6, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 6 : AmountWon = (CreditValue * 6)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FL += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_FL_2.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 12, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 12 : AmountWon = (CreditValue * 12)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FL += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_FL_3.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 18, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 18 : AmountWon = (CreditValue * 18)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FL += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_FL_4.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 24, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 24 : AmountWon = (CreditValue * 24)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FL += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_FL_5.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 30, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 30 : AmountWon = (CreditValue * 30)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FL += 1
                End If
            ' A full house pays nine per credit; only the five-credit branch, 45 × CreditValue,
            ' switches format at 1000.
            Case "Full House"
                Display_PH_Pulsar()
                MainForm.lbl_FH.ForeColor = Color.Cyan
                If CreditsBet = 1 Then
                    MainForm.lbl_FH_1.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 9, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 9 : AmountWon = (CreditValue * 9)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FH += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_FH_2.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 18, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 18 : AmountWon = (CreditValue * 18)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FH += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_FH_3.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 27, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 27 : AmountWon = (CreditValue * 27)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FH += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_FH_4.ForeColor = Color.Cyan
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 36, "$###.00")
                    Recap_TotalAmountWon += CreditValue * 36 : AmountWon = (CreditValue * 36)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FH += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_FH_5.ForeColor = Color.Cyan
                    ' At 1000 or more "$#,###" adds a thousands separator and rounds away the
                    ' cents: CreditValue 25 gives 1125, shown "$1,125", while CreditValue 20 gives
                    ' 900, shown "$900.00".
                    If CreditValue * 45 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 45, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 45, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 45 : AmountWon = (CreditValue * 45)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_FH += 1
                End If
            ' Four of a kind pays 25 per credit, from 25 to 125 times CreditValue, and every
            ' branch switches to the thousands format at 1000.
            Case "4-Kind"
                Display_PH_Pulsar()
                MainForm.lbl_4K.ForeColor = Color.Cyan
                If CreditsBet = 1 Then
                    MainForm.lbl_4K_1.ForeColor = Color.Cyan
                    ' Example: CreditValue 50 at one credit gives 1250, shown "$1,250";
                    ' CreditValue 10 gives 250, shown "$250.00".
                    If CreditValue * 25 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 25, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 25, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 25 : AmountWon = (CreditValue * 25)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_4K += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_4K_2.ForeColor = Color.Cyan
                    If CreditValue * 50 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 50, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 50, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 50 : AmountWon = (CreditValue * 50)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_4K += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_4K_3.ForeColor = Color.Cyan
                    If CreditValue * 75 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 75, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 75, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 75 : AmountWon = (CreditValue * 75)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_4K += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_4K_4.ForeColor = Color.Cyan
                    If CreditValue * 100 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 100, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 100, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 100 : AmountWon = (CreditValue * 100)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_4K += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_4K_5.ForeColor = Color.Cyan
                    If CreditValue * 125 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 125, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 125, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 125 : AmountWon = (CreditValue * 125)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_4K += 1
                End If
            ' A straight flush pays 50 per credit, from 50 to 250 times CreditValue, with the same
            ' 1000 format switch in every branch.
            Case "St-Flush"
                Display_PH_Pulsar()
                MainForm.lbl_SF.ForeColor = Color.Cyan
                If CreditsBet = 1 Then
                    MainForm.lbl_SF_1.ForeColor = Color.Cyan
                    ' Example: CreditValue 5 at one credit gives 250, shown "$250.00"; CreditValue
                    ' 20 gives 1000, which is not below 1000 and shows as "$1,000".
                    If CreditValue * 50 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 50, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 50, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 50 : AmountWon = (CreditValue * 50)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_SF += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_SF_2.ForeColor = Color.Cyan
                    If CreditValue * 100 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 100, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 100, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 100 : AmountWon = (CreditValue * 100)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_SF += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_SF_3.ForeColor = Color.Cyan
                    If CreditValue * 150 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 150, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 150, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 150 : AmountWon = (CreditValue * 150)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_SF += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_SF_4.ForeColor = Color.Cyan
                    If CreditValue * 200 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 200, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 200, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 200 : AmountWon = (CreditValue * 200)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_SF += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_SF_5.ForeColor = Color.Cyan
                    If CreditValue * 250 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 250, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 250, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 250 : AmountWon = (CreditValue * 250)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_SF += 1
                End If
            ' A royal pays 250 per credit up to three credits, then 1000 at four credits and 4000
            ' at five, all times CreditValue.
            Case "Royal"
                Display_PH_Pulsar()
                MainForm.lbl_RF.ForeColor = Color.Cyan
                If CreditsBet = 1 Then
                    MainForm.lbl_RF_1.ForeColor = Color.Cyan
                    If CreditValue * 250 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 250, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 250, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 250 : AmountWon = (CreditValue * 250)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_RF += 1
                ElseIf CreditsBet = 2 Then
                    MainForm.lbl_RF_2.ForeColor = Color.Cyan
                    If CreditValue * 500 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 500, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 500, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 500 : AmountWon = (CreditValue * 500)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_RF += 1
                ElseIf CreditsBet = 3 Then
                    MainForm.lbl_RF_3.ForeColor = Color.Cyan
                    If CreditValue * 750 < 1000 Then
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 750, "$###.00")
                    Else
                        MainForm.lbl_AmountPaid.Text = Format(CreditValue * 750, "$#,###")
                    End If
                    Recap_TotalAmountWon += CreditValue * 750 : AmountWon = (CreditValue * 750)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_RF += 1
                ElseIf CreditsBet = 4 Then
                    MainForm.lbl_RF_4.ForeColor = Color.Cyan
                    ' The four-credit branch uses "$#,###" with no 1000 test, so a CreditValue of
                    ' 0.25 gives 250, shown "$250" with no cents.
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 1000, "$#,###")
                    Recap_TotalAmountWon += CreditValue * 1000 : AmountWon = (CreditValue * 1000)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_RF += 1
                ElseIf CreditsBet = 5 Then
                    MainForm.lbl_RF_5.ForeColor = Color.Cyan
                    ' Five credits pay 4000 times CreditValue rather than 1250: CreditValue 1 pays
                    ' 4000, shown "$4,000".
                    MainForm.lbl_AmountPaid.Text = Format(CreditValue * 4000, "$#,###")
                    Recap_TotalAmountWon += CreditValue * 4000 : AmountWon = (CreditValue * 4000)
                    Increase_Bankroll_by_Winnings()
                    Recap_TotalHandsWon += 1 : Won_RF += 1
                End If
            ' Reached when Hand is empty, "1-Pair" or any text not listed above; no row or marker
            ' is lit here.
            Case Else '1-Pair or Nothing...
                ' The stake AmountBet goes to the loss total and the hand is counted as lost;
                ' nothing is added to AmountWon here.
                Recap_TotalAmountLost += AmountBet
                Recap_TotalHandsLost += 1
                ' "$0" is written directly instead of through Format, the same text Deal_Cards
                ' shows at the start of a round.
                MainForm.lbl_AmountPaid.Text = "$0"
        End Select
        ' Both updates run for wins and losses alike, after the totals above have changed.
        Update_1024x768_HandsWon()
        Update_1024x768_Stats()
        ' Timer_Final is enabled on every path, including CreditsBet values that have no branch.
        MainForm.Timer_Final.Enabled = True
    End Sub
    ''' <summary>
    ''' Turns all 54 paytable labels (nine rows, each a name plus five credit columns) back to white
    ''' and hides the marker, undoing whatever HighlightPayouts turned cyan; Deal_Cards calls it
    ''' first in a new round.
    ''' </summary>
    Sub RefreshPayouts()
        ' Hiding the marker here means a losing round, which never calls Display_PH_Pulsar, shows
        ' no marker left over from the last win.
        MainForm.pic_PH_Pulsar.Visible = False
        MainForm.lbl_RF.ForeColor = Color.White
        MainForm.lbl_RF_1.ForeColor = Color.White
        MainForm.lbl_RF_2.ForeColor = Color.White
        MainForm.lbl_RF_3.ForeColor = Color.White
        MainForm.lbl_RF_4.ForeColor = Color.White
        MainForm.lbl_RF_5.ForeColor = Color.White
        MainForm.lbl_SF.ForeColor = Color.White
        MainForm.lbl_SF_1.ForeColor = Color.White
        MainForm.lbl_SF_2.ForeColor = Color.White
        MainForm.lbl_SF_3.ForeColor = Color.White
        MainForm.lbl_SF_4.ForeColor = Color.White
        MainForm.lbl_SF_5.ForeColor = Color.White
        MainForm.lbl_4K.ForeColor = Color.White
        MainForm.lbl_4K_1.ForeColor = Color.White
        MainForm.lbl_4K_2.ForeColor = Color.White
        MainForm.lbl_4K_3.ForeColor = Color.White
        MainForm.lbl_4K_4.ForeColor = Color.White
        MainForm.lbl_4K_5.ForeColor = Color.White
        MainForm.lbl_FH.ForeColor = Color.White
        MainForm.lbl_FH_1.ForeColor = Color.White
        MainForm.lbl_FH_2.ForeColor = Color.White
        MainForm.lbl_FH_3.ForeColor = Color.White
        MainForm.lbl_FH_4.ForeColor = Color.White
        MainForm.lbl_FH_5.ForeColor = Color.White
        MainForm.lbl_FL.ForeColor = Color.White
        MainForm.lbl_FL_1.ForeColor = Color.White
        MainForm.lbl_FL_2.ForeColor = Color.White
        MainForm.lbl_FL_3.ForeColor = Color.White
        MainForm.lbl_FL_4.ForeColor = Color.White
        MainForm.lbl_FL_5.ForeColor = Color.White
        MainForm.lbl_ST.ForeColor = Color.White
        MainForm.lbl_ST_1.ForeColor = Color.White
        MainForm.lbl_ST_2.ForeColor = Color.White
        MainForm.lbl_ST_3.ForeColor = Color.White
        MainForm.lbl_ST_4.ForeColor = Color.White
        MainForm.lbl_ST_5.ForeColor = Color.White
        MainForm.lbl_3K.ForeColor = Color.White
        MainForm.lbl_3K_1.ForeColor = Color.White
        MainForm.lbl_3K_2.ForeColor = Color.White
        MainForm.lbl_3K_3.ForeColor = Color.White
        MainForm.lbl_3K_4.ForeColor = Color.White
        MainForm.lbl_3K_5.ForeColor = Color.White
        MainForm.lbl_2P.ForeColor = Color.White
        MainForm.lbl_2P_1.ForeColor = Color.White
        MainForm.lbl_2P_2.ForeColor = Color.White
        MainForm.lbl_2P_3.ForeColor = Color.White
        MainForm.lbl_2P_4.ForeColor = Color.White
        MainForm.lbl_2P_5.ForeColor = Color.White
        MainForm.lbl_JB.ForeColor = Color.White
        MainForm.lbl_JB_1.ForeColor = Color.White
        MainForm.lbl_JB_2.ForeColor = Color.White
        MainForm.lbl_JB_3.ForeColor = Color.White
        MainForm.lbl_JB_4.ForeColor = Color.White
        MainForm.lbl_JB_5.ForeColor = Color.White
    End Sub
End Module
