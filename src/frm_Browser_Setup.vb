Partial Public Class frm_Browser_Setup

    Private Sub frm_Browser_Setup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The text box starts with the stored BrowserPath, so pressing OK without editing keeps it
        ' unchanged.
        txt_BrowserPath.Text = BrowserPath
    End Sub

    ''' <summary>
    ''' EndGame saves BrowserPath to browser.dat.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        BrowserPath = txt_BrowserPath.Text
        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        ' Cancel closes without touching BrowserPath, discarding any text typed into the box.
        Me.Close()
    End Sub

End Class
