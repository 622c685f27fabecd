''' <summary>
''' Stands in for the vendor's Key ID check, which this program does not hold. No Key ID can be
''' confirmed here, so OK always refuses: RegisteredVersion is never set and no registration file
''' is written.
''' </summary>
Partial Public Class frm_RegKeyID

    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        If Trim(txt_Name.Text) = "" Or Trim(txt_KeyID.Text) = "" Then
            MsgBox("Please enter both your name and your Key ID.", MsgBoxStyle.Exclamation, "Key ID")
        Else
            MsgBox("The Key ID cannot be confirmed. This copy stays unregistered.", _
                   MsgBoxStyle.Critical, "Key ID")
        End If
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        Me.Close()
    End Sub

End Class
