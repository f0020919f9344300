''' <summary>
''' Order form: Button1 saves a new order in add mode, Button6 finds the one whose code is in
''' TextBox0 in search mode.
''' </summary>
Public Class Frm_New2

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            Msgbox_Custom("کد نسخه خالی است", 1, 2, "ثبت سفارش")
            Exit Sub
        End If
        ' The database numbers codesefaresh.
        SaveRow("insert into sefaresh (codenoskhe, codedaru, tedad, nouebimeh, geymat) values (?, ?, ?, ?, ?)", TextBox1, TextBox2, TextBox3, TextBox4, TextBox5)
        Msgbox_Custom("سفارش ثبت شد", 1, 1, "ثبت سفارش")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If Not FindRow("select * from sefaresh where codesefaresh = ?", TextBox0.Text, TextBox1, TextBox2, TextBox3, TextBox4, TextBox5) Then
            Msgbox_Custom("سفارشی با این کد پیدا نشد", 1, 2, "جستجو سفارش")
        End If
    End Sub
End Class
