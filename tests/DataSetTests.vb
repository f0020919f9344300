''' <summary>
''' Checks that the typed db1DataSet1 numbers added drags rows, finds drags and user1 rows by their
''' keys, and keeps rows and keys through a WriteXml and ReadXml round trip.
''' </summary>
Public Class DataSetTests

    <Fact>
    Public Sub TypedRowsAreNumberedFoundByKeyAndKeptThroughXml()
        Dim data As New Global.dragstore.db1DataSet1()
        Dim aspirin = data.drags.AdddragsRow("aspirin", "bayer", "10", "yes", "500")
        Dim amoxicillin = data.drags.AdddragsRow("amoxicillin", "pfizer", "5", "no", "900")
        Dim admin = data.user1.Adduser1Row("admin", "admin")
        ' The added rows get codedrag -1, then -2, counting down from -1.
        Assert.Equal({-1, -2}, {aspirin.codedrag, amoxicillin.codedrag})
        Assert.Same(amoxicillin, data.drags.FindBycodedrag(-2))
        Assert.Same(admin, data.user1.FindByusern("admin"))

        Dim xml As New IO.StringWriter()
        data.WriteXml(xml)
        Dim copy As New Global.dragstore.db1DataSet1()
        copy.ReadXml(New IO.StringReader(xml.ToString()))
        Assert.Equal("amoxicillin", copy.drags.FindBycodedrag(-2).namedrag)
        Assert.Equal("admin", copy.user1.FindByusern("admin").pasn)
        Assert.Equal(2, copy.drags.Count)
    End Sub
End Class
