Public Class frm_Browser_Setup
    Inherits System.Windows.Forms.Form

End Class
