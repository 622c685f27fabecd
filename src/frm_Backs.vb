Public Class frm_Backs
    Inherits System.Windows.Forms.Form

End Class
