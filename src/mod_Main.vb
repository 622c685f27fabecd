' Holds the program's shared state as public module variables, loads saved settings at startup,
' and saves them and quits at shutdown. Main reads three data files under the startup working
' directory into these globals. It then checks marker files that track the free games and shows
' the main form modally. EndGame writes the same fields back in the same order before ending the
' process, and PlayWAVfile plays a sound from the WAV folder. Other forms read and change the
' globals directly, so each value's meaning depends on the code that sets it.
Option Explicit On 

Module mod_Main

    'Variables to set in main legality check (Form1)
    Private Const SND_SYNC = &H0
    ''' <summary>
    ''' These are option flags for sndPlaySound and can be combined with Or; SND_SYNC, whose value
    ''' is zero, makes the call wait until the sound ends.
    ''' </summary>
    Private Const SND_ASYNC = &H1
    Private Const SND_NODEFAULT = &H2
    Private Const SND_LOOP = &H8
    Private Const SND_NOSTOP = &H10
    Private Const SND_NOWAIT = &H2000
    Private Const SND_ALIAS = &H10000

    ''' <summary>
    ''' NL is declared without a type, so under Option Explicit alone it is an Object holding the
    ''' newline string.
    ''' </summary>
    Public NL = vbNewLine
    Public strChar As String
    Public strTemp As String
    Public strTemp1 As String
    Public strTemp2 As String
    Public WAV_FileName As String
    Public cTemp As String
    Public GetBets As Single
    Public vTemp As Short
    Public Score, TotalGames As Integer

    Public I, J, K, L, Z As Integer

    Public AddedToBankroll, AmountWon, Bankroll, BetNum As Integer

    Public Recap_TotalBankroll, Recap_TotalAmountBet, Recap_TotalHandsPlayed As Integer
    Public Recap_TotalAmountWon, Recap_TotalAmountLost, Recap_TotalNetAmount As Integer
    Public Recap_TotalHandsWon, Recap_TotalHandsLost As Integer
    Public Recap_PercentageWon, Recap_PercentageLost As Single
    Public Recap_NetWinnings As Integer

    Public Won_RF, Won_SF, Won_4K, Won_FH, Won_FL, Won_ST, Won_3K, Won_2P, Won_JB As Integer

    Public Button As String 'Which button the user pressed
    Public DisplayHeight, DisplayWidth As Short 'Desktop Size
    Public BackNum, Background As Integer 'Current Background
    Public Sound As Boolean 'Sound
    Public ExitSound As Integer
    Public FirstGame As Boolean 'Is this the first time running this program?
    Public FreeGames, GameNum As Integer
    Public GameName As String 'Current gametype name
    Public Display As Integer 'Your Scores or Hands Won
    Public RegisteredVersion, FreeOver, Reinstalled As Boolean
    Public GameType As Integer 'Current Gametype (ie: Deuces, Jacks Or Better, etc... )
    Public BrowserPath As String
    Public strPath As String
    Public CustomBackground As Boolean
    Public strCustomBackground As String
    Public CustomCardBack As Boolean
    Public strCustomCardBack As String
    Public RegisteredName As String
    Public RegisteredKeyID As String

    Public AmountBet As Integer = 1
    Public BacksVisible As Boolean = False
    Public BetMade As Boolean = False
    Public CreditsBet As Integer = 1
    Public CreditValue As Integer = 1
    Public Dealt As Boolean = False
    Public DealFinished As Boolean
    Public DealStarted As Boolean
    Public Finished As Boolean = False
    Public HandOver As Boolean = True
    Public IsWinner As Boolean = False
    Public MetRequirements As Boolean = False
    Public NewGameType As Boolean = False
    Public NoSound As Boolean = False
    Public ScoreSaved As Boolean = False

    Public Hold_1 As Boolean = False
    Public Hold_2 As Boolean = False
    Public Hold_3 As Boolean = False
    Public Hold_4 As Boolean = False
    Public Hold_5 As Boolean = False

    Public Suit As Short
    Public C01, C02, C03, C04, C05, C06, C07, C08, C09, C10 As Short
    Public Hand, Pairs, Trips, Straights, Flushes, Quads, Royals As String
    Public V1, V2, V3, V4, V5 As Short
    Public S1, S2, S3, S4, S5 As Short
    Public strAllCards As String
    Public SecurityAlert As Boolean
    Public Score_Hearts, Score_Spades, Score_Clubs, Score_Diamonds As Integer

    ''' <summary>
    ''' The Auto modifier picks the string encoding for the platform, and the Options argument takes
    ''' the SND_ flags above.
    ''' </summary>
    Declare Auto Function sndPlaySound Lib "WINMM.DLL" Alias "sndPlaySound" _
            (ByVal FileName As String, ByVal Options As Integer) As Integer
    'Forms
    Public MainForm As New Form1

    'Graphics Forms
    Public BackgroundForm As New frm_Backgrounds
    ''' <summary>
    ''' Each form is created once, when the module is first used, so a form keeps its state between
    ''' showings instead of resetting.
    ''' </summary>
    Public CardForm As New frm_Cards
    Public BackForm As New frm_Backs
    Public GraphicsForm As New frm_Graphics

    'Report Forms
    Public ScoreForm As New frm_Scores
    Public KeyForm As New frm_KeyToHands
    Public StatsForm As New frm_GameStats

    'Web Browser Forms
    Public BrowserForm As New frm_Browser_Setup

    'Registration
    Public AboutForm As New frm_About
    Public RegisterForm As New frm_Register
    Public EnterKeyIDForm As New frm_RegKeyID

    Public TestForm As New frm_TEST

    Public HandsWonForm As New frm_Hands_Won

    'Tool Forms 
    Public OddsCalcForm As New frm_Odds_Calculator

    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment on the thread that runs the forms.
    ''' </summary>
    <STAThread()> _
    Public Sub Main()

        strPath = CurDir()
        ' Fields are read in the order EndGame writes them, so adding or moving a field means
        ' changing both lists together, or later values land in the wrong variables.
        FileOpen(1, strPath + "/Data/info.dat", OpenMode.Input)
        Input(1, BackNum)
        Input(1, Background)
        Input(1, Sound)
        Input(1, ExitSound)
        Input(1, FirstGame)
        Input(1, FreeGames)
        Input(1, GameNum)
        Input(1, GameName)
        Input(1, Display)
        Input(1, RegisteredVersion)
        Input(1, FreeOver)
        Input(1, Reinstalled)
        Input(1, GameType)
        FileClose(1)

        ' The file stores the free-game count offset by 1900, and subtracting restores it: a
        ' stored 1903 with GameNum 5 gives FreeGames 3 and TotalGames 3*20+5 = 65.
        FreeGames = FreeGames - 1900
        TotalGames = (FreeGames * 20) + GameNum

        FileOpen(2, strPath + "/Data/browser.dat", OpenMode.Input)
        Input(2, BrowserPath)
        FileClose(2)

        ' Each path is paired with its flag, and EndGame writes an empty string when the flag is
        ' off, so a path is only meaningful when its flag is True.
        FileOpen(3, strPath + "/Data/custom.dat", OpenMode.Input)
        Input(3, CustomBackground)
        Input(3, strCustomBackground)
        Input(3, CustomCardBack)
        Input(3, strCustomCardBack)
        FileClose(3)

        If FirstGame = True Then

            If RegisteredVersion = False And Reinstalled = False Then
                ' On a first run of an unregistered copy, an existing marker file means the free
                ' games were used before, so Reinstalled is set and later saved.
                If (System.IO.File.Exists("C:\Program Files\xTempFiles\MS-WT-001.DAT") = True) Then
                    Reinstalled = True
                End If
            End If

            If Reinstalled = False Then

                'Create Folder And Temp File
                System.IO.Directory.CreateDirectory("C:\Program Files\xTempFiles")
                ' Later runs only test whether this marker exists, never what it contains.
                FileOpen(5, "C:\Program Files\xTempFiles\MS-WT-001.DAT", OpenMode.Output)
                Write(5, Chr(182) + Chr(141) + Chr(141) + " " + Chr(141) + "^^   " + Chr(172) + " " + Chr(141) + " " + Chr(141) + " " + Chr(177) + Chr(141))
                FileClose(5)
            End If
        Else
            'If the user wants to run this program to see how many
            'Free Games he has left, but he reinstalled windows
            'after using his free games, then inform him that he must register
            If (System.IO.File.Exists("C:\Program Files\xTempFiles\MS-WT-001.DAT") = False) Then
                ' This is raised when a later run finds the marker missing, and the forms decide
                ' what to do with it.
                SecurityAlert = True
            End If

        End If

        If RegisteredVersion = False Then
            ' EndGame writes this second marker once the free games run out, and it sets FreeOver
            ' on every later start of an unregistered copy.
            If (System.IO.File.Exists("C:\Program Files\xTempFiles\MS-WT-002.DAT") = True) Then
                FreeOver = True
            End If
        End If

        ' ShowDialog blocks until the main form closes, and the process ends when Main returns
        ' unless EndGame has already ended it.
        MainForm.ShowDialog()

    End Sub

    Public Sub EndGame()

        ' Finished guards the save so only the first call writes files, though every call still
        ' reaches End and terminates.
        If Not Finished Then

            Finished = True
            If RegisteredVersion = False Then
                ' The second marker is written only when an unregistered copy has a negative
                ' free-game count and FreeOver is already True.
                If FreeGames <= -1 Then
                    If FreeOver = True Then
                        'Just put anything in there as long as it's a few lines long
                        FileOpen(5, "C:\Program Files\xTempFiles\MS-WT-002.DAT", OpenMode.Output)
                        Write(5, Chr(141) + " " + Chr(141) + "  " + Chr(141) + "||  " + Chr(141))
                        FileClose(5)
                    End If
                End If
            End If

            ' This reapplies the 1900 offset before saving: a count of 3 is stored as 1903, while
            ' a negative count is stored as 1900 with GameNum 0, so the next load sees 0 free
            ' games and TotalGames 0.
            If FreeGames < 0 Then
                FreeGames = 1900
                GameNum = 0
            Else
                FreeGames = FreeGames + 1900
            End If

            FileOpen(1, strPath + "/Data/info.dat", OpenMode.Output)
            Write(1, BackNum)
            Write(1, Background)
            Write(1, Sound)
            Write(1, ExitSound)
            Write(1, FirstGame)
            Write(1, FreeGames)
            Write(1, GameNum)
            Write(1, GameName)
            Write(1, Display)
            Write(1, RegisteredVersion)
            Write(1, FreeOver)
            Write(1, Reinstalled)
            Write(1, GameType)
            FileClose(1)

            FileOpen(2, strPath + "/Data/browser.dat", OpenMode.Output)
            Write(2, BrowserPath)
            FileClose(2)

            FileOpen(3, strPath + "/Data/custom.dat", OpenMode.Output)
            Write(3, CustomBackground)
            If CustomBackground = True Then
                Write(3, strCustomBackground)
            Else
                ' An empty string keeps the record count fixed, so the four Input calls in Main
                ' still line up.
                Write(3, "")
            End If
            Write(3, CustomCardBack)
            If CustomCardBack = True Then
                Write(3, strCustomCardBack)
            Else
                Write(3, "")
            End If
            FileClose(3)

            If Sound = True Then
                ' Only the value 2 plays a sound here, and any other value plays nothing.
                Select Case ExitSound
                    Case 1
                    Case 2
                        WAV_FileName = "thank-you.wav"
                        ' Because PlayWAVfile waits for the sound, the sound finishes before End
                        ' stops the process.
                        PlayWAVfile()
                    Case Else
                End Select
            End If

        End If

        End

    End Sub

    Public Sub PlayWAVfile()

        If Sound = True Then
            ' The folder path is prefixed onto the global name itself, so callers must set
            ' WAV_FileName to a bare file name before each call, or a second call would prefix the
            ' path twice.
            WAV_FileName = strPath + "/WAV/" + WAV_FileName
            sndPlaySound(WAV_FileName, SND_SYNC)
        End If

    End Sub
End Module
