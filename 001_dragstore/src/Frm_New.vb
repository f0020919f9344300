''' <summary>
''' Drug form: Button1 saves a new drug in add mode, Button6 opens Frm_search in search mode.
''' </summary>
Public Class Frm_New

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            Msgbox_Custom("نام دارو خالی است", 1, 2, "ثبت دارو")
            Exit Sub
        End If
        ' The database numbers codedrag.
        SaveRow("insert into drags (namedrag, company, mojudy, mashmul, price) values (?, ?, ?, ?, ?)", TextBox1, TextBox2, TextBox3, TextBox4, TextBox5)
        Msgbox_Custom("دارو ثبت شد", 1, 1, "ثبت دارو")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Frm_search.ShowDialog()
    End Sub
End Class
