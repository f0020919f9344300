Public Class Frm_New

End Class
