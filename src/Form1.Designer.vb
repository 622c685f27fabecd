Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Timer_Down As System.Windows.Forms.Timer
    Friend WithEvents Timer_Up As System.Windows.Forms.Timer
    Friend WithEvents pic_DealCards As System.Windows.Forms.PictureBox
    Friend WithEvents pic_BetOne As System.Windows.Forms.PictureBox
    Friend WithEvents pic_DrawCards As System.Windows.Forms.PictureBox
    Friend WithEvents pic_CV_Left As System.Windows.Forms.PictureBox
    Friend WithEvents pic_CV_Right As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_CreditValue As System.Windows.Forms.Label
    Friend WithEvents lbl_Bankroll As System.Windows.Forms.Label
    Friend WithEvents pic_MaxBet As System.Windows.Forms.PictureBox
    Friend WithEvents Timer_Bet As System.Windows.Forms.Timer
    Friend WithEvents lbl_C_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_C_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_C_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_C_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_C_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_PokerHands As System.Windows.Forms.Label
    Friend WithEvents lbl_RF As System.Windows.Forms.Label
    Friend WithEvents lbl_SF As System.Windows.Forms.Label
    Friend WithEvents lbl_4K As System.Windows.Forms.Label
    Friend WithEvents lbl_FH As System.Windows.Forms.Label
    Friend WithEvents lbl_FL As System.Windows.Forms.Label
    Friend WithEvents lbl_ST As System.Windows.Forms.Label
    Friend WithEvents lbl_3K As System.Windows.Forms.Label
    Friend WithEvents lbl_2P As System.Windows.Forms.Label
    Friend WithEvents lbl_JB As System.Windows.Forms.Label
    Friend WithEvents lbl_RF_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_SF_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_4K_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_FH_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_FL_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_ST_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_3K_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_2P_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_JB_2 As System.Windows.Forms.Label
    Friend WithEvents lbl_RF_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_SF_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_4K_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_FH_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_FL_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_ST_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_3K_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_2P_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_JB_4 As System.Windows.Forms.Label
    Friend WithEvents lbl_RF_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_SF_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_4K_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_FH_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_FL_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_ST_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_3K_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_2P_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_JB_1 As System.Windows.Forms.Label
    Friend WithEvents lbl_RF_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_SF_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_4K_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_FH_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_FL_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_ST_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_3K_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_2P_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_JB_3 As System.Windows.Forms.Label
    Friend WithEvents lbl_RF_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_SF_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_4K_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_FH_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_FL_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_ST_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_3K_5 As System.Windows.Forms.Label
    Friend WithEvents lbl_2P_5 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.MainMenu1 = New System.Windows.Forms.MainMenu(Me.components)
        Me.mnu_Play = New System.Windows.Forms.MenuItem
        Me.mnu_Play_DealCards = New System.Windows.Forms.MenuItem
        Me.mnu_Play_DrawCards = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnu_Play_NewMachine = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnu_Play_Bankroll = New System.Windows.Forms.MenuItem
        Me.mnu_Play_Bankroll_100 = New System.Windows.Forms.MenuItem
        Me.mnu_Play_Bankroll_250 = New System.Windows.Forms.MenuItem
        Me.mnu_Play_Bankroll_500 = New System.Windows.Forms.MenuItem
        Me.mnu_Play_Bankroll_750 = New System.Windows.Forms.MenuItem
        Me.mnu_Play_Bankroll_1000 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnu_Play_Bankroll_MaxAmount = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnu_Play_Exit = New System.Windows.Forms.MenuItem
        Me.mnu_Options = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Game = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Game_Tens = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Game_Jacks = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Game_Queens = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Game_Kings = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Background = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Background_Standard = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Background_Others = New System.Windows.Forms.MenuItem
        Me.mnu_Options_CardBacks = New System.Windows.Forms.MenuItem
        Me.mnu_Options_CardBacks_Standard = New System.Windows.Forms.MenuItem
        Me.mnu_Options_CardBacks_Others = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnu_Options_ScreenSize = New System.Windows.Forms.MenuItem
        Me.mnu_Options_ScreenSize_800x600 = New System.Windows.Forms.MenuItem
        Me.mnu_Options_ScreenSize_1024x768 = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.mnu_Options_ExitSound = New System.Windows.Forms.MenuItem
        Me.mnu_Options_ExitSound_None = New System.Windows.Forms.MenuItem
        Me.mnu_Options_ExitSound_ThankYou = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.mnu_Options_ExitSound_Test = New System.Windows.Forms.MenuItem
        Me.mnu_Options_Sound = New System.Windows.Forms.MenuItem
        Me.mnu_Scores = New System.Windows.Forms.MenuItem
        Me.mnu_Scores_Stats = New System.Windows.Forms.MenuItem
        Me.mnu_Scores_HandsWon = New System.Windows.Forms.MenuItem
        Me.mnu_Scores_GS_Line = New System.Windows.Forms.MenuItem
        Me.mnu_Scores_OddsCalculator = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.mnu_Scores_Name = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.mnu_Scores_View = New System.Windows.Forms.MenuItem
        Me.mnu_Scores_AddScore = New System.Windows.Forms.MenuItem
        Me.mnu_Scores_Reset = New System.Windows.Forms.MenuItem
        Me.mnu_Internet = New System.Windows.Forms.MenuItem
        Me.mnu_Internet_Browser = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.mnu_Internet_VisitWebsite = New System.Windows.Forms.MenuItem
        Me.mnu_Internet_Register = New System.Windows.Forms.MenuItem
        Me.mnu_Internet_Support = New System.Windows.Forms.MenuItem
        Me.mnu_Internet_FreeUtility = New System.Windows.Forms.MenuItem
        Me.mnu_Help = New System.Windows.Forms.MenuItem
        Me.mnu_Help_Contents = New System.Windows.Forms.MenuItem
        Me.mnu_Help_PokerHands = New System.Windows.Forms.MenuItem
        Me.mnu_Help_About = New System.Windows.Forms.MenuItem
        Me.mnu_Help_Line = New System.Windows.Forms.MenuItem
        Me.mnu_Help_Register = New System.Windows.Forms.MenuItem
        Me.mnu_Help_Register_HowTo = New System.Windows.Forms.MenuItem
        Me.mnu_Help_Register_KeyID = New System.Windows.Forms.MenuItem
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.cMNU_MaxBankroll = New System.Windows.Forms.MenuItem
        Me.cMNU_NewMachine = New System.Windows.Forms.MenuItem
        Me.cMNU_GameStats = New System.Windows.Forms.MenuItem
        Me.cMNU_HandsWon = New System.Windows.Forms.MenuItem
        Me.cMNU_PokerHands = New System.Windows.Forms.MenuItem
        Me.cMNU_OddsCalculator = New System.Windows.Forms.MenuItem
        Me.cMNU_CardBacks = New System.Windows.Forms.MenuItem
        Me.cMNU_Backgrounds = New System.Windows.Forms.MenuItem
        Me.cMNU_Register = New System.Windows.Forms.MenuItem
        Me.cMNU_Website = New System.Windows.Forms.MenuItem
        Me.Timer_Down = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Up = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Bet = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_OhOh = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_PopUpNotice = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_DealBacks = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_DealUpCards = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_DrawBacks = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_DrawCards = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_CheckHands = New System.Windows.Forms.Timer(Me.components)
        Me.Timer_Final = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.pic_PH_Pulsar = New System.Windows.Forms.PictureBox
        Me.pic_Deal_Pulsar = New System.Windows.Forms.PictureBox
        Me.pic_Draw_Pulsar = New System.Windows.Forms.PictureBox
        Me.lbl_PokerHands = New System.Windows.Forms.Label
        Me.lbl_C_1 = New System.Windows.Forms.Label
        Me.lbl_C_2 = New System.Windows.Forms.Label
        Me.lbl_C_3 = New System.Windows.Forms.Label
        Me.lbl_C_4 = New System.Windows.Forms.Label
        Me.lbl_C_5 = New System.Windows.Forms.Label
        Me.lbl_RF = New System.Windows.Forms.Label
        Me.lbl_RF_1 = New System.Windows.Forms.Label
        Me.lbl_RF_2 = New System.Windows.Forms.Label
        Me.lbl_RF_3 = New System.Windows.Forms.Label
        Me.lbl_RF_4 = New System.Windows.Forms.Label
        Me.lbl_RF_5 = New System.Windows.Forms.Label
        Me.lbl_SF = New System.Windows.Forms.Label
        Me.lbl_SF_1 = New System.Windows.Forms.Label
        Me.lbl_SF_2 = New System.Windows.Forms.Label
        Me.lbl_SF_3 = New System.Windows.Forms.Label
        Me.lbl_SF_4 = New System.Windows.Forms.Label
        Me.lbl_SF_5 = New System.Windows.Forms.Label
        Me.lbl_4K = New System.Windows.Forms.Label
        Me.lbl_4K_1 = New System.Windows.Forms.Label
        Me.lbl_4K_2 = New System.Windows.Forms.Label
        Me.lbl_4K_3 = New System.Windows.Forms.Label
        Me.lbl_4K_4 = New System.Windows.Forms.Label
        Me.lbl_4K_5 = New System.Windows.Forms.Label
        Me.lbl_FH = New System.Windows.Forms.Label
        Me.lbl_FH_1 = New System.Windows.Forms.Label
        Me.lbl_FH_2 = New System.Windows.Forms.Label
        Me.lbl_FH_3 = New System.Windows.Forms.Label
        Me.lbl_FH_4 = New System.Windows.Forms.Label
        Me.lbl_FH_5 = New System.Windows.Forms.Label
        Me.lbl_FL = New System.Windows.Forms.Label
        Me.lbl_FL_1 = New System.Windows.Forms.Label
        Me.lbl_FL_2 = New System.Windows.Forms.Label
        Me.lbl_FL_3 = New System.Windows.Forms.Label
        Me.lbl_FL_4 = New System.Windows.Forms.Label
        Me.lbl_FL_5 = New System.Windows.Forms.Label
        Me.lbl_ST = New System.Windows.Forms.Label
        Me.lbl_ST_1 = New System.Windows.Forms.Label
        Me.lbl_ST_2 = New System.Windows.Forms.Label
        Me.lbl_ST_3 = New System.Windows.Forms.Label
        Me.lbl_ST_4 = New System.Windows.Forms.Label
        Me.lbl_ST_5 = New System.Windows.Forms.Label
        Me.lbl_3K = New System.Windows.Forms.Label
        Me.lbl_3K_1 = New System.Windows.Forms.Label
        Me.lbl_3K_2 = New System.Windows.Forms.Label
        Me.lbl_3K_3 = New System.Windows.Forms.Label
        Me.lbl_3K_4 = New System.Windows.Forms.Label
        Me.lbl_3K_5 = New System.Windows.Forms.Label
        Me.lbl_2P = New System.Windows.Forms.Label
        Me.lbl_2P_1 = New System.Windows.Forms.Label
        Me.lbl_2P_2 = New System.Windows.Forms.Label
        Me.lbl_2P_3 = New System.Windows.Forms.Label
        Me.lbl_2P_4 = New System.Windows.Forms.Label
        Me.lbl_2P_5 = New System.Windows.Forms.Label
        Me.lbl_JB = New System.Windows.Forms.Label
        Me.lbl_JB_1 = New System.Windows.Forms.Label
        Me.lbl_JB_2 = New System.Windows.Forms.Label
        Me.lbl_JB_3 = New System.Windows.Forms.Label
        Me.lbl_JB_4 = New System.Windows.Forms.Label
        Me.lbl_JB_5 = New System.Windows.Forms.Label
        Me.pic_Center_GameType = New System.Windows.Forms.PictureBox
        Me.lbl_AmountBet = New System.Windows.Forms.Label
        Me.lbl_AmountPaid = New System.Windows.Forms.Label
        Me.lbl_AvailableBets = New System.Windows.Forms.Label
        Me.lbl_Bankroll = New System.Windows.Forms.Label
        Me.lbl_CreditValue = New System.Windows.Forms.Label
        Me.pic_Card_1 = New System.Windows.Forms.PictureBox
        Me.pic_Card_2 = New System.Windows.Forms.PictureBox
        Me.pic_Card_3 = New System.Windows.Forms.PictureBox
        Me.pic_Card_4 = New System.Windows.Forms.PictureBox
        Me.pic_Card_5 = New System.Windows.Forms.PictureBox
        Me.pic_Hold_1 = New System.Windows.Forms.PictureBox
        Me.pic_Hold_2 = New System.Windows.Forms.PictureBox
        Me.pic_Hold_3 = New System.Windows.Forms.PictureBox
        Me.pic_Hold_4 = New System.Windows.Forms.PictureBox
        Me.pic_Hold_5 = New System.Windows.Forms.PictureBox
        Me.pic_DealCards = New System.Windows.Forms.PictureBox
        Me.pic_BetOne = New System.Windows.Forms.PictureBox
        Me.pic_CV_Left = New System.Windows.Forms.PictureBox
        Me.pic_CV_Right = New System.Windows.Forms.PictureBox
        Me.pic_MaxBet = New System.Windows.Forms.PictureBox
        Me.pic_DrawCards = New System.Windows.Forms.PictureBox
        Me.lbl_GameName = New System.Windows.Forms.Label
        Me.pic_NameHolder = New System.Windows.Forms.PictureBox
        Me.pic_Logo_Horizontal = New System.Windows.Forms.PictureBox
        Me.pic_Logo_Vertical = New System.Windows.Forms.PictureBox
        Me.lbl_Won_RF = New System.Windows.Forms.Label
        Me.lbl_Won_SF = New System.Windows.Forms.Label
        Me.lbl_Won_4K = New System.Windows.Forms.Label
        Me.lbl_Won_FH = New System.Windows.Forms.Label
        Me.lbl_Won_FL = New System.Windows.Forms.Label
        Me.lbl_Won_ST = New System.Windows.Forms.Label
        Me.lbl_Won_3K = New System.Windows.Forms.Label
        Me.lbl_Won_2P = New System.Windows.Forms.Label
        Me.lbl_Won_JB = New System.Windows.Forms.Label
        Me.pic_GameType = New System.Windows.Forms.PictureBox
        Me.pic_HandsWon = New System.Windows.Forms.PictureBox
        Me.lbl_GS_1 = New System.Windows.Forms.Label
        Me.lbl_GS_Bankroll = New System.Windows.Forms.Label
        Me.lbl_GS_2 = New System.Windows.Forms.Label
        Me.lbl_GS_AmtBet = New System.Windows.Forms.Label
        Me.lbl_GS_3 = New System.Windows.Forms.Label
        Me.lbl_GS_AvgBet = New System.Windows.Forms.Label
        Me.lbl_GS_4 = New System.Windows.Forms.Label
        Me.lbl_GS_NumHands = New System.Windows.Forms.Label
        Me.lbl_GS_5 = New System.Windows.Forms.Label
        Me.lbl_GS_HandsWon = New System.Windows.Forms.Label
        Me.lbl_GS_6 = New System.Windows.Forms.Label
        Me.lbl_GS_WonPct = New System.Windows.Forms.Label
        Me.lbl_GS_7 = New System.Windows.Forms.Label
        Me.lbl_GS_AmtWon = New System.Windows.Forms.Label
        Me.lbl_GS_8 = New System.Windows.Forms.Label
        Me.lbl_GS_HandsLost = New System.Windows.Forms.Label
        Me.lbl_GS_9 = New System.Windows.Forms.Label
        Me.lbl_GS_LostPct = New System.Windows.Forms.Label
        Me.lbl_GS_10 = New System.Windows.Forms.Label
        Me.lbl_GS_AmtLost = New System.Windows.Forms.Label
        Me.lbl_GS_11 = New System.Windows.Forms.Label
        Me.lbl_GS_NetWinnings = New System.Windows.Forms.Label
        Me.pic_GameStats = New System.Windows.Forms.PictureBox
        Me.lbl_HiQS = New System.Windows.Forms.Label
        Me.pic_HiQS = New System.Windows.Forms.PictureBox
        Me.lbl_TotalGames = New System.Windows.Forms.Label
        Me.pic_FreeGames = New System.Windows.Forms.PictureBox
        Me.pic_Slot_Machine = New System.Windows.Forms.PictureBox
        Me.SuspendLayout()
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Play, Me.mnu_Options, Me.mnu_Scores, Me.mnu_Internet, Me.mnu_Help})
        '
        'mnu_Play
        '
        Me.mnu_Play.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Play_DealCards, Me.mnu_Play_DrawCards, Me.MenuItem1, Me.mnu_Play_NewMachine, Me.MenuItem2, Me.mnu_Play_Bankroll, Me.MenuItem4, Me.mnu_Play_Exit})
        Me.mnu_Play.Text = "&Play"
        '
        'mnu_Play_DealCards
        '
        Me.mnu_Play_DealCards.Text = "Deal Cards"
        '
        'mnu_Play_DrawCards
        '
        Me.mnu_Play_DrawCards.Text = "Draw Cards"
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "-"
        '
        'mnu_Play_NewMachine
        '
        Me.mnu_Play_NewMachine.Text = "New Machine"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "-"
        '
        'mnu_Play_Bankroll
        '
        Me.mnu_Play_Bankroll.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Play_Bankroll_100, Me.mnu_Play_Bankroll_250, Me.mnu_Play_Bankroll_500, Me.mnu_Play_Bankroll_750, Me.mnu_Play_Bankroll_1000, Me.MenuItem3, Me.mnu_Play_Bankroll_MaxAmount})
        Me.mnu_Play_Bankroll.Text = "Bankroll"
        '
        'mnu_Play_Bankroll_100
        '
        Me.mnu_Play_Bankroll_100.Text = "$100"
        '
        'mnu_Play_Bankroll_250
        '
        Me.mnu_Play_Bankroll_250.Text = "$250"
        '
        'mnu_Play_Bankroll_500
        '
        Me.mnu_Play_Bankroll_500.Text = "$500"
        '
        'mnu_Play_Bankroll_750
        '
        Me.mnu_Play_Bankroll_750.Text = "$750"
        '
        'mnu_Play_Bankroll_1000
        '
        Me.mnu_Play_Bankroll_1000.Text = "$1,000"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "-"
        '
        'mnu_Play_Bankroll_MaxAmount
        '
        Me.mnu_Play_Bankroll_MaxAmount.Text = "Maximum Amount"
        '
        'MenuItem4
        '
        Me.MenuItem4.Text = "-"
        '
        'mnu_Play_Exit
        '
        Me.mnu_Play_Exit.Text = "Exit"
        '
        'mnu_Options
        '
        Me.mnu_Options.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_Game, Me.MenuItem5, Me.mnu_Options_Background, Me.mnu_Options_CardBacks, Me.MenuItem6, Me.mnu_Options_ScreenSize, Me.MenuItem7, Me.mnu_Options_ExitSound, Me.mnu_Options_Sound})
        Me.mnu_Options.Text = "&Options"
        '
        'mnu_Options_Game
        '
        Me.mnu_Options_Game.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_Game_Tens, Me.mnu_Options_Game_Jacks, Me.mnu_Options_Game_Queens, Me.mnu_Options_Game_Kings})
        Me.mnu_Options_Game.Text = "Game"
        '
        'mnu_Options_Game_Tens
        '
        Me.mnu_Options_Game_Tens.Text = "Tens or Better"
        '
        'mnu_Options_Game_Jacks
        '
        Me.mnu_Options_Game_Jacks.Text = "Jacks or Better"
        '
        'mnu_Options_Game_Queens
        '
        Me.mnu_Options_Game_Queens.Text = "Queens or Better"
        '
        'mnu_Options_Game_Kings
        '
        Me.mnu_Options_Game_Kings.Text = "Kings or Better"
        '
        'MenuItem5
        '
        Me.MenuItem5.Text = "-"
        '
        'mnu_Options_Background
        '
        Me.mnu_Options_Background.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_Background_Standard, Me.mnu_Options_Background_Others})
        Me.mnu_Options_Background.Text = "Background"
        '
        'mnu_Options_Background_Standard
        '
        Me.mnu_Options_Background_Standard.Text = "Standard"
        '
        'mnu_Options_Background_Others
        '
        Me.mnu_Options_Background_Others.Text = "Others"
        '
        'mnu_Options_CardBacks
        '
        Me.mnu_Options_CardBacks.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_CardBacks_Standard, Me.mnu_Options_CardBacks_Others})
        Me.mnu_Options_CardBacks.Text = "Card Backs"
        '
        'mnu_Options_CardBacks_Standard
        '
        Me.mnu_Options_CardBacks_Standard.Text = "Standard"
        '
        'mnu_Options_CardBacks_Others
        '
        Me.mnu_Options_CardBacks_Others.Text = "Others"
        '
        'MenuItem6
        '
        Me.MenuItem6.Text = "-"
        '
        'mnu_Options_ScreenSize
        '
        Me.mnu_Options_ScreenSize.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_ScreenSize_800x600, Me.mnu_Options_ScreenSize_1024x768})
        Me.mnu_Options_ScreenSize.Text = "Screen Size"
        '
        'mnu_Options_ScreenSize_800x600
        '
        Me.mnu_Options_ScreenSize_800x600.Text = "800 x 600"
        '
        'mnu_Options_ScreenSize_1024x768
        '
        Me.mnu_Options_ScreenSize_1024x768.Text = "1024 x 768"
        '
        'MenuItem7
        '
        Me.MenuItem7.Text = "-"
        '
        'mnu_Options_ExitSound
        '
        Me.mnu_Options_ExitSound.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Options_ExitSound_None, Me.mnu_Options_ExitSound_ThankYou, Me.MenuItem10, Me.mnu_Options_ExitSound_Test})
        Me.mnu_Options_ExitSound.Text = "Exit Sound"
        '
        'mnu_Options_ExitSound_None
        '
        Me.mnu_Options_ExitSound_None.Text = "None"
        '
        'mnu_Options_ExitSound_ThankYou
        '
        Me.mnu_Options_ExitSound_ThankYou.Text = "Thank You"
        '
        'MenuItem10
        '
        Me.MenuItem10.Text = "-"
        '
        'mnu_Options_ExitSound_Test
        '
        Me.mnu_Options_ExitSound_Test.Text = "Test"
        '
        'mnu_Options_Sound
        '
        Me.mnu_Options_Sound.Text = "Sound"
        '
        'mnu_Scores
        '
        Me.mnu_Scores.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Scores_Stats, Me.mnu_Scores_HandsWon, Me.mnu_Scores_GS_Line, Me.mnu_Scores_OddsCalculator, Me.MenuItem11, Me.mnu_Scores_Name, Me.MenuItem14, Me.mnu_Scores_View, Me.mnu_Scores_AddScore, Me.mnu_Scores_Reset})
        Me.mnu_Scores.Text = "&Scores"
        '
        'mnu_Scores_Stats
        '
        Me.mnu_Scores_Stats.Text = "Game Stats"
        '
        'mnu_Scores_HandsWon
        '
        Me.mnu_Scores_HandsWon.Text = "Hands Won"
        '
        'mnu_Scores_GS_Line
        '
        Me.mnu_Scores_GS_Line.Text = "-"
        '
        'mnu_Scores_OddsCalculator
        '
        Me.mnu_Scores_OddsCalculator.Text = "Odds Calculator"
        '
        'MenuItem11
        '
        Me.MenuItem11.Text = "-"
        '
        'mnu_Scores_Name
        '
        Me.mnu_Scores_Name.Text = "Enter Game Name"
        '
        'MenuItem14
        '
        Me.MenuItem14.Text = "-"
        '
        'mnu_Scores_View
        '
        Me.mnu_Scores_View.Text = "View Top 10"
        '
        'mnu_Scores_AddScore
        '
        Me.mnu_Scores_AddScore.Text = "Add Score"
        '
        'mnu_Scores_Reset
        '
        Me.mnu_Scores_Reset.Text = "Reset Top 10"
        '
        'mnu_Internet
        '
        Me.mnu_Internet.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Internet_Browser, Me.MenuItem16, Me.mnu_Internet_VisitWebsite, Me.mnu_Internet_Register, Me.mnu_Internet_Support, Me.mnu_Internet_FreeUtility})
        Me.mnu_Internet.Text = "&Internet"
        '
        'mnu_Internet_Browser
        '
        Me.mnu_Internet_Browser.Text = "Browser Setup"
        '
        'MenuItem16
        '
        Me.MenuItem16.Text = "-"
        '
        'mnu_Internet_VisitWebsite
        '
        Me.mnu_Internet_VisitWebsite.Text = "Visit Website"
        '
        'mnu_Internet_Register
        '
        Me.mnu_Internet_Register.Text = "Register"
        '
        'mnu_Internet_Support
        '
        Me.mnu_Internet_Support.Text = "Support"
        '
        'mnu_Internet_FreeUtility
        '
        Me.mnu_Internet_FreeUtility.Text = "Free Utility"
        '
        'mnu_Help
        '
        Me.mnu_Help.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Help_Contents, Me.mnu_Help_PokerHands, Me.mnu_Help_About, Me.mnu_Help_Line, Me.mnu_Help_Register})
        Me.mnu_Help.Text = "&Help"
        '
        'mnu_Help_Contents
        '
        Me.mnu_Help_Contents.Shortcut = System.Windows.Forms.Shortcut.F1
        Me.mnu_Help_Contents.Text = "Contents"
        '
        'mnu_Help_PokerHands
        '
        Me.mnu_Help_PokerHands.Text = "Poker Hands"
        '
        'mnu_Help_About
        '
        Me.mnu_Help_About.Text = "About"
        '
        'mnu_Help_Line
        '
        Me.mnu_Help_Line.Text = "-"
        '
        'mnu_Help_Register
        '
        Me.mnu_Help_Register.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnu_Help_Register_HowTo, Me.mnu_Help_Register_KeyID})
        Me.mnu_Help_Register.Text = "Register"
        '
        'mnu_Help_Register_HowTo
        '
        Me.mnu_Help_Register_HowTo.Text = "How To"
        '
        'mnu_Help_Register_KeyID
        '
        Me.mnu_Help_Register_KeyID.Text = "Key ID"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cMNU_MaxBankroll, Me.cMNU_NewMachine, Me.cMNU_GameStats, Me.cMNU_HandsWon, Me.cMNU_PokerHands, Me.cMNU_OddsCalculator, Me.cMNU_CardBacks, Me.cMNU_Backgrounds, Me.cMNU_Register, Me.cMNU_Website})
        '
        'cMNU_MaxBankroll
        '
        Me.cMNU_MaxBankroll.Text = "Max Bankroll"
        '
        'cMNU_NewMachine
        '
        Me.cMNU_NewMachine.Text = "New Machine"
        '
        'cMNU_GameStats
        '
        Me.cMNU_GameStats.Text = "Game Stats"
        '
        'cMNU_HandsWon
        '
        Me.cMNU_HandsWon.Text = "Hands Won"
        '
        'cMNU_PokerHands
        '
        Me.cMNU_PokerHands.Text = "Poker Hands"
        '
        'cMNU_OddsCalculator
        '
        Me.cMNU_OddsCalculator.Text = "Odds Calculator"
        '
        'cMNU_CardBacks
        '
        Me.cMNU_CardBacks.Text = "Card Backs"
        '
        'cMNU_Backgrounds
        '
        Me.cMNU_Backgrounds.Text = "Backgrounds"
        '
        'cMNU_Register
        '
        Me.cMNU_Register.Text = "Register"
        '
        'cMNU_Website
        '
        Me.cMNU_Website.Text = "Website"
        '
        'Timer_Down
        '
        Me.Timer_Down.Interval = 50
        '
        'Timer_Up
        '
        Me.Timer_Up.Interval = 150
        '
        'Timer_Bet
        '
        Me.Timer_Bet.Interval = 100
        '
        'Timer_OhOh
        '
        Me.Timer_OhOh.Interval = 100
        '
        'Timer_PopUpNotice
        '
        Me.Timer_PopUpNotice.Interval = 450
        '
        'Timer_DealBacks
        '
        Me.Timer_DealBacks.Interval = 100
        '
        'Timer_DealUpCards
        '
        Me.Timer_DealUpCards.Interval = 200
        '
        'Timer_DrawBacks
        '
        Me.Timer_DrawBacks.Interval = 100
        '
        'Timer_DrawCards
        '
        Me.Timer_DrawCards.Interval = 450
        '
        'Timer_CheckHands
        '
        Me.Timer_CheckHands.Interval = 300
        '
        'Timer_Final
        '
        Me.Timer_Final.Interval = 300
        '
        'pic_PH_Pulsar
        '
        Me.pic_PH_Pulsar.Image = Global.Video_Poker.My.Resources.Resources.Pulsar
        Me.pic_PH_Pulsar.Size = New System.Drawing.Size(16, 16)
        '
        'pic_Deal_Pulsar
        '
        Me.pic_Deal_Pulsar.Image = Global.Video_Poker.My.Resources.Resources.Pulsar
        Me.pic_Deal_Pulsar.Size = New System.Drawing.Size(16, 16)
        '
        'pic_Draw_Pulsar
        '
        Me.pic_Draw_Pulsar.Image = Global.Video_Poker.My.Resources.Resources.Pulsar
        Me.pic_Draw_Pulsar.Size = New System.Drawing.Size(16, 16)
        Me.pic_Draw_Pulsar.Visible = False
        '
        'lbl_PokerHands
        '
        Me.lbl_PokerHands.Size = New System.Drawing.Size(168, 20)
        Me.lbl_PokerHands.Text = "Poker Hands"
        '
        'lbl_C_1
        '
        Me.lbl_C_1.Size = New System.Drawing.Size(70, 20)
        Me.lbl_C_1.Text = "1 Coin"
        '
        'lbl_C_2
        '
        Me.lbl_C_2.Size = New System.Drawing.Size(70, 20)
        Me.lbl_C_2.Text = "2 Coins"
        '
        'lbl_C_3
        '
        Me.lbl_C_3.Size = New System.Drawing.Size(70, 20)
        Me.lbl_C_3.Text = "3 Coins"
        '
        'lbl_C_4
        '
        Me.lbl_C_4.Size = New System.Drawing.Size(70, 20)
        Me.lbl_C_4.Text = "4 Coins"
        '
        'lbl_C_5
        '
        Me.lbl_C_5.Size = New System.Drawing.Size(70, 20)
        Me.lbl_C_5.Text = "5 Coins"
        '
        'lbl_RF
        '
        Me.lbl_RF.Size = New System.Drawing.Size(174, 16)
        Me.lbl_RF.Text = "  Royal Flush"
        '
        'lbl_RF_1
        '
        Me.lbl_RF_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_RF_1.Text = "250"
        '
        'lbl_RF_2
        '
        Me.lbl_RF_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_RF_2.Text = "500"
        '
        'lbl_RF_3
        '
        Me.lbl_RF_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_RF_3.Text = "750"
        '
        'lbl_RF_4
        '
        Me.lbl_RF_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_RF_4.Text = "1000"
        '
        'lbl_RF_5
        '
        Me.lbl_RF_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_RF_5.Text = "4000"
        '
        'lbl_SF
        '
        Me.lbl_SF.Size = New System.Drawing.Size(174, 16)
        Me.lbl_SF.Text = "  Straight Flush"
        '
        'lbl_SF_1
        '
        Me.lbl_SF_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_SF_1.Text = "50"
        '
        'lbl_SF_2
        '
        Me.lbl_SF_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_SF_2.Text = "100"
        '
        'lbl_SF_3
        '
        Me.lbl_SF_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_SF_3.Text = "150"
        '
        'lbl_SF_4
        '
        Me.lbl_SF_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_SF_4.Text = "200"
        '
        'lbl_SF_5
        '
        Me.lbl_SF_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_SF_5.Text = "250"
        '
        'lbl_4K
        '
        Me.lbl_4K.Size = New System.Drawing.Size(174, 16)
        Me.lbl_4K.Text = "  4 of a Kind"
        '
        'lbl_4K_1
        '
        Me.lbl_4K_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_4K_1.Text = "25"
        '
        'lbl_4K_2
        '
        Me.lbl_4K_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_4K_2.Text = "50"
        '
        'lbl_4K_3
        '
        Me.lbl_4K_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_4K_3.Text = "75"
        '
        'lbl_4K_4
        '
        Me.lbl_4K_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_4K_4.Text = "100"
        '
        'lbl_4K_5
        '
        Me.lbl_4K_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_4K_5.Text = "125"
        '
        'lbl_FH
        '
        Me.lbl_FH.Size = New System.Drawing.Size(174, 16)
        Me.lbl_FH.Text = "  Full House"
        '
        'lbl_FH_1
        '
        Me.lbl_FH_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FH_1.Text = "9"
        '
        'lbl_FH_2
        '
        Me.lbl_FH_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FH_2.Text = "18"
        '
        'lbl_FH_3
        '
        Me.lbl_FH_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FH_3.Text = "27"
        '
        'lbl_FH_4
        '
        Me.lbl_FH_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FH_4.Text = "36"
        '
        'lbl_FH_5
        '
        Me.lbl_FH_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FH_5.Text = "45"
        '
        'lbl_FL
        '
        Me.lbl_FL.Size = New System.Drawing.Size(174, 16)
        Me.lbl_FL.Text = "  Flush"
        '
        'lbl_FL_1
        '
        Me.lbl_FL_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FL_1.Text = "6"
        '
        'lbl_FL_2
        '
        Me.lbl_FL_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FL_2.Text = "12"
        '
        'lbl_FL_3
        '
        Me.lbl_FL_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FL_3.Text = "18"
        '
        'lbl_FL_4
        '
        Me.lbl_FL_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FL_4.Text = "24"
        '
        'lbl_FL_5
        '
        Me.lbl_FL_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_FL_5.Text = "30"
        '
        'lbl_ST
        '
        Me.lbl_ST.Size = New System.Drawing.Size(174, 16)
        Me.lbl_ST.Text = "  Straight"
        '
        'lbl_ST_1
        '
        Me.lbl_ST_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_ST_1.Text = "4"
        '
        'lbl_ST_2
        '
        Me.lbl_ST_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_ST_2.Text = "8"
        '
        'lbl_ST_3
        '
        Me.lbl_ST_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_ST_3.Text = "12"
        '
        'lbl_ST_4
        '
        Me.lbl_ST_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_ST_4.Text = "16"
        '
        'lbl_ST_5
        '
        Me.lbl_ST_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_ST_5.Text = "20"
        '
        'lbl_3K
        '
        Me.lbl_3K.Size = New System.Drawing.Size(174, 16)
        Me.lbl_3K.Text = "  3 of a Kind"
        '
        'lbl_3K_1
        '
        Me.lbl_3K_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_3K_1.Text = "3"
        '
        'lbl_3K_2
        '
        Me.lbl_3K_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_3K_2.Text = "6"
        '
        'lbl_3K_3
        '
        Me.lbl_3K_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_3K_3.Text = "9"
        '
        'lbl_3K_4
        '
        Me.lbl_3K_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_3K_4.Text = "12"
        '
        'lbl_3K_5
        '
        Me.lbl_3K_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_3K_5.Text = "15"
        '
        'lbl_2P
        '
        Me.lbl_2P.Size = New System.Drawing.Size(174, 16)
        Me.lbl_2P.Text = "  Two Pair"
        '
        'lbl_2P_1
        '
        Me.lbl_2P_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_2P_1.Text = "2"
        '
        'lbl_2P_2
        '
        Me.lbl_2P_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_2P_2.Text = "4"
        '
        'lbl_2P_3
        '
        Me.lbl_2P_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_2P_3.Text = "6"
        '
        'lbl_2P_4
        '
        Me.lbl_2P_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_2P_4.Text = "8"
        '
        'lbl_2P_5
        '
        Me.lbl_2P_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_2P_5.Text = "10"
        '
        'lbl_JB
        '
        Me.lbl_JB.Size = New System.Drawing.Size(174, 16)
        Me.lbl_JB.Text = "  Jacks or Better"
        '
        'lbl_JB_1
        '
        Me.lbl_JB_1.Size = New System.Drawing.Size(70, 16)
        Me.lbl_JB_1.Text = "1"
        '
        'lbl_JB_2
        '
        Me.lbl_JB_2.Size = New System.Drawing.Size(70, 16)
        Me.lbl_JB_2.Text = "2"
        '
        'lbl_JB_3
        '
        Me.lbl_JB_3.Size = New System.Drawing.Size(70, 16)
        Me.lbl_JB_3.Text = "3"
        '
        'lbl_JB_4
        '
        Me.lbl_JB_4.Size = New System.Drawing.Size(70, 16)
        Me.lbl_JB_4.Text = "4"
        '
        'lbl_JB_5
        '
        Me.lbl_JB_5.Size = New System.Drawing.Size(70, 16)
        Me.lbl_JB_5.Text = "5"
        '
        'pic_Center_GameType
        '
        Me.pic_Center_GameType.Size = New System.Drawing.Size(150, 18)
        '
        'lbl_AmountBet
        '
        Me.lbl_AmountBet.Size = New System.Drawing.Size(82, 20)
        Me.lbl_AmountBet.Text = "$1.00"
        Me.lbl_AmountBet.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_AmountPaid
        '
        Me.lbl_AmountPaid.Size = New System.Drawing.Size(82, 20)
        Me.lbl_AmountPaid.Text = "$0"
        Me.lbl_AmountPaid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_AvailableBets
        '
        Me.lbl_AvailableBets.Size = New System.Drawing.Size(82, 20)
        Me.lbl_AvailableBets.Text = "0"
        Me.lbl_AvailableBets.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Bankroll
        '
        Me.lbl_Bankroll.Size = New System.Drawing.Size(82, 20)
        Me.lbl_Bankroll.Text = "$0"
        Me.lbl_Bankroll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_CreditValue
        '
        Me.lbl_CreditValue.Size = New System.Drawing.Size(54, 16)
        Me.lbl_CreditValue.Text = "$1.00"
        Me.lbl_CreditValue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_Card_1
        '
        Me.pic_Card_1.Size = New System.Drawing.Size(100, 134)
        '
        'pic_Card_2
        '
        Me.pic_Card_2.Size = New System.Drawing.Size(100, 134)
        '
        'pic_Card_3
        '
        Me.pic_Card_3.Size = New System.Drawing.Size(100, 134)
        '
        'pic_Card_4
        '
        Me.pic_Card_4.Size = New System.Drawing.Size(100, 134)
        '
        'pic_Card_5
        '
        Me.pic_Card_5.Size = New System.Drawing.Size(100, 134)
        '
        'pic_Hold_1
        '
        Me.pic_Hold_1.Image = Global.Video_Poker.My.Resources.Resources.Hold_Up_F
        Me.pic_Hold_1.Size = New System.Drawing.Size(82, 30)
        '
        'pic_Hold_2
        '
        Me.pic_Hold_2.Image = Global.Video_Poker.My.Resources.Resources.Hold_Up_F
        Me.pic_Hold_2.Size = New System.Drawing.Size(82, 30)
        '
        'pic_Hold_3
        '
        Me.pic_Hold_3.Image = Global.Video_Poker.My.Resources.Resources.Hold_Up_F
        Me.pic_Hold_3.Size = New System.Drawing.Size(82, 30)
        '
        'pic_Hold_4
        '
        Me.pic_Hold_4.Image = Global.Video_Poker.My.Resources.Resources.Hold_Up_F
        Me.pic_Hold_4.Size = New System.Drawing.Size(82, 30)
        '
        'pic_Hold_5
        '
        Me.pic_Hold_5.Image = Global.Video_Poker.My.Resources.Resources.Hold_Up_F
        Me.pic_Hold_5.Size = New System.Drawing.Size(82, 30)
        '
        'pic_DealCards
        '
        Me.pic_DealCards.Image = Global.Video_Poker.My.Resources.Resources.DealCards_Up
        Me.pic_DealCards.Size = New System.Drawing.Size(82, 48)
        '
        'pic_BetOne
        '
        Me.pic_BetOne.Image = Global.Video_Poker.My.Resources.Resources.BetOne_Up
        Me.pic_BetOne.Size = New System.Drawing.Size(82, 48)
        '
        'pic_CV_Left
        '
        Me.pic_CV_Left.Image = Global.Video_Poker.My.Resources.Resources.CV_Left_Up
        Me.pic_CV_Left.Size = New System.Drawing.Size(24, 24)
        '
        'pic_CV_Right
        '
        Me.pic_CV_Right.Image = Global.Video_Poker.My.Resources.Resources.CV_Right_Up
        Me.pic_CV_Right.Size = New System.Drawing.Size(24, 24)
        '
        'pic_MaxBet
        '
        Me.pic_MaxBet.Image = Global.Video_Poker.My.Resources.Resources.MaxBet_Up
        Me.pic_MaxBet.Size = New System.Drawing.Size(82, 48)
        '
        'pic_DrawCards
        '
        Me.pic_DrawCards.Image = Global.Video_Poker.My.Resources.Resources.DrawCards_Up
        Me.pic_DrawCards.Size = New System.Drawing.Size(82, 48)
        '
        'lbl_GameName
        '
        Me.lbl_GameName.Size = New System.Drawing.Size(154, 38)
        Me.lbl_GameName.Text = "Game Name"
        Me.lbl_GameName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_NameHolder
        '
        Me.pic_NameHolder.Image = Global.Video_Poker.My.Resources.Resources.Name_Holder
        Me.pic_NameHolder.Size = New System.Drawing.Size(180, 56)
        '
        'pic_Logo_Horizontal
        '
        Me.pic_Logo_Horizontal.Image = Global.Video_Poker.My.Resources.Resources.Logo_Horizontal
        Me.pic_Logo_Horizontal.Size = New System.Drawing.Size(580, 70)
        '
        'pic_Logo_Vertical
        '
        Me.pic_Logo_Vertical.Image = Global.Video_Poker.My.Resources.Resources.Logo_Vertical
        Me.pic_Logo_Vertical.Size = New System.Drawing.Size(60, 480)
        '
        'lbl_Won_RF
        '
        Me.lbl_Won_RF.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_RF.Text = "0"
        Me.lbl_Won_RF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_SF
        '
        Me.lbl_Won_SF.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_SF.Text = "0"
        Me.lbl_Won_SF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_4K
        '
        Me.lbl_Won_4K.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_4K.Text = "0"
        Me.lbl_Won_4K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_FH
        '
        Me.lbl_Won_FH.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_FH.Text = "0"
        Me.lbl_Won_FH.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_FL
        '
        Me.lbl_Won_FL.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_FL.Text = "0"
        Me.lbl_Won_FL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_ST
        '
        Me.lbl_Won_ST.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_ST.Text = "0"
        Me.lbl_Won_ST.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_3K
        '
        Me.lbl_Won_3K.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_3K.Text = "0"
        Me.lbl_Won_3K.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_2P
        '
        Me.lbl_Won_2P.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_2P.Text = "0"
        Me.lbl_Won_2P.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lbl_Won_JB
        '
        Me.lbl_Won_JB.Size = New System.Drawing.Size(34, 20)
        Me.lbl_Won_JB.Text = "0"
        Me.lbl_Won_JB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_GameType
        '
        Me.pic_GameType.Size = New System.Drawing.Size(184, 40)
        '
        'pic_HandsWon
        '
        Me.pic_HandsWon.Image = Global.Video_Poker.My.Resources.Resources.Hands_Won
        Me.pic_HandsWon.Size = New System.Drawing.Size(184, 300)
        '
        'lbl_GS_1
        '
        Me.lbl_GS_1.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_1.Text = "Bankroll"
        '
        'lbl_GS_Bankroll
        '
        Me.lbl_GS_Bankroll.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_Bankroll.Text = "$0"
        '
        'lbl_GS_2
        '
        Me.lbl_GS_2.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_2.Text = "Amount Bet"
        '
        'lbl_GS_AmtBet
        '
        Me.lbl_GS_AmtBet.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_AmtBet.Text = "$0"
        '
        'lbl_GS_3
        '
        Me.lbl_GS_3.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_3.Text = "Average Bet"
        '
        'lbl_GS_AvgBet
        '
        Me.lbl_GS_AvgBet.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_AvgBet.Text = "$0"
        '
        'lbl_GS_4
        '
        Me.lbl_GS_4.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_4.Text = "Hands Played"
        '
        'lbl_GS_NumHands
        '
        Me.lbl_GS_NumHands.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_NumHands.Text = "0"
        '
        'lbl_GS_5
        '
        Me.lbl_GS_5.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_5.Text = "Hands Won"
        '
        'lbl_GS_HandsWon
        '
        Me.lbl_GS_HandsWon.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_HandsWon.Text = "0"
        '
        'lbl_GS_6
        '
        Me.lbl_GS_6.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_6.Text = "Won %"
        '
        'lbl_GS_WonPct
        '
        Me.lbl_GS_WonPct.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_WonPct.Text = "0%"
        '
        'lbl_GS_7
        '
        Me.lbl_GS_7.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_7.Text = "Amount Won"
        '
        'lbl_GS_AmtWon
        '
        Me.lbl_GS_AmtWon.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_AmtWon.Text = "$0"
        '
        'lbl_GS_8
        '
        Me.lbl_GS_8.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_8.Text = "Hands Lost"
        '
        'lbl_GS_HandsLost
        '
        Me.lbl_GS_HandsLost.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_HandsLost.Text = "0"
        '
        'lbl_GS_9
        '
        Me.lbl_GS_9.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_9.Text = "Lost %"
        '
        'lbl_GS_LostPct
        '
        Me.lbl_GS_LostPct.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_LostPct.Text = "0%"
        '
        'lbl_GS_10
        '
        Me.lbl_GS_10.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_10.Text = "Amount Lost"
        '
        'lbl_GS_AmtLost
        '
        Me.lbl_GS_AmtLost.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_AmtLost.Text = "$0"
        '
        'lbl_GS_11
        '
        Me.lbl_GS_11.Size = New System.Drawing.Size(100, 20)
        Me.lbl_GS_11.Text = "Net Winnings"
        '
        'lbl_GS_NetWinnings
        '
        Me.lbl_GS_NetWinnings.ForeColor = System.Drawing.Color.Cyan
        Me.lbl_GS_NetWinnings.Size = New System.Drawing.Size(72, 20)
        Me.lbl_GS_NetWinnings.Text = "$0"
        '
        'pic_GameStats
        '
        Me.pic_GameStats.Image = Global.Video_Poker.My.Resources.Resources.Game_Stats
        Me.pic_GameStats.Size = New System.Drawing.Size(190, 360)
        '
        'lbl_HiQS
        '
        Me.lbl_HiQS.Size = New System.Drawing.Size(162, 42)
        Me.lbl_HiQS.Text = "Hi-Quality Software"
        Me.lbl_HiQS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_HiQS
        '
        Me.pic_HiQS.Image = Global.Video_Poker.My.Resources.Resources.HiQS
        Me.pic_HiQS.Size = New System.Drawing.Size(180, 60)
        '
        'lbl_TotalGames
        '
        Me.lbl_TotalGames.Size = New System.Drawing.Size(60, 20)
        Me.lbl_TotalGames.Text = "1,000"
        Me.lbl_TotalGames.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pic_FreeGames
        '
        Me.pic_FreeGames.Image = Global.Video_Poker.My.Resources.Resources.Free_Games
        Me.pic_FreeGames.Size = New System.Drawing.Size(80, 40)
        '
        'pic_Slot_Machine
        '
        Me.pic_Slot_Machine.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        '
        'Form1
        '
        Me.BackColor = System.Drawing.Color.Black
        Me.ContextMenu = Me.ContextMenu1
        Me.Controls.Add(Me.pic_PH_Pulsar)
        Me.Controls.Add(Me.pic_Deal_Pulsar)
        Me.Controls.Add(Me.pic_Draw_Pulsar)
        Me.Controls.Add(Me.lbl_PokerHands)
        Me.Controls.Add(Me.lbl_C_1)
        Me.Controls.Add(Me.lbl_C_2)
        Me.Controls.Add(Me.lbl_C_3)
        Me.Controls.Add(Me.lbl_C_4)
        Me.Controls.Add(Me.lbl_C_5)
        Me.Controls.Add(Me.lbl_RF)
        Me.Controls.Add(Me.lbl_RF_1)
        Me.Controls.Add(Me.lbl_RF_2)
        Me.Controls.Add(Me.lbl_RF_3)
        Me.Controls.Add(Me.lbl_RF_4)
        Me.Controls.Add(Me.lbl_RF_5)
        Me.Controls.Add(Me.lbl_SF)
        Me.Controls.Add(Me.lbl_SF_1)
        Me.Controls.Add(Me.lbl_SF_2)
        Me.Controls.Add(Me.lbl_SF_3)
        Me.Controls.Add(Me.lbl_SF_4)
        Me.Controls.Add(Me.lbl_SF_5)
        Me.Controls.Add(Me.lbl_4K)
        Me.Controls.Add(Me.lbl_4K_1)
        Me.Controls.Add(Me.lbl_4K_2)
        Me.Controls.Add(Me.lbl_4K_3)
        Me.Controls.Add(Me.lbl_4K_4)
        Me.Controls.Add(Me.lbl_4K_5)
        Me.Controls.Add(Me.lbl_FH)
        Me.Controls.Add(Me.lbl_FH_1)
        Me.Controls.Add(Me.lbl_FH_2)
        Me.Controls.Add(Me.lbl_FH_3)
        Me.Controls.Add(Me.lbl_FH_4)
        Me.Controls.Add(Me.lbl_FH_5)
        Me.Controls.Add(Me.lbl_FL)
        Me.Controls.Add(Me.lbl_FL_1)
        Me.Controls.Add(Me.lbl_FL_2)
        Me.Controls.Add(Me.lbl_FL_3)
        Me.Controls.Add(Me.lbl_FL_4)
        Me.Controls.Add(Me.lbl_FL_5)
        Me.Controls.Add(Me.lbl_ST)
        Me.Controls.Add(Me.lbl_ST_1)
        Me.Controls.Add(Me.lbl_ST_2)
        Me.Controls.Add(Me.lbl_ST_3)
        Me.Controls.Add(Me.lbl_ST_4)
        Me.Controls.Add(Me.lbl_ST_5)
        Me.Controls.Add(Me.lbl_3K)
        Me.Controls.Add(Me.lbl_3K_1)
        Me.Controls.Add(Me.lbl_3K_2)
        Me.Controls.Add(Me.lbl_3K_3)
        Me.Controls.Add(Me.lbl_3K_4)
        Me.Controls.Add(Me.lbl_3K_5)
        Me.Controls.Add(Me.lbl_2P)
        Me.Controls.Add(Me.lbl_2P_1)
        Me.Controls.Add(Me.lbl_2P_2)
        Me.Controls.Add(Me.lbl_2P_3)
        Me.Controls.Add(Me.lbl_2P_4)
        Me.Controls.Add(Me.lbl_2P_5)
        Me.Controls.Add(Me.lbl_JB)
        Me.Controls.Add(Me.lbl_JB_1)
        Me.Controls.Add(Me.lbl_JB_2)
        Me.Controls.Add(Me.lbl_JB_3)
        Me.Controls.Add(Me.lbl_JB_4)
        Me.Controls.Add(Me.lbl_JB_5)
        Me.Controls.Add(Me.pic_Center_GameType)
        Me.Controls.Add(Me.lbl_AmountBet)
        Me.Controls.Add(Me.lbl_AmountPaid)
        Me.Controls.Add(Me.lbl_AvailableBets)
        Me.Controls.Add(Me.lbl_Bankroll)
        Me.Controls.Add(Me.lbl_CreditValue)
        Me.Controls.Add(Me.pic_Card_1)
        Me.Controls.Add(Me.pic_Card_2)
        Me.Controls.Add(Me.pic_Card_3)
        Me.Controls.Add(Me.pic_Card_4)
        Me.Controls.Add(Me.pic_Card_5)
        Me.Controls.Add(Me.pic_Hold_1)
        Me.Controls.Add(Me.pic_Hold_2)
        Me.Controls.Add(Me.pic_Hold_3)
        Me.Controls.Add(Me.pic_Hold_4)
        Me.Controls.Add(Me.pic_Hold_5)
        Me.Controls.Add(Me.pic_DealCards)
        Me.Controls.Add(Me.pic_BetOne)
        Me.Controls.Add(Me.pic_CV_Left)
        Me.Controls.Add(Me.pic_CV_Right)
        Me.Controls.Add(Me.pic_MaxBet)
        Me.Controls.Add(Me.pic_DrawCards)
        Me.Controls.Add(Me.lbl_GameName)
        Me.Controls.Add(Me.pic_NameHolder)
        Me.Controls.Add(Me.pic_Logo_Horizontal)
        Me.Controls.Add(Me.pic_Logo_Vertical)
        Me.Controls.Add(Me.lbl_Won_RF)
        Me.Controls.Add(Me.lbl_Won_SF)
        Me.Controls.Add(Me.lbl_Won_4K)
        Me.Controls.Add(Me.lbl_Won_FH)
        Me.Controls.Add(Me.lbl_Won_FL)
        Me.Controls.Add(Me.lbl_Won_ST)
        Me.Controls.Add(Me.lbl_Won_3K)
        Me.Controls.Add(Me.lbl_Won_2P)
        Me.Controls.Add(Me.lbl_Won_JB)
        Me.Controls.Add(Me.pic_GameType)
        Me.Controls.Add(Me.pic_HandsWon)
        Me.Controls.Add(Me.lbl_GS_1)
        Me.Controls.Add(Me.lbl_GS_Bankroll)
        Me.Controls.Add(Me.lbl_GS_2)
        Me.Controls.Add(Me.lbl_GS_AmtBet)
        Me.Controls.Add(Me.lbl_GS_3)
        Me.Controls.Add(Me.lbl_GS_AvgBet)
        Me.Controls.Add(Me.lbl_GS_4)
        Me.Controls.Add(Me.lbl_GS_NumHands)
        Me.Controls.Add(Me.lbl_GS_5)
        Me.Controls.Add(Me.lbl_GS_HandsWon)
        Me.Controls.Add(Me.lbl_GS_6)
        Me.Controls.Add(Me.lbl_GS_WonPct)
        Me.Controls.Add(Me.lbl_GS_7)
        Me.Controls.Add(Me.lbl_GS_AmtWon)
        Me.Controls.Add(Me.lbl_GS_8)
        Me.Controls.Add(Me.lbl_GS_HandsLost)
        Me.Controls.Add(Me.lbl_GS_9)
        Me.Controls.Add(Me.lbl_GS_LostPct)
        Me.Controls.Add(Me.lbl_GS_10)
        Me.Controls.Add(Me.lbl_GS_AmtLost)
        Me.Controls.Add(Me.lbl_GS_11)
        Me.Controls.Add(Me.lbl_GS_NetWinnings)
        Me.Controls.Add(Me.pic_GameStats)
        Me.Controls.Add(Me.lbl_HiQS)
        Me.Controls.Add(Me.pic_HiQS)
        Me.Controls.Add(Me.lbl_TotalGames)
        Me.Controls.Add(Me.pic_FreeGames)
        Me.Controls.Add(Me.pic_Slot_Machine)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Video Poker"
        Me.ResumeLayout(False)

    End Sub

End Class
