''' <summary>
''' Empty form class with no members or handlers of its own.
''' </summary>
Public Class frm_Graphics
    Inherits System.Windows.Forms.Form

End Class
