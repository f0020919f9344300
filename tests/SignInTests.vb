''' <summary>
''' Checks the login window and the custom message box. admin/admin opens the main window and its
''' About item, while a wrong or empty password shows its message and keeps login up.
''' Msgbox_Custom_Result records how the box was left.
''' </summary>
Public Class SignInTests

    <Fact>
    Public Sub ReadmeUserOpensTheMainWindow()
        Gui.Run(Sub()
                    SignIn("admin", "admin")
                    ' Success hides Frm_Login and shows Frm_StartUp, whose ToolStripMenuItem1 then
                    ' shows About.
                    Assert.False(Forms.Frm_Login.Visible)
                    Assert.True(Forms.Frm_StartUp.Visible)
                    Forms.Frm_StartUp.ToolStripMenuItem1.PerformClick()
                    Assert.True(Forms.About.Visible)
                End Sub)
    End Sub

    <Theory>
    <InlineData("admin", "wrong", "شناسه کاربری/واژه عبور وارد شده معتبر نیست")>
    <InlineData("admin", "", "شناسه کاربری/واژه عبور وارد شده خالی است")>
    Public Sub RefusedSignInShowsTheMessageAndKeepsTheMainWindowClosed(ByVal user As String, ByVal password As String, ByVal message As String)
        Gui.Run(Sub()
                    ' Answer captures the shown message and presses قبول, so SignIn returns once
                    ' the box closes.
                    Assert.Equal(message, Answer(Sub() SignIn(user, password)))
                    Assert.True(Forms.Frm_Login.Visible)
                    Assert.False(Forms.Frm_StartUp.Visible)
                End Sub)
    End Sub

    <Fact>
    Public Sub MessageBoxResultIsOneForAcceptAndZeroForCancelOrClose()
        Gui.Run(Sub()
                    ' Two buttons are asked for so that But_2 is visible and can be pressed.
                    Answer(Sub() Global.dragstore.Module1.Msgbox_Custom("?", 2, 3, "t"))
                    Assert.Equal(1, Global.dragstore.Module1.Msgbox_Custom_Result)
                    Answer(Sub() Global.dragstore.Module1.Msgbox_Custom("?", 2, 3, "t"), cancel:=True)
                    Assert.Equal(0, Global.dragstore.Module1.Msgbox_Custom_Result)
                    Answer(Sub() Global.dragstore.Module1.Msgbox_Custom("?", 2, 3, "t"))
                    ' Closing the box without a button must also give 0, even right after a قبول
                    ' set it to 1.
                    WhenShown(Sub() Forms.Frm_Msgbox.Close())
                    Global.dragstore.Module1.Msgbox_Custom("?", 2, 3, "t")
                    Assert.Equal(0, Global.dragstore.Module1.Msgbox_Custom_Result)
                End Sub)
    End Sub
End Class
