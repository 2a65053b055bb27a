Imports FoundationEstimater2

Public Class DataSet1Tests
    ''' <summary>IdNumber is the unique key of each data form's table.</summary>
    <Fact>
    Public Sub IdNumberIsTheUniqueKeyOfEachDataTable()
        Dim data As New DataSet1
        ' Each of the four tables takes a first row with IdNumber 7, and a second row with the
        ' same number must fail with ConstraintException, which leaves one row in each table.
        For Each table As DataTable In New DataTable() {data.DataWall, data.DataWalls2, data.DataSlab, data.DataFtg}
            Dim row As DataRow = table.NewRow()
            row("IdNumber") = 7
            table.Rows.Add(row)
            Dim second As DataRow = table.NewRow()
            second("IdNumber") = 7
            Assert.Throws(Of ConstraintException)(Sub() table.Rows.Add(second))
        Next
        ' FindByIdNumber looks a row up by the key, so it returns that one row for 7 and Nothing
        ' for 8, which no table holds.
        Assert.Same(data.DataWall(0), data.DataWall.FindByIdNumber(7))
        Assert.Same(data.DataWalls2(0), data.DataWalls2.FindByIdNumber(7))
        Assert.Same(data.DataSlab(0), data.DataSlab.FindByIdNumber(7))
        Assert.Same(data.DataFtg(0), data.DataFtg.FindByIdNumber(7))
        Assert.Null(data.DataFtg.FindByIdNumber(8))
    End Sub
End Class
