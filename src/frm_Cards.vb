''' <summary>
''' Holds only the card face and card back pictures; it has no code.
''' </summary>
Public Class frm_Cards
    Inherits System.Windows.Forms.Form

End Class
