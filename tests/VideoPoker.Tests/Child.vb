Imports System.Linq
''' <summary>
''' This test program run as a child process, so that Play > Exit, which ends its process, can be
''' played: it starts the game's own Main in its working folder and plays the steps it is given.
''' </summary>
Module Child
    Sub Main(args As String())
        Select Case args(0)
            Case "kings-1024-exit"
                Game.Play(Sub()
                              MainForm.mnu_Options_Game_Kings.PerformClick()
                              MainForm.mnu_Options_ScreenSize_1024x768.PerformClick()
                              MainForm.mnu_Play_Exit.PerformClick()
                          End Sub)
            Case "show"
                Game.Play(Sub()
                              Console.WriteLine(String.Join("|", GameType, MainForm.Width & "x" & MainForm.Height, MainForm.lbl_JB.Text.Trim(),
                                                            MainForm.lbl_TotalGames.Text, String.Join(",", Game.Captions)))
                              Environment.Exit(0)
                          End Sub)
        End Select
    End Sub

    ''' <summary>Runs this program in the folder with the argument; returns what it printed.</summary>
    Public Function RunIn(folder As String, argument As String) As String
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VideoPoker.Tests.exe") & """ " & argument) With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        Using child = Process.Start(start)
            Dim output = child.StandardOutput.ReadToEnd()
            Assert.True(child.WaitForExit(60000))
            Return output.Trim().Split(ControlChars.Lf).Last()
        End Using
    End Function
End Module
