Option Strict Off
Option Explicit On

''' <summary>
''' Form with two actions: open the registration web page in a browser, or close the form.
''' </summary>
Public Class frm_Register
    Inherits System.Windows.Forms.Form

	Private Sub btn_Register_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Register.Click
        Try
            ' Any exception from launching BrowserPath is caught, so the form stays open and the
            ' message below shows the page address to visit by hand.
            Process.Start(BrowserPath, "http://www.brightleaf.example/games-freeware-shareware-vp_registration.html")
        Catch
            MsgBox("This program is unable to start the default browser (MS Internet " & NL _
                & "Explorer). Regardless of your browser preference, please select" & NL _
                & "Browser Setup from the menu and follow the instructions so your" & NL _
                & "browser will be able to start as intended. " & NL _
                & "" & NL _
                & "Website Address: http://www.brightleaf.example/games-freeware-shareware-vp_registration.html", _
                MsgBoxStyle.Exclamation + MsgBoxStyle.OKOnly, "Browser Alert")
            ' This runs only after the alert is dismissed, because MsgBox blocks until the user
            ' clicks OK.
            RefreshScreen()
        End Try
	End Sub

	Private Sub btn_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Closing is the only action here.
        Me.Close()
	End Sub

End Class
