Imports System.Drawing
Imports System.Linq

''' <summary>
''' The rows show the lowest paying pair rising one rank per game type: tens at 1, jacks at 2,
''' queens at 3, kings or aces at 4. A-2-3-4-5 and T-J-Q-K-A count as straights, while K-A-2-3-4
''' does not.
''' </summary>
Public Class HandRulesTests
    ''' <summary>CheckHands on 2 coins of $3: the hand, its pay (times 6), its row and cell lit.</summary>
    <Theory>
    <InlineData(1, "9s 9h 2c 5d 7s", "", 0)>
    <InlineData(1, "Ts 4h 2c 5d Th", "Jacks+", 1)>
    <InlineData(2, "Ts Th 2c 5d 7s", "", 0)>
    <InlineData(2, "2c Js 5d 7s Jh", "Jacks+", 1)>
    <InlineData(3, "Js Jh 2c 5d 7s", "", 0)>
    <InlineData(3, "2c 5d Qs Qh 7s", "Jacks+", 1)>
    <InlineData(4, "Qs Qh 2c 5d 7s", "", 0)>
    <InlineData(4, "2c 5d Ks 7s Kh", "Jacks+", 1)>
    <InlineData(4, "As 2c 5d 7s Ah", "Jacks+", 1)>
    <InlineData(2, "2s 3h 2c 9d 3s", "2-Pairs", 2)>
    <InlineData(2, "7s 2d 7h 9s 7c", "3-Kind", 3)>
    <InlineData(2, "3c As 5s 2h 4d", "Straight", 4)>
    <InlineData(2, "Kd As Ts Qc Jh", "Straight", 4)>
    <InlineData(2, "Ks Ah 2c 3d 4s", "", 0)>
    <InlineData(2, "2h 9h 5h Kh Jh", "Flush", 6)>
    <InlineData(2, "2d Ks 2s Kh Kc", "Full House", 9)>
    <InlineData(2, "9s 2s 9h 9c 9d", "4-Kind", 25)>
    <InlineData(2, "7c 5c 9c 6c 8c", "St-Flush", 50)>
    <InlineData(2, "Ah Th Kh Jh Qh", "Royal", 250)>
    Public Sub CheckHandsJudgesAndPaysEachHand(type As Integer, cards As String, expected As String, times As Integer)
        Game.Run(Sub()
                     ' GameType is shared state. It is restored right after Judge and before any
                     ' assertion, so a failing check cannot leave another game type for later
                     ' tests.
                     Dim kept = GameType
                     ' Fresh runs before the bet is set, so Judge pays on two coins of $3.
                     Fresh()
                     GameType = type : CreditsBet = 2 : CreditValue = 3
                     Judge(cards)
                     GameType = kept
                     Assert.Equal(expected, Hand)
                     Assert.Equal(times * 6, AmountWon)
                     ' Bankroll equals the win alone, so judging credits the whole payout onto a
                     ' zero bankroll, e.g. Full House 9 × 6 = 54.
                     Assert.Equal(times * 6, Bankroll)
                     If expected = "" Then
                         Assert.Equal(1, Recap_TotalHandsLost)
                         Assert.Equal("$0", MainForm.lbl_AmountPaid.Text)
                     Else
                         Dim f = MainForm
                         ' The arrays are parallel: the hand name's index picks its paytable row,
                         ' so their orders must stay matched.
                         Dim row = {f.lbl_JB, f.lbl_2P, f.lbl_3K, f.lbl_ST, f.lbl_FL, f.lbl_FH, f.lbl_4K, f.lbl_SF, f.lbl_RF}(
                             Array.IndexOf({"Jacks+", "2-Pairs", "3-Kind", "Straight", "Flush", "Full House", "4-Kind", "St-Flush", "Royal"}, expected))
                         Assert.Equal(Color.Cyan, row.ForeColor)
                         ' The lit cell shows credits rather than dollars: times × 2 coins, e.g.
                         ' 18 for a Full House.
                         Assert.Contains((times * 2).ToString(), f.Controls.OfType(Of Label)().Where(Function(l) l.ForeColor = Color.Cyan).Select(Function(l) l.Text))
                         Assert.Equal(1, Recap_TotalHandsWon)
                     End If
                 End Sub)
    End Sub

    <Fact>
    Public Sub RoyalOnFiveCoinsPays4000Times()
        Game.Run(Sub()
                     Fresh()
                     CreditsBet = 5 : CreditValue = 1
                     Judge("Ts Js Qs Ks As")
                     Assert.Equal("Royal", Hand)
                     ' 4000 = 5 coins × $1 × 800, above 5 × 250, so a Royal pays more per coin on
                     ' five coins than on two.
                     Assert.Equal(4000, AmountWon)
                     Assert.Equal("$4,000", MainForm.lbl_AmountPaid.Text)
                     Assert.Equal(Color.Cyan, MainForm.lbl_RF_5.ForeColor)
                 End Sub)
    End Sub

    ''' <summary>
    ''' In every case Deal must leave bankroll and game count untouched. Only the alert differs, and
    ''' there is none when the trial is over.
    ''' </summary>
    <Theory>
    <InlineData("no bankroll", 0, 1, False, "Game Alert")>
    <InlineData("bet over bankroll", 3, 5, False, "Game Alert")>
    <InlineData("trial over", 100, 1, True, Nothing)>
    Public Sub DealIsRefused(why As String, funds As Integer, coins As Integer, trialOver As Boolean, caption As String)
        Game.Run(Sub()
                     Dim kept = FreeOver
                     Fresh()
                     Bankroll = funds : CreditsBet = coins
                     Amount_of_Bet()
                     ' This is read before Deal, so an unchanged count proves no game was started.
                     Dim games = MainForm.lbl_TotalGames.Text
                     FreeOver = trialOver
                     Try
                         Deal()
                     Finally
                         FreeOver = kept
                     End Try
                     Assert.Equal(If(caption Is Nothing, New String() {}, {caption}), Game.Captions)
                     Assert.False(DealStarted)
                     Assert.Equal(funds, Bankroll)
                     Assert.Equal(games, MainForm.lbl_TotalGames.Text)
                 End Sub)
    End Sub
End Class
