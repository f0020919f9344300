''' <summary>
''' Inherits all its report loading and data-source handling from ReportClass and adds no members.
''' </summary>
Public Class d
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
End Class
