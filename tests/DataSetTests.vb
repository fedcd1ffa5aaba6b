Imports Xunit
Imports Perfect.Security.Security.Group.DataSet

Public Class DataSetTests

    <Fact>
    Public Sub GroupRowsRoundTrip()
        Dim ds As New dsGroup
        ds.SYS_GROUP.AddSYS_GROUPRow("G1", "Name", "NameEn", "Desc", True)
        Assert.Equal("Name", ds.SYS_GROUP(0).Group_Name)
    End Sub

End Class
