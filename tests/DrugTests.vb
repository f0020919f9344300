''' <summary>
''' Drives the drug windows through the program's own menus. Saving writes one drags row, and an
''' empty name shows its error and writes nothing. Frm_search keeps only rows whose name or company
''' starts with the typed text, and its name box refuses digits.
''' </summary>
Public Class DrugTests

    <Fact>
    Public Sub AddedDrugIsInDrags()
        Gui.Run(Sub()
                    SignIn("admin", "admin")
                    Save(Forms.Frm_New, Sub() Forms.Frm_StartUp.new_n_meno.PerformClick(), "aspirin", "bayer", "10", "yes", "500")
                    Dim row As DataRow = Query("select * from drags").Rows.Cast(Of DataRow)().Single()
                    ' Skip(1) drops codedrag, which the database numbers, so only the five typed
                    ' fields are compared, in insert order.
                    Assert.Equal({"aspirin", "bayer", "10", "yes", "500"}, row.ItemArray.Skip(1).Select(Function(v) CStr(v)).ToArray())
                End Sub)
    End Sub

    <Fact>
    Public Sub EmptyNameSavesNothing()
        Gui.Run(Sub()
                    SignIn("admin", "admin")
                    ' The empty name makes Button1_Click exit before SaveRow, so the table stays
                    ' empty.
                    Assert.Equal("نام دارو خالی است", Save(Forms.Frm_New, Sub() Forms.Frm_StartUp.m3.PerformClick(), "", "bayer", "10", "yes", "500"))
                    Assert.Equal(0, Query("select * from drags").Rows.Count)
                End Sub)
    End Sub

    ' Ticks a box of Frm_search from the drug search window, types the value and presses جستجو.
    Private Shared Function Search(ByVal field As Integer, ByVal value As String) As String()
        ' The timers nest. The outer tick runs inside the drug window that search_n_meno opens,
        ' and pressing its Button6 opens Frm_search modally. The inner tick then runs inside that
        ' dialog and ticks, types and searches there.
        WhenShown(Sub()
                      WhenShown(Sub()
                                    Dim dialog As Global.dragstore.Frm_search = Forms.Frm_search
                                    CType(dialog.Controls.Find("CheckBox" & field, True)(0), CheckBox).Checked = True
                                    dialog.Controls.Find("TextBox" & field, True)(0).Text = value
                                    dialog.Button6.PerformClick()
                                End Sub)
                      Forms.Frm_New.Button6.PerformClick()
                      ' This runs only after Frm_search's ShowDialog has returned.
                      Forms.Frm_New.Close()
                  End Sub)
        Forms.Frm_StartUp.search_n_meno.PerformClick()
        ' Read after both windows close: the grid still holds the DataTable the search left in it,
        ' reduced to namedrag.
        Return CType(Forms.Frm_New.DataGridView1.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("namedrag"))).ToArray()
    End Function

    <Fact>
    Public Sub SearchByStartOfNameOrByMakerShowsOnlyMatchingRows()
        Gui.Run(Sub()
                    SignIn("admin", "admin")
                    Save(Forms.Frm_New, Sub() Forms.Frm_StartUp.new_n_meno.PerformClick(), "aspirin", "bayer", "10", "yes", "500")
                    Save(Forms.Frm_New, Sub() Forms.Frm_StartUp.new_n_meno.PerformClick(), "amoxicillin", "pfizer", "5", "no", "900")
                    Save(Forms.Frm_New, Sub() Forms.Frm_StartUp.new_n_meno.PerformClick(), "asprin plus", "pfizer", "7", "no", "700")
                    ' "as" starts both aspirin and asprin plus, but not amoxicillin.
                    Assert.Equal({"aspirin", "asprin plus"}, Search(0, "as"))
                    ' Only pfizer rows start with "pfi", so the bayer aspirin is left out.
                    Assert.Equal({"amoxicillin", "asprin plus"}, Search(3, "pfi"))
                End Sub)
    End Sub

    <Fact>
    Public Sub NameBoxRefusesDigits()
        Gui.Run(Sub()
                    ' OnKeyPress is protected, so reflection calls it to raise KeyPress and run
                    ' the box's handlers as a typed key would.
                    Dim onKeyPress As Reflection.MethodInfo = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                    Dim digit As New KeyPressEventArgs("7"c), letter As New KeyPressEventArgs("a"c)
                    onKeyPress.Invoke(Forms.Frm_search.TextBox0, {digit})
                    onKeyPress.Invoke(Forms.Frm_search.TextBox0, {letter})
                    ' Handled is True only for the digit, which the handler rejected.
                    Assert.True(digit.Handled)
                    Assert.False(letter.Handled)
                End Sub)
    End Sub
End Class
