' Loads sefaresh.rpt from the application folder, fills it with every row of the sefaresh table in
' db1.mdb, and shows it in the form's viewer until the form closes.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO

Public Class Frm_Rpt2

    Private Sub Frm_Rpt2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim Sourcepath As String = Directory.GetCurrentDirectory()

        ' Cutting 10 characters rather than the 9 in bin\Debug also drops the backslash before
        ' bin, so C:\app\bin\Debug becomes C:\app and the appended name gives C:\app\sefaresh.rpt.
        If Sourcepath.EndsWith("bin\Debug") Then Sourcepath = Sourcepath.Substring(0, Sourcepath.Length - 10)
        Sourcepath += "\sefaresh.rpt"

        Dim MyRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        MyRpt.Load(Sourcepath)
        Dim Ds As DataSet = fncGetData()


        MyRpt.SetDataSource(Ds)

        CrystalReportViewer1.ReportSource = MyRpt
        AddHandler FormClosed, Sub() MyRpt.Dispose()


    End Sub

    Private Function fncGetData() As DataSet
        Dim cn As New OleDbConnection

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb"

        Dim SQL As String

        SQL = "Select * From sefaresh"

        Dim da As OleDbDataAdapter = New OleDbDataAdapter(SQL, cn)

        Dim ds As New db1DataSet
        da.Fill(ds, "sefaresh")

        Return ds

    End Function


End Class
