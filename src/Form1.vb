' Declares the controls of a partial Windows Forms class that inherits Form: menu items for a main
' menu and a context menu, labels, picture boxes, several timers and a file-open dialog. Every
' control is a Friend WithEvents field, so any part of the class can read it, and a method with a
' Handles clause can respond to its events. The Math import lets members such as Abs, Round or Max
' be called without the Math prefix.
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.ComponentModel.ToolboxArgumentAttribute
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring a field WithEvents means that assigning a new object to it unhooks the
    ''' Handles-wired methods from the old object and hooks them to the new one; assigning Nothing
    ''' just unhooks them.
    ''' </summary>
    Friend WithEvents mnu_Scores_AddScore As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the thread that owns the form, through its
    ''' message loop, so a Tick handler can change labels and pictures directly without Invoke, and
    ''' two Ticks of the same timer never run at once.
    ''' </summary>
    Friend WithEvents Timer_OhOh As System.Windows.Forms.Timer
    Friend WithEvents lbl_AmountPaid As System.Windows.Forms.Label
    Friend WithEvents mnu_Help_PokerHands As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_AmountBet As System.Windows.Forms.Label
    Friend WithEvents lbl_AvailableBets As System.Windows.Forms.Label
    Friend WithEvents mnu_Options_ExitSound_Test As System.Windows.Forms.MenuItem
    Friend WithEvents pic_HiQS As System.Windows.Forms.PictureBox
    Friend WithEvents mnu_Options_ExitSound_ThankYou As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_HiQS As System.Windows.Forms.Label
    Friend WithEvents Timer_PopUpNotice As System.Windows.Forms.Timer
    ''' <summary>
    ''' Each timer has its own Interval and Enabled state, so running timers in sequence means one
    ''' handler has to stop its own timer and start the next one.
    ''' </summary>
    Friend WithEvents Timer_DealBacks As System.Windows.Forms.Timer
    Friend WithEvents mnu_Help_Line As System.Windows.Forms.MenuItem
    Friend WithEvents Timer_DealUpCards As System.Windows.Forms.Timer
    Friend WithEvents Timer_DrawCards As System.Windows.Forms.Timer
    Friend WithEvents Timer_CheckHands As System.Windows.Forms.Timer
    Friend WithEvents mnu_Help_Register_KeyID As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' ContextMenu and MenuItem are the older menu classes rather than ContextMenuStrip; a MenuItem
    ''' raises Click, and its Checked and RadioCheck properties show a tick or a dot beside the
    ''' text.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_MaxBankroll As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help_Register_HowTo As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_CardBacks As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_Backgrounds As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_Register As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help_Register As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_Website As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents Timer_Final As System.Windows.Forms.Timer
    Friend WithEvents mnu_Internet_Register As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_GameStats As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_PokerHands As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores_Name As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Bankroll_MaxAmount As System.Windows.Forms.MenuItem
    Friend WithEvents Timer_DrawBacks As System.Windows.Forms.Timer
    ''' <summary>
    ''' A PictureBox shows whatever Image is assigned to it, and the form can still paint text or
    ''' shapes on top of it in its Paint event; it does not free an image it replaces.
    ''' </summary>
    Friend WithEvents pic_HandsWon As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_Won_RF As System.Windows.Forms.Label
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_Won_SF As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_4K As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_FH As System.Windows.Forms.Label
    Friend WithEvents mnu_Play_DrawCards As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_Won_FL As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_ST As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_3K As System.Windows.Forms.Label
    Friend WithEvents mnu_Play_DealCards As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_Won_2P As System.Windows.Forms.Label
    Friend WithEvents lbl_Won_JB As System.Windows.Forms.Label
    Friend WithEvents mnu_Scores_HandsWon As System.Windows.Forms.MenuItem
    Friend WithEvents pic_NameHolder As System.Windows.Forms.PictureBox
    Friend WithEvents cMNU_HandsWon As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_NewMachine As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores_GS_Line As System.Windows.Forms.MenuItem
    Friend WithEvents cMNU_NewMachine As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' These picture boxes are separate fields, so code that animates them has to refer to each one
    ''' by name.
    ''' </summary>
    Friend WithEvents pic_Deal_Pulsar As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Draw_Pulsar As System.Windows.Forms.PictureBox
    Friend WithEvents mnu_Scores_Stats As System.Windows.Forms.MenuItem
    Friend WithEvents pic_PH_Pulsar As System.Windows.Forms.PictureBox
    Friend WithEvents cMNU_OddsCalculator As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores_OddsCalculator As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_NetWinnings As System.Windows.Forms.Label
    Friend WithEvents pic_GameType As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Center_GameType As System.Windows.Forms.PictureBox
    Friend WithEvents mnu_Options_Game As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_AmtLost As System.Windows.Forms.Label
    Friend WithEvents mnu_Options_Game_Tens As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Game_Jacks As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Game_Queens As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_LostPct As System.Windows.Forms.Label
    Friend WithEvents mnu_Options_Game_Kings As System.Windows.Forms.MenuItem
    Friend WithEvents pic_Slot_Machine As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A MainMenu shows only when it is assigned to the form's Menu property; its top-level
    ''' MenuItems hold their sub-items in their own MenuItems collections.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents lbl_GS_HandsLost As System.Windows.Forms.Label
    Friend WithEvents mnu_Play As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_AmtWon As System.Windows.Forms.Label
    Friend WithEvents mnu_Internet As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Bankroll As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_WonPct As System.Windows.Forms.Label
    Friend WithEvents mnu_Play_Bankroll_100 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Bankroll_250 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Bankroll_500 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_HandsWon As System.Windows.Forms.Label
    Friend WithEvents mnu_Play_Bankroll_750 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Play_Bankroll_1000 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_NumHands As System.Windows.Forms.Label
    Friend WithEvents mnu_Play_Exit As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Background As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Background_Standard As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_AvgBet As System.Windows.Forms.Label
    Friend WithEvents mnu_Options_Background_Others As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_CardBacks As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_CardBacks_Standard As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_AmtBet As System.Windows.Forms.Label
    Friend WithEvents mnu_Options_CardBacks_Others As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_ScreenSize As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Items with mutually exclusive choices, such as the two screen sizes, can each show a checked
    ''' state, but nothing in MenuItem clears the other item; a handler has to uncheck it.
    ''' </summary>
    Friend WithEvents mnu_Options_ScreenSize_800x600 As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_Bankroll As System.Windows.Forms.Label
    Friend WithEvents mnu_Options_ScreenSize_1024x768 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_ExitSound As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_ExitSound_None As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_1 As System.Windows.Forms.Label
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Options_Sound As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_2 As System.Windows.Forms.Label
    Friend WithEvents mnu_Scores_View As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Scores_Reset As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Internet_Browser As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_3 As System.Windows.Forms.Label
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Internet_VisitWebsite As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_4 As System.Windows.Forms.Label
    Friend WithEvents mnu_Internet_Support As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Internet_FreeUtility As System.Windows.Forms.MenuItem
    Friend WithEvents mnu_Help_Contents As System.Windows.Forms.MenuItem
    Friend WithEvents lbl_GS_5 As System.Windows.Forms.Label
    Friend WithEvents mnu_Help_About As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' OpenFileDialog.ShowDialog returns DialogResult.OK only when the user picks a file, and
    ''' FileName then holds the full path; on Cancel, FileName keeps its earlier value.
    ''' </summary>
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    ''' <summary>
    ''' The five card picture boxes are separate fields, not an array, so code that works with a
    ''' card by position has to map the position to the field itself, for example with a Select Case
    ''' on values 1 to 5.
    ''' </summary>
    Friend WithEvents pic_Card_1 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_GS_6 As System.Windows.Forms.Label
    Friend WithEvents pic_Card_2 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Card_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Card_4 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_GS_7 As System.Windows.Forms.Label
    Friend WithEvents pic_Card_5 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_FreeGames As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_TotalGames As System.Windows.Forms.Label
    Friend WithEvents lbl_GS_8 As System.Windows.Forms.Label
    Friend WithEvents pic_Logo_Vertical As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' The hold pictures are numbered 1 to 5 like the card pictures, so code that links a hold
    ''' marker to its card depends on the two sets using the same numbering.
    ''' </summary>
    Friend WithEvents pic_Hold_1 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Hold_2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_GS_9 As System.Windows.Forms.Label
    Friend WithEvents pic_Hold_3 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Hold_4 As System.Windows.Forms.PictureBox
    Friend WithEvents pic_Hold_5 As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_GS_10 As System.Windows.Forms.Label
    Friend WithEvents lbl_GS_11 As System.Windows.Forms.Label
    Friend WithEvents pic_GameStats As System.Windows.Forms.PictureBox
    Friend WithEvents lbl_GameName As System.Windows.Forms.Label
    Friend WithEvents pic_Logo_Horizontal As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Like every field in this region, this label is Nothing until a Label is assigned to it, so
    ''' reading its Text before then raises a NullReferenceException.
    ''' </summary>
    Friend WithEvents lbl_JB_5 As System.Windows.Forms.Label

#End Region

End Class
