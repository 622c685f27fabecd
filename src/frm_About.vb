Partial Public Class frm_About
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub frm_About_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'DESCRIPTION:   This code will display the name of the person who
        '               registered this software. It will also display the
        '               Key ID that was sent to them, as well.
        'LAST UPDATED:  08/02/02

        Dim bTrue As Boolean = True

        If RegisteredVersion = bTrue Then
            ' File number 1 is fixed, so it must not already be open when this runs. FileClose
            ' frees it again.
            FileOpen(1, strPath & "/Data/registration.dat", OpenMode.Input)
            ' Fields are read in order: name first, then key ID.
            Input(1, RegisteredName)
            Input(1, RegisteredKeyID)
            FileClose(1)

            lbl_Reg_Name.Text = RegisteredName
            lbl_Reg_KeyID.Text = RegisteredKeyID
            lbl_Warning.Text = "Warning:"
            lbl_W_1.Text = " This software is protected by copyright law"
            lbl_W_2.Text = "and international treaties. Unauthorized reproduction or"
            lbl_W_3.Text = "distribution of this program will be prosecuted to the"
            lbl_W_4.Text = "maximum extent possible under the law."
        Else
            ' This branch leaves lbl_Reg_KeyID with its designer text. Only the name and the four
            ' message lines change.
            lbl_Reg_Name.Text = "Non-Registered Software"
            lbl_Warning.Text = "Reminder:"
            lbl_W_1.Text = " Please feel free to provide copies of this"
            lbl_W_2.Text = "Non-Registered program to any individual that you feel"
            lbl_W_3.Text = "would enjoy playing this fantastic game... or, at least let"
            lbl_W_4.Text = "them know how to download a free copy."
        End If


    End Sub

    Private Sub btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Close.Click
        'DESCRIPTION:   This code is executed when the user clicks on the "Close"
        '               button. It unloads the form, and returns the focus to Form1.
        'LAST UPDATED: 05/02/02
        Me.Close()
    End Sub
End Class
