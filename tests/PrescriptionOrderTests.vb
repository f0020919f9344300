''' <summary>
''' Saves prescriptions and orders through their menu and toolbar entries, then reopens each form in
''' search mode. It types a code into TextBox0 and checks what FindRow writes back into the numbered
''' boxes. An unknown code shows the not-found message and leaves the boxes blank.
''' </summary>
Public Class PrescriptionOrderTests

    ' Opens the form in search mode, types the code, presses جستجو and returns what the boxes show.
    Private Shared Function Find(ByVal form As Form, ByVal open As Action, ByVal code As String, ByVal count As Integer) As String()
        Dim shown As String() = Nothing
        ' The tick runs inside the modal window that open shows, so shown is set before open
        ' returns.
        WhenShown(Sub()
                      form.Controls("TextBox0").Text = code
                      CType(form.Controls("Button6"), Button).PerformClick()
                      ' Boxes are read before Close, right after FindRow writes into them.
                      shown = Boxes(form, count).Select(Function(b) b.Text).ToArray()
                      form.Close()
                  End Sub)
        open()
        Return shown
    End Function

    <Fact>
    Public Sub PrescriptionIsSavedAndFoundAgainByItsCode()
        Gui.Run(Sub()
                    SignIn("admin", "admin")
                    Assert.Equal("نسخه ثبت شد", Save(Forms.Frm_New1, Sub() Forms.Frm_StartUp.m1.PerformClick(), "ali", "dr rezaei", "1234"))
                    Save(Forms.Frm_New1, Sub() Forms.Frm_StartUp.جدولنسخهToolStripMenuItem.PerformClick(), "sara", "dr amini", "5678")
                    ' The second saved prescription gets codenoskhe 2, so the fresh database
                    ' numbers from 1.
                    Assert.Equal("sara", Query("select name from noskhe where codenoskhe = 2").Rows(0)(0))
                    ' FindRow copies the columns after codenoskhe into boxes 1 to 3, so code 1
                    ' gives back ali's three fields.
                    Assert.Equal({"ali", "dr rezaei", "1234"}, Find(Forms.Frm_New1, Sub() Forms.Frm_StartUp.search1_n_meno.PerformClick(), "1", 3))
                End Sub)
    End Sub

    <Fact>
    Public Sub OrderIsSavedAndFoundAgainByItsCode()
        Gui.Run(Sub()
                    SignIn("admin", "admin")
                    Save(Forms.Frm_New2, Sub() Forms.Frm_StartUp.ToolStripButton4.PerformClick(), "1", "7", "2", "tamin", "1500")
                    Save(Forms.Frm_New2, Sub() Forms.Frm_StartUp.جدولسفارشToolStripMenuItem.PerformClick(), "1", "8", "1", "azad", "900")
                    Assert.Equal(2, Query("select * from sefaresh").Rows.Count)
                    ' Code 2 is the second order, and all five columns after codesefaresh come
                    ' back as text.
                    Assert.Equal({"1", "8", "1", "azad", "900"}, Find(Forms.Frm_New2, Sub() Forms.Frm_StartUp.m7.PerformClick(), "2", 5))
                End Sub)
    End Sub

    <Fact>
    Public Sub UnknownCodeShowsTheMessageAndFillsNothing()
        Gui.Run(Sub()
                    SignIn("admin", "admin")
                    Dim message As String = Nothing, shown As String() = Nothing
                    WhenShown(Sub()
                                  Forms.Frm_New1.TextBox0.Text = "99"
                                  ' Code 99 matches no row, so FindRow returns False and
                                  ' Button6_Click shows the not-found box, which Answer closes.
                                  message = Answer(Sub() Forms.Frm_New1.Button6.PerformClick())
                                  shown = Boxes(Forms.Frm_New1, 3).Select(Function(b) b.Text).ToArray()
                                  Forms.Frm_New1.Close()
                              End Sub)
                    Forms.Frm_StartUp.m5.PerformClick()
                    Assert.Equal("نسخه ای با این کد پیدا نشد", message)
                    ' The boxes stay empty because FindRow returns before writing any of them.
                    Assert.Equal({"", "", ""}, shown)
                End Sub)
    End Sub
End Class
