' Shows noske.rpt in the viewer, filled with all rows of the noskhe table from db1.mdb, and
' disposes the report document when the form closes.
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Imports System.IO
Public Class Frm_rpt1

    Private Sub Frm_rpt1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Sourcepath As String = Directory.GetCurrentDirectory()

        If Sourcepath.EndsWith("bin\Debug") Then Sourcepath = Sourcepath.Substring(0, Sourcepath.Length - 10)
        Sourcepath += "\noske.rpt"

        Dim MyRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        MyRpt.Load(Sourcepath)
        Dim Ds As DataSet = fncGetData()


        MyRpt.SetDataSource(Ds)

        CrystalReportViewer1.ReportSource = MyRpt
        ' Disposing on FormClosed keeps the report that the viewer still references alive exactly
        ' as long as the form.
        AddHandler FormClosed, Sub() MyRpt.Dispose()
    End Sub
    Private Function fncGetData() As DataSet
        Dim cn As New OleDbConnection

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb"

        Dim SQL As String

        SQL = "Select * From noskhe"


        Dim da As OleDbDataAdapter = New OleDbDataAdapter(SQL, cn)

        Dim ds As New db1DataSet
        ' Fill opens and closes the connection itself, so the connection is not opened explicitly
        ' here.
        da.Fill(ds, "noskhe")

        Return ds

    End Function

End Class
