Imports Perfect.Security.Security.Login
Imports Perfect.Security.Security.Login.dsSysLogTableAdapters
Imports Xunit

''' <summary>
''' Tests in the same xUnit collection run one at a time, so these tests never interleave their
''' database writes.
''' </summary>
<Collection("SqlServer")>
Public Class SysLogTests

    ''' <summary>
    ''' The value has no fractional seconds, so the round-trip equality check on Created does not
    ''' depend on how the column stores fractions.
    ''' </summary>
    Private Shared ReadOnly Created As New DateTime(2026, 12, 1, 8, 30, 15)

    ''' <summary>
    ''' Keeps only rows tagged with one test's Reference and skips null References, because reading
    ''' a null typed column throws. Each test uses its own tag so other rows in the table are
    ''' ignored.
    ''' </summary>
    Private Shared Function Entries(ByVal Table As dsSysLog.SYS_LOGDataTable, ByVal Reference As String) As List(Of dsSysLog.SYS_LOGRow)
        Return Table.Cast(Of dsSysLog.SYS_LOGRow)().Where(Function(r) Not r.IsReferenceNull AndAlso r.Reference = Reference).ToList
    End Function

    <Fact>
    Public Sub InsertedEntriesComeBackFromGetData()
        Dim adapter As New SYS_LOGTableAdapter
        ' Insert returns the affected row count. Passing Nothing stores database nulls, which are
        ' checked below with the Is...Null methods.
        Assert.Equal(1, adapter.Insert("PC-1", "127.0.0.1", "admin", Created, "Security", 1, "Add", "LOG-GET", "first", True))
        Assert.Equal(1, adapter.Insert("PC-2", Nothing, "admin", Nothing, "Security", Nothing, "Edit", "LOG-GET", Nothing, False))
        Dim rows As List(Of dsSysLog.SYS_LOGRow) = Entries(adapter.GetData(), "LOG-GET")
        Assert.Equal(2, rows.Count)
        ' Treating rows(0) and rows(1) as the first and second insert holds only if rows come back
        ' in insert order, which this checks through SYS_ID.
        Assert.True(rows(1).SYS_ID > rows(0).SYS_ID)
        Assert.Equal("PC-1", rows(0).MChine)
        Assert.Equal("127.0.0.1", rows(0).IP)
        Assert.Equal(Created, rows(0).Created)
        Assert.Equal(1, rows(0).Action)
        Assert.Equal("first", rows(0).Description)
        Assert.True(rows(0).Active)
        Assert.True(rows(1).IsIPNull)
        Assert.True(rows(1).IsCreatedNull)
        Assert.True(rows(1).IsActionNull)
        Assert.Equal("Edit", rows(1).Action_Name)
        Assert.False(rows(1).Active)
    End Sub

    <Fact>
    Public Sub UpdateWritesChangedAddedAndDeletedRows()
        Dim adapter As New SYS_LOGTableAdapter
        adapter.Insert("PC-1", Nothing, "admin", Created, "Security", 1, "Add", "LOG-UPD", "keep", True)
        adapter.Insert("PC-2", Nothing, "admin", Created, "Security", 1, "Add", "LOG-UPD", "drop", True)
        Dim ds As New dsSysLog
        adapter.Fill(ds.SYS_LOG)
        Dim rows As List(Of dsSysLog.SYS_LOGRow) = Entries(ds.SYS_LOG, "LOG-UPD")
        rows(0).Description = "changed"
        rows(1).Delete()
        Dim added As dsSysLog.SYS_LOGRow = ds.SYS_LOG.AddSYS_LOGRow("PC-3", "127.0.0.1", "guest", Created, "Security", 2, "Edit", "LOG-UPD", "new", False)
        ' Before saving, the new row holds a negative placeholder key, so it cannot clash with a
        ' stored SYS_ID.
        Assert.True(added.SYS_ID < 0)
        ' One modified, one deleted and one added row give 3 affected rows.
        Assert.Equal(3, adapter.Update(ds))
        ' After Update, the row carries the key the database assigned.
        Assert.True(added.SYS_ID > rows(0).SYS_ID)
        Dim stored As List(Of dsSysLog.SYS_LOGRow) = Entries(adapter.GetData(), "LOG-UPD")
        Assert.Equal(New String() {"changed", "new"}, stored.Select(Function(r) r.Description).ToArray)
        Assert.Equal(added.SYS_ID, stored(1).SYS_ID)
    End Sub

    <Fact>
    Public Sub RowChangedMeanwhileIsRefusedAndOriginalValuesUpdateAndDelete()
        Dim adapter As New SYS_LOGTableAdapter
        adapter.Insert("PC-1", Nothing, "admin", Created, "Security", 1, "Add", "LOG-CON", "first", True)
        Dim row As dsSysLog.SYS_LOGRow = Entries(adapter.GetData(), "LOG-CON")(0)
        ' Another user changes the entry after it was read.
        Assert.Equal(1, adapter.Update("PC-1", Nothing, "admin", Created, "Security", 1, "Add", "LOG-CON", "theirs", True,
                                       row.SYS_ID, "PC-1", Nothing, "admin", Created, "Security", 1, "Add", "LOG-CON", "first", True))
        row.Description = "mine"
        ' The row's original Description is still "first" and no longer matches the stored
        ' "theirs", so no row is affected and the adapter throws.
        Assert.Throws(Of DBConcurrencyException)(Sub() adapter.Update(row))
        ' Delete matches only when every original value equals the stored one. The stale "first"
        ' gives 0, while "theirs" removes the entry.
        Assert.Equal(0, adapter.Delete(row.SYS_ID, "PC-1", Nothing, "admin", Created, "Security", 1, "Add", "LOG-CON", "first", True))
        Assert.Equal(1, adapter.Delete(row.SYS_ID, "PC-1", Nothing, "admin", Created, "Security", 1, "Add", "LOG-CON", "theirs", True))
        Assert.Empty(Entries(adapter.GetData(), "LOG-CON"))
    End Sub

End Class
