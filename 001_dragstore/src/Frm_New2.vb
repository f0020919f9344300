Public Class Frm_New2

End Class
