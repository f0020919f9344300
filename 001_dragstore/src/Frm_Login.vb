''' <summary>
''' Checks a user name and password against the user1 table and, on a match, hides the login form
''' and shows Frm_StartUp. The load handler opens the shared connection ol_cn, which the login click
''' later uses, so it must run first. An empty field or no matching row shows a message and leaves
''' the form open, and Button2 ends the application.
''' </summary>
Public Class Frm_Login
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If TextBox1.Text <> "" And TextBox2.Text <> "" Then


            ' OLE DB binds the ? placeholders by position, not by name, so the user name must be
            ' added before the password.
            ol_cm = New OleDb.OleDbCommand("Select * From user1 where  usern = ? and pasn = ?  ", ol_cn)
            ol_cm.Parameters.AddWithValue("@usern", TextBox1.Text)
            ol_cm.Parameters.AddWithValue("@pasn", TextBox2.Text)
            dr = ol_cm.ExecuteReader
            If dr.HasRows Then
                dr.Read()
                dr.Close()
                Me.Visible = False
                Frm_StartUp.Show()
            Else
                dr.Close()
                Msgbox_Custom("شناسه کاربری/واژه عبور وارد شده معتبر نیست", 1, 2, "ورود غیر مجاز")
                Exit Sub
            End If


        Else
            Msgbox_Custom("شناسه کاربری/واژه عبور وارد شده خالی است", 1, 2, "ورود غیر مجاز")
            Exit Sub
        End If

    End Sub

    Private Sub Frm_Login_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ol_cn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb")
        ol_cn.Open()
    End Sub
End Class
