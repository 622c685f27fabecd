''' <summary>
''' Runs the game in a child process on a copied shipped folder, checking the start-up summary and
''' that exit-saved state is read back next start.
''' </summary>
Public Class StartAndExitTests
    <Fact>
    Public Sub StartReadsTheShippedDataAndLaysOutThe800x600Window()
        Assert.Equal("2|800x600|Jacks or Better|1,000|Non-Registered Version",
                     Child.RunIn(Game.CopyOfShippedFolders(), "show"))
    End Sub

    <Fact>
    Public Sub ExitSavesTheGameAndTheNextStartReadsIt()
        Dim folder = Game.CopyOfShippedFolders()
        Child.RunIn(folder, "kings-1024-exit")
        Assert.Equal("4|1024x768|Kings or Better|1,000|", Child.RunIn(folder, "show"))
    End Sub
End Class
