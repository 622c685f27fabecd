Public Class frm_TEST
    Inherits System.Windows.Forms.Form

End Class
