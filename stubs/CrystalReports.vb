' Stand-in for the Crystal Reports engine and viewer, which this machine cannot run. A report
' file here is plain text that names the table it reports; the viewer lists that table's rows
' from the report's data source in a grid.
Namespace Global.CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits Global.System.ComponentModel.Component

        Friend TableName As String
        Friend DataSource As Global.System.Data.DataSet

        ' Fails, as the engine does, when the file cannot be read.
        Public Sub Load(ByVal filename As String)
            TableName = Global.System.IO.File.ReadAllText(filename).Trim()
        End Sub

        Public Sub SetDataSource(ByVal dataSet As Global.System.Data.DataSet)
            DataSource = dataSet
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument
    End Class

End Namespace

Namespace Global.CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits Global.System.Windows.Forms.UserControl

        Public Property ActiveViewIndex As Integer
        Friend ReadOnly Grid As New Global.System.Windows.Forms.DataGridView With {.Dock = Global.System.Windows.Forms.DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False}
        Private source As Object

        Public Sub New()
            Controls.Add(Grid)
        End Sub

        Public Property ReportSource As Object
            Get
                Return source
            End Get
            Set(ByVal value As Object)
                source = value
                Dim report As Global.CrystalDecisions.CrystalReports.Engine.ReportDocument = TryCast(value, Global.CrystalDecisions.CrystalReports.Engine.ReportDocument)
                Grid.DataSource = If(report Is Nothing OrElse report.DataSource Is Nothing, Nothing, report.DataSource.Tables(report.TableName))
            End Set
        End Property
    End Class

End Namespace
