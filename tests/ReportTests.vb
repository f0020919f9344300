''' <summary>
''' Checks that each report menu item opens its viewer on the rows of that report's table. Rows are
''' written straight into the test database, and the .rpt files are copied into a short current
''' folder for the program to load.
''' </summary>
Public Class ReportTests

    Private Shared Function Listed(ByVal viewer As CrystalDecisions.Windows.Forms.CrystalReportViewer, ByVal column As String) As String()
        ' The viewer's grid holds the DataTable picked by the report's table name, and its column
        ' is read as text.
        Return CType(viewer.Grid.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(column))).ToArray()
    End Function

    <Fact>
    Public Sub EachReportWindowListsTheRowsOfItsTable()
        Gui.Run(Sub()
                    ' The rows go in through SQLite directly, so only the report path is
                    ' exercised, and the returned DataTable is ignored.
                    Query("insert into drags (namedrag) values ('aspirin'); insert into noskhe (name) values ('ali'), ('sara');" &
                          " insert into sefaresh (codedaru) values ('1'), ('2'), ('3')")
                    ' The reports are read from the current folder, here one shorter than "bin\Debug".
                    Dim folder As String = "/tmp/" & IO.Path.GetRandomFileName().Substring(0, 3)
                    IO.Directory.CreateDirectory(folder)
                    ' Overwrite is True so a reused three-character folder name cannot make the
                    ' copy throw.
                    For Each report As String In IO.Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory, "*.rpt")
                        IO.File.Copy(report, IO.Path.Combine(folder, IO.Path.GetFileName(report)), True)
                    Next
                    IO.Directory.SetCurrentDirectory(folder)
                    Try
                        SignIn("admin", "admin")
                        Forms.Frm_StartUp.گزارشداروهاToolStripMenuItem.PerformClick()
                        Forms.Frm_StartUp.گزارشنسخههاToolStripMenuItem.PerformClick()
                        Forms.Frm_StartUp.گزارشسفارشهاToolStripMenuItem.PerformClick()
                    Finally
                        ' Restored in Finally so a failing click cannot leave later tests in the
                        ' deleted folder.
                        IO.Directory.SetCurrentDirectory(AppDomain.CurrentDomain.BaseDirectory)
                        IO.Directory.Delete(folder, True)
                    End Try
                    ' These asserts run after the folder is deleted, since the viewers already
                    ' hold their DataSets.
                    Assert.Equal({"aspirin"}, Listed(Forms.Form1.CrystalReportViewer1, "namedrag"))
                    Assert.Equal({"ali", "sara"}, Listed(Forms.Frm_rpt1.CrystalReportViewer1, "name"))
                    Assert.Equal({"1", "2", "3"}, Listed(Forms.Frm_Rpt2.CrystalReportViewer1, "codedaru"))
                End Sub)
    End Sub
End Class
