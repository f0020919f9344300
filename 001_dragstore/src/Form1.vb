' Shows a Crystal Reports file, filled with every row of the drags table in an Access database, in
' the viewer when the form loads. fncGetData builds the DataSet that Form1_Load hands to the
' report, and the report is disposed when the form closes.
Imports CrystalDecisions.CrystalReports.Engine
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim rpt As ReportDocument
        Dim dts As DataSet
        Dim path As String

        path = System.IO.Directory.GetCurrentDirectory

        ' Cutting 10 characters removes "bin\Debug" and the backslash before it, so
        ' C:\app\bin\Debug becomes C:\app and the file is looked for at C:\app\d.rpt.
        If path.EndsWith("bin\Debug") Then path = path.Substring(0, path.Length - 10)

        path = path & "\d.rpt"

        rpt = New ReportDocument
        rpt.Load(path)

        ' دریافت اطلاعات
        dts = fncGetData()
        rpt.SetDataSource(dts)

        CrystalReportViewer1.ReportSource = rpt
        AddHandler FormClosed, Sub() rpt.Dispose()

    End Sub

    Private Function fncGetData() As DataSet

        Dim SqlConn As OleDb.OleDbConnection = New OleDb.OleDbConnection
        SqlConn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\db1.mdb"
        Dim SqlstrCommand As String = "Select * From drags"
        Dim SqlDat As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(SqlstrCommand, SqlConn)
        Dim SqlDS As db1DataSet = New db1DataSet()
        SqlDat.Fill(SqlDS, "drags")
        Return SqlDS

    End Function

End Class
