' Keeps a ten-place score table in a data file under strPath and records the current Score and
' GameName in it. The sub reads all ten score and name pairs, reopens the same file for output,
' which empties it, and writes the table back with the new entry placed at the first place it
' qualifies for. Places are tested from the top down. At each place the entry goes in if that
' slot's score is 0, if the score ties the place above, or if it beats that place. Pairs below it
' move down one and the tenth pair falls off the end. When nothing qualifies, the ten pairs are
' written back unchanged.
Option Strict Off
Option Explicit On

Partial Module mod_VP_Routines

    ''' <summary>
    ''' Records whatever Score and GameName hold at the moment of the call. The data file must
    ''' already exist and hold twenty fields in score, name order, because nothing here creates it
    ''' or fills in defaults. File numbers 1 and 2 are fixed, so neither may already be open when
    ''' this runs, or FileOpen raises an error.
    ''' </summary>
    Public Sub Do_Top10Scores()
        'This sub handles the top score data file.
        'It can see if you have a top score,
        'then if you have one will write the data to its file

        Dim intTopScore1 As Double
        ' The table is held as ten separate score and name pairs, numbered 1 to 10 from the
        ' highest place down. Scores are Double, so Input parses them as numbers that may have
        ' fractions, and every comparison below is made as a Double comparison against Score.
        Dim strTopPlayer1 As String
        Dim intTopScore2 As Double
        Dim strTopPlayer2 As String
        Dim intTopScore3 As Double
        Dim strTopPlayer3 As String
        Dim intTopScore4 As Double
        Dim strTopPlayer4 As String
        Dim intTopScore5 As Double
        Dim strTopPlayer5 As String
        Dim intTopScore6 As Double
        Dim strTopPlayer6 As String
        Dim intTopScore7 As Double
        Dim strTopPlayer7 As String
        Dim intTopScore8 As Double
        Dim strTopPlayer8 As String
        Dim intTopScore9 As Double
        Dim strTopPlayer9 As String
        Dim intTopScore10 As Double
        ' A score of 0 in any pair is read by the branches below as an empty place. A new entry
        ' can take such a place without beating or tying anything.
        Dim strTopPlayer10 As String


        ' The whole read finishes before the output open below, because OpenMode.Output empties
        ' the file. If the file is missing or holds fewer than twenty fields, this read raises an
        ' error while the old table is still intact on disk.
        FileOpen(1, strPath & "/Data/topscore.dat", OpenMode.Input)
        ' Input takes comma- or line-delimited fields strictly in order, so the file layout must
        ' alternate score then name, ten times, starting with first place.
        Input(1, intTopScore1)
        Input(1, strTopPlayer1)
        Input(1, intTopScore2)
        Input(1, strTopPlayer2)
        Input(1, intTopScore3)
        Input(1, strTopPlayer3)
        Input(1, intTopScore4)
        Input(1, strTopPlayer4)
        Input(1, intTopScore5)
        Input(1, strTopPlayer5)
        Input(1, intTopScore6)
        Input(1, strTopPlayer6)
        Input(1, intTopScore7)
        Input(1, strTopPlayer7)
        Input(1, intTopScore8)
        Input(1, strTopPlayer8)
        Input(1, intTopScore9)
        Input(1, strTopPlayer9)
        Input(1, intTopScore10)
        Input(1, strTopPlayer10)
        ' The file is released here so that the same path can be reopened for writing under number
        ' 2.
        FileClose(1)

        ' From this point the file is empty. Every branch below writes exactly twenty fields, ten
        ' scores each followed by its name, so the next call can read the table back with the same
        ' twenty Input calls.
        FileOpen(2, strPath & "/Data/topscore.dat", OpenMode.Output)

        ' When the first score is 0, no comparison with Score is made, so any score, even 0, takes
        ' first place. The new entry overwrites slot 1, and pairs 2 to 10 are copied where they
        ' are rather than shifted. Example: a file of ten zero pairs and a Score of 120 gives 120
        ' and GameName followed by nine zero pairs.
        If intTopScore1 = 0 Then
            'First time in game
            Write(2, Score)
            ' Write encloses strings in quotes, so a name containing commas still reads back
            ' through Input as a single field.
            Write(2, GameName)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            Write(2, intTopScore10)
            ' Pair 10 is kept here because slot 1 was overwritten rather than shifted, so no pair
            ' needs to fall off the end.
            Write(2, strTopPlayer10)
            ' The jump is required here. The If block that follows is separate, so without it that
            ' block would also run and append a second set of twenty fields.
            GoTo Done
        End If
        ' Only a strict win over first place lands here. The new entry goes on top, pairs 1 to 9
        ' move down one, and the old tenth pair is dropped. A tie with first place fails this test
        ' and is handled by the Score = intTopScore1 test further down, which puts the new entry
        ' second.
        If Score > intTopScore1 Then
            'User has a new top score
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore1)
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore2 = 0 Then
            'First time for second place. They get it
            Write(2, intTopScore1)
            ' Reached only when Score did not beat first place. An empty second place is taken
            ' whatever the score. The zero pair is still written after the new entry, so it moves
            ' down to third and pair 10 is dropped.
            Write(2, strTopPlayer1)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score = intTopScore1 Then
            'Tied for first
            Write(2, intTopScore1)
            ' An equal score is placed below the existing holder, so among ties the earlier entry
            ' keeps the higher place. This test comes after the empty-second-place test, but the
            ' output is the same either way: the new entry goes second and the old pairs 2 to 9
            ' move down.
            Write(2, strTopPlayer1)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score > intTopScore2 Then
            'Writing for 2nd place
            Write(2, intTopScore1)
            ' Score is below first place here and not tied with it, so it lies above place 2 and
            ' under place 1. Example: a table of 500, 400, 300 and a Score of 450 gives 500, 450,
            ' 400, 300, with the old tenth pair dropped.
            Write(2, strTopPlayer1)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore3 = 0 Then
            'First time for third place. They get it
            Write(2, intTopScore1)
            ' From here the tests repeat in threes for each place k from 3 to 10: slot k is empty,
            ' Score ties place k-1, or Score beats place k. Each of the three inserts the new
            ' entry at k, moves pairs k onward down one and drops pair 10. At k = 10, pair 10
            ' itself is replaced.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score = intTopScore2 Then
            'Tied for second
            Write(2, intTopScore1)
            ' Example: a table of 500, 400, 300 and a Score of 400 fails every earlier test and
            ' writes 500, then the older 400, then the new 400, then 300.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score > intTopScore3 Then
            'Writing for 3rd place
            Write(2, intTopScore1)
            ' Example: a table of 500, 400, 300, 200 and a Score of 350 fails each earlier test
            ' and lands here. It writes 500, 400, 350, 300, 200 and drops the old tenth pair.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore4 = 0 Then
            'First time for fourth place. They get it
            Write(2, intTopScore1)
            ' Example: a table of 500, 400, 300 with places 4 to 10 at 0, and a Score of 10,
            ' writes 500, 400, 300, 10, then the zero pairs from places 4 to 9. The zero pair from
            ' place 10 is the one dropped.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score = intTopScore3 Then
            'Tied for third
            Write(2, intTopScore1)
            ' The empty test for place 4 ran first, so a tie with third reaches this branch only
            ' when place 4 holds a nonzero score. The insertion at place 4 is the same either way.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score > intTopScore4 Then
            'Writing for 4th place
            Write(2, intTopScore1)
            ' Score is here below third place and above fourth. Fourth place and everything under
            ' it moves down one.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore5 = 0 Then
            'First time for fifth place. They get it
            Write(2, intTopScore1)
            ' No comparison is made here, so any Score that reaches this test takes the empty
            ' fifth place, including a score of 0.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score = intTopScore4 Then
            'Tied for fourth
            Write(2, intTopScore1)
            ' As with the earlier ties, the new entry is written after the existing fourth-place
            ' pair and takes fifth place.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score > intTopScore5 Then
            'Writing for 5th place
            Write(2, intTopScore1)
            ' Example: places 4 and 5 at 250 and 200 and a Score of 210 give fourth 250, then
            ' fifth 210, then sixth 200.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore6 = 0 Then
            'First time for sixth place. They get it
            Write(2, intTopScore1)
            ' The output matches the tie-with-fifth and beats-sixth branches that follow. All
            ' three insert at place 6 and drop pair 10.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score = intTopScore5 Then
            'Tied for fifth
            Write(2, intTopScore1)
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score > intTopScore6 Then
            'Writing for 6th place
            Write(2, intTopScore1)
            ' Score is here below fifth place and above sixth. Pairs 6 to 9 shift down to places 7
            ' to 10.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore7 = 0 Then
            'First time for seventh place. They get it
            Write(2, intTopScore1)
            ' An empty seventh place is taken outright, and the zero pair moves to eighth.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score = intTopScore6 Then
            'Tied for sixth
            Write(2, intTopScore1)
            ' The new entry becomes seventh, after the older entry with the same score.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score > intTopScore7 Then
            'Writing for 7th place
            Write(2, intTopScore1)
            ' Example: places 6 and 7 at 90 and 70 and a Score of 80 give sixth 90, seventh 80 and
            ' eighth 70.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore8 = 0 Then
            'First time for eighth place. They get it
            Write(2, intTopScore1)
            ' From this insertion onward, only pairs 8 and 9 move down, and the old tenth pair is
            ' discarded.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score = intTopScore7 Then
            'Tied for seventh
            Write(2, intTopScore1)
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score > intTopScore8 Then
            'Writing for 8th place
            Write(2, intTopScore1)
            ' Score is here below seventh place and above eighth. Only the new entry and pairs 8
            ' and 9 change position.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore9 = 0 Then
            'First time for ninth place. They get it
            Write(2, intTopScore1)
            ' An empty ninth place is taken. The zero pair written after it becomes tenth, and the
            ' old tenth pair is dropped.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score = intTopScore8 Then
            'Tied for eighth
            Write(2, intTopScore1)
            ' Ties with eighth place become ninth, and the old ninth pair moves to tenth.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf Score > intTopScore9 Then
            'Writing for 9th place
            Write(2, intTopScore1)
            ' Example: places 8, 9 and 10 at 60, 40, 30 and a Score of 50 give 60, 50, 40, with 30
            ' dropped.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, Score)
            Write(2, GameName)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            GoTo Done
        ElseIf intTopScore10 = 0 Then
            'First time for tenth place. They get it
            Write(2, intTopScore1)
            ' Only the last place remains, so nothing shifts. Pairs 1 to 9 are copied as read, and
            ' the new entry replaces the empty tenth pair.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            Write(2, Score)
            Write(2, GameName)
            GoTo Done
        ElseIf Score = intTopScore9 Then
            'Tied for ninth
            Write(2, intTopScore1)
            ' A tie with ninth becomes tenth by overwriting the old tenth pair. Example: ninth and
            ' tenth both at 50 and a Score of 50 replace the old tenth entry with the new one.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            Write(2, Score)
            Write(2, GameName)
            GoTo Done
        ElseIf Score > intTopScore10 Then
            'Writing for 10th place
            Write(2, intTopScore1)
            ' Example: ninth at 40, tenth at 20 and a Score of 25 replace pair 10 with 25 and
            ' GameName.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            Write(2, Score)
            Write(2, GameName)
            GoTo Done
        Else
            'No new top 10 score
            Write(2, intTopScore1)
            ' Reached when every place holds a nonzero score and Score is below tenth, or equal to
            ' tenth with ninth higher. The pairs must still be rewritten because the output open
            ' already emptied the file.
            Write(2, strTopPlayer1)
            Write(2, intTopScore2)
            Write(2, strTopPlayer2)
            Write(2, intTopScore3)
            Write(2, strTopPlayer3)
            Write(2, intTopScore4)
            Write(2, strTopPlayer4)
            Write(2, intTopScore5)
            Write(2, strTopPlayer5)
            Write(2, intTopScore6)
            Write(2, strTopPlayer6)
            Write(2, intTopScore7)
            Write(2, strTopPlayer7)
            Write(2, intTopScore8)
            Write(2, strTopPlayer8)
            Write(2, intTopScore9)
            Write(2, strTopPlayer9)
            Write(2, intTopScore10)
            Write(2, strTopPlayer10)
        End If
Done:
        ' Every branch that places the new entry jumps here, and the unchanged-table branch falls
        ' through to it. Closing number 2 flushes the twenty written fields to disk.
        FileClose(2)

    End Sub

End Module
