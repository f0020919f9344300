''' <summary>
''' Acts as the main window whose menu and toolbar handlers open the drug, prescription and order
''' forms and the report forms. Each of the three entry forms (Frm_New, Frm_New1, Frm_New2) is
''' opened either for entry or for search. A handler does this by clearing its text boxes, setting
''' the title, and enabling exactly one of Button1 or Button6 before showing it modally. Several
''' toolbar items reuse the menu handlers. Search handlers and the new-drug handler set the shared
''' flag m110 before the dialog opens.
''' </summary>
Public Class Frm_StartUp
    ''' <summary>
    ''' Search mode for Frm_New clears TextBox0 as well as TextBox1–5, disables Button1 and enables
    ''' Button6. Clearing is needed because the default form instance keeps the values from its last
    ''' use after a modal close.
    ''' </summary>
    Private Sub search_n_meno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search_n_meno.Click
        m110 = True
        Frm_New.TextBox0.Text = ""
        Frm_New.TextBox1.Text = ""
        Frm_New.TextBox2.Text = ""
        Frm_New.TextBox3.Text = ""
        Frm_New.TextBox4.Text = ""
        Frm_New.TextBox5.Text = ""
        Frm_New.Button1.Enabled = False
       
        Frm_New.Text = "جستجو دارو "
        Frm_New.Button6.Enabled = True
        ' ShowDialog blocks this form until Frm_New closes, so m110 and the button states are in
        ' place before the dialog's own code runs.
        Frm_New.ShowDialog()
    End Sub
    Private Sub m2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m2.Click
        search_n_meno_Click(sender, e)
    End Sub

    Private Sub خروجToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub

    
    ''' <summary>
    ''' The report forms use Show rather than ShowDialog, so they stay open beside the main window
    ''' and do not block it.
    ''' </summary>
    Private Sub گزارشداروهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشداروهاToolStripMenuItem.Click
        Form1.Show()
    End Sub

    ''' <summary>
    ''' Opens Frm_New1 in entry mode: Button1 is enabled and Button6 is disabled, the reverse of
    ''' search mode. Unlike the search handlers, this one leaves m110 unchanged and does not clear
    ''' TextBox0.
    ''' </summary>
    Private Sub جدولنسخهToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles جدولنسخهToolStripMenuItem.Click
        Frm_New1.TextBox1.Text = ""
        Frm_New1.TextBox2.Text = ""
        Frm_New1.TextBox3.Text = ""
        Frm_New1.Text = "نسخه جدید"
        Frm_New1.Button1.Enabled = True
        Frm_New1.Button6.Enabled = False
        Frm_New1.ShowDialog()
    End Sub

    Private Sub جدولسفارشToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles جدولسفارشToolStripMenuItem.Click

        Frm_New2.TextBox1.Text = ""
        Frm_New2.TextBox2.Text = ""
        Frm_New2.TextBox3.Text = ""
        Frm_New2.TextBox4.Text = ""
        Frm_New2.TextBox5.Text = ""
        Frm_New2.Text = "سفارش جدید "
        Frm_New2.Button1.Enabled = True
        Frm_New2.Button6.Enabled = False

        Frm_New2.ShowDialog()
    End Sub
    Private Sub search1_n_meno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search1_n_meno.Click

        m110 = True

        Frm_New1.TextBox0.Text = ""
        Frm_New1.TextBox1.Text = ""
        Frm_New1.TextBox2.Text = ""
        Frm_New1.TextBox3.Text = ""

        Frm_New1.Button1.Enabled = False
        Frm_New1.Text = " جستجو نسخه "
        Frm_New1.Button6.Enabled = True
        Frm_New1.ShowDialog()

    End Sub
    Private Sub search2_n_meno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles search2_n_meno.Click
        m110 = True

        Frm_New2.TextBox0.Text = ""
        Frm_New2.TextBox1.Text = ""
        Frm_New2.TextBox2.Text = ""
        Frm_New2.TextBox3.Text = ""
        Frm_New2.TextBox4.Text = ""
        Frm_New2.TextBox5.Text = ""
        Frm_New2.Button1.Enabled = False

        Frm_New2.Text = " جستجو سفارش "
        Frm_New2.Button6.Enabled = True
        Frm_New2.ShowDialog()
    End Sub
    ''' <summary>
    ''' Toolbar shortcuts such as m2, m3, m5, m7 and m1 call the matching menu handler directly, so
    ''' both entry points share one setup path.
    ''' </summary>
    Private Sub m5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m5.Click
        search1_n_meno_Click(sender, e)
    End Sub
   
    Private Sub m7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m7.Click
        search2_n_meno_Click(sender, e)
    End Sub

    Private Sub m12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m12.Click
        ' End stops the process without the usual form closing. Disposing the tray icon first
        ' keeps it from lingering in the notification area.
        NotifyIcon1.Dispose()
        End
    End Sub

    ''' <summary>
    ''' Entry mode for drugs sets m110 like the search handlers but does not clear TextBox0, so that
    ''' box keeps whatever it held before.
    ''' </summary>
    Private Sub new_n_meno_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles new_n_meno.Click
        m110 = True

        Frm_New.TextBox1.Text = ""
        Frm_New.TextBox2.Text = ""
        Frm_New.TextBox3.Text = ""
        Frm_New.TextBox4.Text = ""
        Frm_New.TextBox5.Text = ""
        Frm_New.Text = "دارو جدید"
        Frm_New.Button1.Enabled = True
        Frm_New.Button6.Enabled = False
        Frm_New.ShowDialog()
    End Sub

    Private Sub m3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m3.Click
        new_n_meno_Click(sender, e)
    End Sub
    Private Sub m1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles m1.Click
        جدولنسخهToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        جدولسفارشToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub گزارشنسخههاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشنسخههاToolStripMenuItem.Click
        Frm_rpt1.Show()
    End Sub

    Private Sub گزارشسفارشهاToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles گزارشسفارشهاToolStripMenuItem.Click
        Frm_Rpt2.Show()
    End Sub

    Private Sub MenuStrip1_ItemClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles MenuStrip1.ItemClicked

    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        About.Show()
    End Sub

    Private Sub Frm_StartUp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The balloon timeout argument is in milliseconds.
        NotifyIcon1.ShowBalloonTip(59)
    End Sub
End Class
