Public Class frm_RegKeyID
    Inherits System.Windows.Forms.Form

End Class
