Public Class Frm_New1

End Class
