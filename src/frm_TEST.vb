''' <summary>
''' A plain form with nothing on it.
''' </summary>
Partial Public Class frm_TEST

End Class
