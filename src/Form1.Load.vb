' Sets up MainForm from shared settings when Form1 loads: screen layout, background, card backs,
' registration labels, game-type text and logo, and starting money labels. Settings are read from
' variables declared outside this class. When a custom background or card back file fails to load,
' the handler writes the default choice back into those same variables. The notice checks at the
' end run in a fixed order, and several of them start Timer_PopUpNotice and return early, so their
' order decides which later checks are skipped.
Option Strict Off
Option Explicit On

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Set True only when the load finds a registered copy on its first game, just before the
    ''' notice timer is started; otherwise it stays False.
    ''' </summary>
    Private RegisteredNotice As Boolean = False

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' temp is always True, so comparing a flag to temp is the same as testing the flag itself.
        Dim temp As Boolean = True

        ' A Display value of 1 picks the 800x600 layout, and any other value picks 1024x768; only
        ' the 1024x768 branch sets the game name label, showing "Game Name" when GameName is
        ' empty.
        If Display = 1 Then
            Display_800x600()
        Else
            Display_1024x768()

            If GameName = "" Then
                MainForm.lbl_GameName.Text = "Game Name"
            Else
                MainForm.lbl_GameName.Text = GameName
            End If

        End If

        '...Set Background
        If Not CustomBackground Then
            ' Background values outside 1 to 12 match no case and leave MainForm's background as
            ' it was.
            Select Case Background
                Case 1
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_01.Image
                Case 2
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_02.Image
                Case 3
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_03.Image
                Case 4
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_04.Image
                Case 5
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_05.Image
                Case 6
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_06.Image
                Case 7
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_07.Image
                Case 8
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_08.Image
                Case 9
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_09.Image
                Case 10
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_10.Image
                Case 11
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_11.Image
                Case 12
                    MainForm.BackgroundImage = BackgroundForm.pic_Background_12.Image
            End Select

        Else

            ' Image.FromFile throws when the file is missing or unreadable; the catch reports it,
            ' clears CustomBackground and falls back to background 1.
            Try
                MainForm.BackgroundImage = Image.FromFile(strCustomBackground)
            Catch
                ' The path is copied into strTemp2, and GetBG_FileName runs before the message
                ' uses strTemp2.
                strTemp2 = strCustomBackground
                GetBG_FileName()
                MsgBox("Background File: " & strTemp2 & " " & NL & _
                        " " & NL & _
                        "Since this file is either damaged or missing, " & NL & _
                        "the default background will be used. ", _
                        MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "Ultimate Video Poker")
                CustomBackground = False
                MainForm.BackgroundImage = BackgroundForm.pic_Background_01.Image
            End Try

        End If

        '...Set Card Back
        Call LoadCardBack()

        ' With the default back, all five card slots share the single image that LoadCardBack just
        ' placed in CardForm.pic_Temp.
        If Not CustomCardBack Then
            MainForm.pic_Card_1.Image = CardForm.pic_Temp.Image
            MainForm.pic_Card_2.Image = CardForm.pic_Temp.Image
            MainForm.pic_Card_3.Image = CardForm.pic_Temp.Image
            MainForm.pic_Card_4.Image = CardForm.pic_Temp.Image
            MainForm.pic_Card_5.Image = CardForm.pic_Temp.Image
            BacksVisible = True
        Else

            If CustomCardBack = temp Then

                ' If the custom card back fails to load, the catch clears CustomCardBack, sets
                ' BackNum to 1 and calls LoadCardBack again, so pic_Temp holds the default back
                ' before it is copied to the five cards.
                Try
                    CardForm.pic_CustomTemp.Image = Image.FromFile(strCustomCardBack)
                    MainForm.pic_Card_1.Image = CardForm.pic_CustomTemp.Image
                    MainForm.pic_Card_2.Image = CardForm.pic_CustomTemp.Image
                    MainForm.pic_Card_3.Image = CardForm.pic_CustomTemp.Image
                    MainForm.pic_Card_4.Image = CardForm.pic_CustomTemp.Image
                    MainForm.pic_Card_5.Image = CardForm.pic_CustomTemp.Image
                    BacksVisible = True
                Catch
                    strTemp1 = strCustomCardBack
                    GetCB_FileName()
                    MsgBox("Card Back File: " & strTemp1 & " " & NL & _
                            " " & NL & _
                            "Since this file is either damaged or missing, " & NL & _
                            "the default card back will be used. ", _
                            MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical, "Ultimate Video Poker")
                    CustomCardBack = False
                    BackNum = 1
                    LoadCardBack()
                    MainForm.pic_Card_1.Image = CardForm.pic_Temp.Image
                    MainForm.pic_Card_2.Image = CardForm.pic_Temp.Image
                    MainForm.pic_Card_3.Image = CardForm.pic_Temp.Image
                    MainForm.pic_Card_4.Image = CardForm.pic_Temp.Image
                    MainForm.pic_Card_5.Image = CardForm.pic_Temp.Image
                    BacksVisible = True
                End Try

            Else
                CardForm.pic_CustomTemp.Image = Nothing
            End If

        End If

        '...Check Registration Status
        If RegisteredVersion = temp Then
            ' Registered copies force FreeOver to False, so the free-games-over check below cannot
            ' fire, and they hide the free game counters.
            FreeOver = False
            MainForm.Text = "FenvaVik Software"
            MainForm.lbl_TotalGames.Visible = False
            MainForm.pic_FreeGames.Visible = False
        End If

        '...Set Card#1 to cyan 
        MainForm.lbl_C_1.ForeColor = System.Drawing.Color.Cyan

        '...Set Game to selected game
        Select Case GameType
            Case 1
                MainForm.lbl_JB.Text = "  Tens or Better"
            Case 2
                MainForm.lbl_JB.Text = "  Jacks or Better"
            Case 3
                MainForm.lbl_JB.Text = "  Queens or Better"
            Case 4
                MainForm.lbl_JB.Text = "  Kings or Better"
        End Select

        '...Set CreditValue & AmountBet to CreditValue variable
        MainForm.lbl_AmountBet.Text = Format(CreditValue, "$#.00")
        ' The "$#.00" pattern drops a leading zero, so a CreditValue of 0.25 shows "$.25" and a
        ' value of 5 shows "$5.00".
        MainForm.lbl_CreditValue.Text = Format(CreditValue, "$#.00")

        '...Set Bankroll to $0
        MainForm.lbl_Bankroll.Text = "$0"

        '...Set Available Bets to 0
        MainForm.lbl_AvailableBets.Text = "0"

        '...Set Center_GameType LED
        Select Case GameType
            ' GameType values 1 to 4 each load a logo file from strPath; any other value leaves
            ' the logo image unchanged.
            Case 1
                MainForm.pic_Center_GameType.Image = Image.FromFile(strPath + "/Graphics/Center_Logo-Tens.bmp")
            Case 2
                MainForm.pic_Center_GameType.Image = Image.FromFile(strPath + "/Graphics/Center_Logo-Jacks.bmp")
            Case 3
                MainForm.pic_Center_GameType.Image = Image.FromFile(strPath + "/Graphics/Center_Logo-Queens.bmp")
            Case 4
                MainForm.pic_Center_GameType.Image = Image.FromFile(strPath + "/Graphics/Center_Logo-Kings.bmp")
        End Select

        '...Check for Reminding User that Free Games are over
        If RegisteredVersion = False Then
            ' An unregistered copy whose free games are over shows "0", starts the notice timer
            ' and returns, which skips the game count display and every later notice check.
            If FreeOver = temp Then
                MainForm.lbl_TotalGames.Text = "0"
                Timer_PopUpNotice.Enabled = True
                Exit Sub
            End If
        End If

        '...Show user total free played games
        If RegisteredVersion = False Then
            If TotalGames > 0 Then
                ' The "#,###" pattern adds group separators, so 12345 becomes "12,345"; it would
                ' render zero as an empty string, so zero is handled by the explicit "0" branch.
                MainForm.lbl_TotalGames.Text = Format(TotalGames, "#,###")
            Else
                MainForm.lbl_TotalGames.Text = "0"
            End If
        End If

        '...Remind user game is not registered yet
        If RegisteredVersion = False Then
            ' On the first game of an unregistered copy, the timer starts but the handler does not
            ' return, so the reinstall and security checks still run.
            If FirstGame = temp Then
                Timer_PopUpNotice.Enabled = True
            End If
        End If

        '...Notify user of reinstall problem
        If Reinstalled = temp Then
            ' The reinstall and security checks apply to registered and unregistered copies alike,
            ' and each one returns after starting the timer, so any later check is skipped.
            Timer_PopUpNotice.Enabled = True
            Exit Sub
        End If

        '...Notify user of security problem
        If SecurityAlert = temp Then
            Timer_PopUpNotice.Enabled = True
            Exit Sub
        End If

        '...Notify user that the game is registered.
        If RegisteredVersion = temp And FirstGame = temp Then
            ' This point is reached only when neither the reinstall nor the security check
            ' returned early, so RegisteredNotice is never set together with those notices.
            RegisteredNotice = True
            Timer_PopUpNotice.Enabled = True
            Exit Sub
        End If

    End Sub

End Class
