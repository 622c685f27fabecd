Public Class StartAndExitTests
    <Fact>
    Public Sub StartReadsTheShippedDataAndLaysOutThe800x600Window()
        Game.Run(Sub()
                     Assert.Equal({"Non-Registered Version"}, Game.StartNotices)
                     Assert.Equal(New Drawing.Size(800, 600), MainForm.Size)
                     Assert.False(MainForm.pic_HandsWon.Visible)
                     Assert.Equal("1,000", MainForm.lbl_TotalGames.Text)
                     Assert.Equal("  Jacks or Better", MainForm.lbl_JB.Text)
                     Assert.Same(CardForm.pic_Back_1.Image, MainForm.pic_Card_3.Image)
                     Assert.False(RegisteredVersion)
                 End Sub)
    End Sub

    <Fact>
    Public Sub ExitSavesTheGameAndTheNextStartReadsIt()
        Dim folder = Game.CopyOfShippedFolders()
        Child.RunIn(folder, "kings-1024-exit")
        Assert.Equal("4|2|Kings or Better|1,000|", Child.RunIn(folder, "show"))
    End Sub
End Class
