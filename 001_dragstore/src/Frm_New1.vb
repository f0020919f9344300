''' <summary>
''' Prescription form: Button1 saves a new prescription in add mode, Button6 finds the one whose
''' code is in TextBox0 in search mode.
''' </summary>
Public Class Frm_New1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            Msgbox_Custom("نام بیمار خالی است", 1, 2, "ثبت نسخه")
            Exit Sub
        End If
        ' The database numbers codenoskhe.
        SaveRow("insert into noskhe (name, ndoctor, nezampezeshki) values (?, ?, ?)", TextBox1, TextBox2, TextBox3)
        Msgbox_Custom("نسخه ثبت شد", 1, 1, "ثبت نسخه")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Not FindRow("select * from noskhe where codenoskhe = ?", TextBox0.Text, TextBox1, TextBox2, TextBox3) Then
            Msgbox_Custom("نسخه ای با این کد پیدا نشد", 1, 2, "جستجو نسخه")
        End If
    End Sub
End Class
