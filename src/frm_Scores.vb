' Shows a ten-rank high-score table from the file topscore.dat in the Data folder under strPath,
' and marks the top rank when its score is positive. On load, the twenty S and N fields are
' cleared and then filled from the file as score/name pairs. Each pair is written to its rank's
' score and name labels, and then a timer is started. On its first tick, the timer turns itself
' off and plays a fanfare, but only if the top score is positive and the shared Sound flag is set.
Partial Public Class frm_Scores

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub


#End Region

    Private S1 As Double
    Private S2 As Double
    Private S3 As Double
    Private S4 As Double
    Private S5 As Double
    Private S6 As Double
    Private S7 As Double
    Private S8 As Double
    Private S9 As Double
    Private S10 As Double
    Private N1 As String
    Private N2 As String
    Private N3 As String
    Private N4 As String
    Private N5 As String
    Private N6 As String
    Private N7 As String
    Private N8 As String
    Private N9 As String
    Private N10 As String

    Private Sub frm_Scores_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Every slot is given a known zero or empty value before the file is read into it.
        S1 = 0
        S2 = 0
        S3 = 0
        S4 = 0
        S5 = 0
        S6 = 0
        S7 = 0
        S8 = 0
        S9 = 0
        S10 = 0
        N1 = ""
        N2 = ""
        N3 = ""
        N4 = ""
        N5 = ""
        N6 = ""
        N7 = ""
        N8 = ""
        N9 = ""
        N10 = ""

        ' File number 1 is fixed, and the file must hold at least ten pairs, each with the score
        ' first and then the name. Input raises an end-of-file error if the file is shorter.
        FileOpen(1, strPath & "/Data/topscore.dat", OpenMode.Input)

        Input(1, S1)
        Input(1, N1)
        Input(1, S2)
        Input(1, N2)
        Input(1, S3)
        Input(1, N3)
        Input(1, S4)
        Input(1, N4)
        Input(1, S5)
        Input(1, N5)
        Input(1, S6)
        Input(1, N6)
        Input(1, S7)
        Input(1, N7)
        Input(1, S8)
        Input(1, N8)
        Input(1, S9)
        Input(1, N9)
        Input(1, S10)
        Input(1, N10)

        ' Closing frees file number 1 so that a later FileOpen can use that number again.
        FileClose(1)

        ' Only rank 1 gets the red colouring and the two pulsar images. A top score of zero or
        ' less turns it white and hides the images.
        If S1 > 0 Then
            lbl_1.ForeColor = Color.Red
            lbl_Score_1.ForeColor = Color.Red
            lbl_Name_1.ForeColor = Color.Red
            pic_L_Pulsar.Visible = True
            pic_R_Pulsar.Visible = True
            ' The format turns a score of 12345 into "$12,345".
            lbl_Score_1.Text = Format(S1, "$#,###")
            ' The string comparison is true for any non-empty name. An empty name leaves the
            ' label's existing text in place.
            If N1 > "" Then
                lbl_Name_1.Text = N1
            End If
        Else
            lbl_1.ForeColor = Color.White
            lbl_Score_1.ForeColor = Color.White
            lbl_Name_1.ForeColor = Color.White
            lbl_Score_1.Text = "0"
            lbl_Name_1.Text = ""
            pic_L_Pulsar.Visible = False
            pic_R_Pulsar.Visible = False
        End If
        ' Ranks 2 to 10 follow the rank 1 rule without any colour change: a positive score is
        ' formatted, and any other score shows "0" with a blank name.
        If S2 > 0 Then
            lbl_Score_2.Text = Format(S2, "$#,###")
            If N2 > "" Then
                lbl_Name_2.Text = N2
            End If
        Else
            lbl_Score_2.Text = "0"
            lbl_Name_2.Text = ""
        End If
        If S3 > 0 Then
            lbl_Score_3.Text = Format(S3, "$#,###")
            If N3 > "" Then
                lbl_Name_3.Text = N3
            End If
        Else
            lbl_Score_3.Text = "0"
            lbl_Name_3.Text = ""
        End If
        If S4 > 0 Then
            lbl_Score_4.Text = Format(S4, "$#,###")
            If N4 > "" Then
                lbl_Name_4.Text = N4
            End If
        Else
            lbl_Score_4.Text = "0"
            lbl_Name_4.Text = ""
        End If
        If S5 > 0 Then
            lbl_Score_5.Text = Format(S5, "$#,###")
            If N5 > "" Then
                lbl_Name_5.Text = N5
            End If
        Else
            lbl_Score_5.Text = "0"
            lbl_Name_5.Text = ""
        End If
        If S6 > 0 Then
            lbl_Score_6.Text = Format(S6, "$#,###")
            If N6 > "" Then
                lbl_Name_6.Text = N6
            End If
        Else
            lbl_Score_6.Text = "0"
            lbl_Name_6.Text = ""
        End If
        If S7 > 0 Then
            lbl_Score_7.Text = Format(S7, "$#,###")
            If N7 > "" Then
                lbl_Name_7.Text = N7
            End If
        Else
            lbl_Score_7.Text = "0"
            lbl_Name_7.Text = ""
        End If
        If S8 > 0 Then
            lbl_Score_8.Text = Format(S8, "$#,###")
            If N8 > "" Then
                lbl_Name_8.Text = N8
            End If
        Else
            lbl_Score_8.Text = "0"
            lbl_Name_8.Text = ""
        End If
        If S9 > 0 Then
            lbl_Score_9.Text = Format(S9, "$#,###")
            If N9 > "" Then
                lbl_Name_9.Text = N9
            End If
        Else
            lbl_Score_9.Text = "0"
            lbl_Name_9.Text = ""
        End If
        If S10 > 0 Then
            lbl_Score_10.Text = Format(S10, "$#,###")
            If N10 > "" Then
                lbl_Name_10.Text = N10
            End If
        Else
            lbl_Score_10.Text = "0"
            lbl_Name_10.Text = ""
        End If
        ' The sound is held back until the timer's first tick after the form has loaded.
        timer_WAV.Enabled = True

    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click

        Close()

    End Sub

    Private Sub timer_WAV_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timer_WAV.Tick
        ' Turning the timer off on its first tick makes the fanfare play at most once per load.
        timer_WAV.Enabled = False
        If S1 > 0 Then
            If Sound = True Then
                ' WAV_FileName has to be set before PlayWAVfile is called, because it names the
                ' file to play.
                WAV_FileName = "fanfare.wav"
                PlayWAVfile()
            End If
        End If

    End Sub

End Class
