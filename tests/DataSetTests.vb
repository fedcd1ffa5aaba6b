Imports System.IO
Imports Perfect.Security.Layout
Imports Perfect.Security.Security.Group.DataSet
Imports Perfect.Security.Security.GroupUser.DataSet
Imports Perfect.Security.Security.Login
Imports Perfect.Security.Security.Option.DataSet
Imports Perfect.Security.Security.Permision
Imports Perfect.Security.Security.Users.ds
Imports Xunit

''' <summary>
''' Each test fills one typed dataset and counts its RowChanged events, which proves that each Add
''' raises exactly one. It then checks that the values survive two paths: a round trip through XML
''' with schema, and Copy.
''' </summary>
Public Class DataSetTests

    ''' <summary>The dataset written as XML with its schema and read into a new instance, and its Copy.</summary>
    Private Shared Function Copies(Of T As {DataSet, New})(ByVal ds As T) As T()
        ' The schema is written with the data and read back with ReadSchema, so the new instance
        ' gets column types and keys from the XML instead of inferring them.
        Dim xml As New StringWriter
        ds.WriteXml(xml, XmlWriteMode.WriteSchema)
        Dim read As New T
        read.ReadXml(New StringReader(xml.ToString), XmlReadMode.ReadSchema)
        ' The read instance comes first and the Copy second, and each test's loop makes the same
        ' assertions on both.
        Return New T() {read, CType(ds.Copy(), T)}
    End Function

    <Fact>
    Public Sub LayoutKeepsControlCaptions()
        Dim ds As New dsLayout
        Dim changed As Integer = 0
        ' Only rows whose Control_Id is "btnSave" are counted, so a count of one shows that the
        ' row already held that id when the event fired.
        AddHandler ds.CONTROL_Form.CONTROL_FormRowChanged, Sub(sender, e) changed += If(e.Row.Control_Id = "btnSave", 1, 0)
        ds.CONTROL_Form.AddCONTROL_FormRow("xfmGroupAdd", "btnSave", "Lưu")
        Assert.Equal(1, changed)
        For Each copy As dsLayout In Copies(ds)
            Assert.Equal("xfmGroupAdd", copy.CONTROL_Form(0).Form_Id)
            Assert.Equal("Lưu", copy.CONTROL_Form(0).Caption)
        Next
    End Sub

    <Fact>
    Public Sub GroupKeepsRoles()
        Dim ds As New dsGroup
        Dim changed As Integer = 0
        AddHandler ds.SYS_GROUP.SYS_GROUPRowChanged, Sub(sender, e) changed += 1
        ds.SYS_GROUP.AddSYS_GROUPRow("G1", "Quản trị", "Admins", "All rights", True)
        ' The row is built with NewSYS_GROUPRow and only Group_ID is set, so every other column
        ' stays DBNull through the Add.
        Dim row As dsGroup.SYS_GROUPRow = ds.SYS_GROUP.NewSYS_GROUPRow()
        row.Group_ID = "G2"
        ds.SYS_GROUP.AddSYS_GROUPRow(row)
        Assert.Equal(2, changed)
        Assert.True(ds.SYS_GROUP(1).IsGroup_NameNull)
        ' A typed property on a DBNull column throws StrongTypingException, so the Is…Null check
        ' must come before such a property is read.
        Assert.Throws(Of StrongTypingException)(Function() ds.SYS_GROUP(1).Active)
        For Each copy As dsGroup In Copies(ds)
            Assert.Equal("Quản trị", copy.SYS_GROUP(0).Group_Name)
            Assert.Equal("Admins", copy.SYS_GROUP(0).Group_NameEn)
            Assert.True(copy.SYS_GROUP(0).Active)
            ' Description was never set on the second row, and it comes back null from both the
            ' XML read and the Copy.
            Assert.True(copy.SYS_GROUP(1).IsDescriptionNull)
        Next
    End Sub

    <Fact>
    Public Sub GroupUserKeepsReadOnlyUsers()
        Dim ds As New dsGroup_User
        Dim changed As Integer = 0
        AddHandler ds.SYS_USER.SYS_USERRowChanged, Sub(sender, e) changed += 1
        Dim row As dsGroup_User.SYS_USERRow = ds.SYS_USER.AddSYS_USERRow("U1", "Nguyễn Văn A", "G1")
        Assert.Equal(1, changed)
        ' The dataset refuses to change DescName once the row has been added, and throws
        ' ReadOnlyException.
        Assert.Throws(Of ReadOnlyException)(Sub() row.DescName = "B")
        For Each copy As dsGroup_User In Copies(ds)
            Assert.Equal("Nguyễn Văn A", copy.SYS_USER(0).DescName)
            Assert.Equal("G1", copy.SYS_USER(0).PARENT_ID)
        Next
    End Sub

    <Fact>
    Public Sub SysLogNumbersNewEntriesAndFindsThemById()
        Dim ds As New dsSysLog
        Dim changed As Integer = 0
        AddHandler ds.SYS_LOG.SYS_LOGRowChanged, Sub(sender, e) changed += 1
        ' No SYS_ID is passed in. The asserts show that the column numbers new rows itself at -1,
        ' -2 and so on, downward.
        Dim first As dsSysLog.SYS_LOGRow = ds.SYS_LOG.AddSYS_LOGRow("PC-1", "127.0.0.1", "admin", New DateTime(2026, 12, 1), "Security", 1, "Add", "G1", "Role", True)
        Dim second As dsSysLog.SYS_LOGRow = ds.SYS_LOG.AddSYS_LOGRow("PC-1", "127.0.0.1", "admin", New DateTime(2026, 12, 2), "Security", 3, "Delete", "G1", "Role", False)
        Assert.Equal(2, changed)
        Assert.Equal(-1L, first.SYS_ID)
        Assert.Equal(-2L, second.SYS_ID)
        ' FindBySYS_ID looks the row up by its key and returns the very instance that was added.
        Assert.Same(second, ds.SYS_LOG.FindBySYS_ID(-2))
        For Each copy As dsSysLog In Copies(ds)
            Assert.Equal("Delete", copy.SYS_LOG.FindBySYS_ID(-2).Action_Name)
            Assert.Equal(New DateTime(2026, 12, 1), copy.SYS_LOG.FindBySYS_ID(-1).Created)
        Next
    End Sub

    <Fact>
    Public Sub OptionFindsByIdAndRefusesADuplicate()
        Dim ds As New dsOption
        Dim changed As Integer = 0
        AddHandler ds.SYS_OPTION.SYS_OPTIONRowChanged, Sub(sender, e) changed += 1
        ds.SYS_OPTION.AddSYS_OPTIONRow("Language", "VN", 1, "User language")
        Assert.Equal(1, changed)
        ' Option_ID is unique, so a second "Language" row throws ConstraintException even with a
        ' different value.
        Assert.Throws(Of ConstraintException)(Sub() ds.SYS_OPTION.AddSYS_OPTIONRow("Language", "EN", 1, Nothing))
        For Each copy As dsOption In Copies(ds)
            Assert.Equal("VN", copy.SYS_OPTION.FindByOption_ID("Language").OptionValue)
            ' An absent key gives Nothing rather than an exception.
            Assert.Null(copy.SYS_OPTION.FindByOption_ID("Theme"))
        Next
    End Sub

    <Fact>
    Public Sub PermisionKeepsRightsAndUserRules()
        Dim ds As New dsPermision
        Dim changed As Integer = 0
        AddHandler ds.Permision.PermisionRowChanged, Sub(sender, e) changed += 1
        AddHandler ds.SYS_USER_RULE.SYS_USER_RULERowChanged, Sub(sender, e) changed += 1
        ds.Permision.AddPermisionRow("xfmGroupAdd", "Roles", Nothing, "SEC", True, False, True, False, True, True, False, True, "G1", "R1")
        ds.SYS_USER_RULE.AddSYS_USER_RULERow("xfmGroupAdd", "Roles", True)
        Assert.Equal(2, changed)
        For Each copy As dsPermision In Copies(ds)
            Dim rights As dsPermision.PermisionRow = copy.Permision(0)
            Assert.Equal("SEC", rights.Parent_ID)
            Assert.True(rights.IsDescriptionNull)
            ' These seven flags must match, in order, the booleans passed to AddPermisionRow after
            ' the first one. A column bound in the wrong position would make the arrays differ.
            Assert.Equal({False, True, False, True, True, False, True}, {rights.AllowImport, rights.AllowExport, rights.AllowPrint, rights.AllowAccess, rights.AllowEdit, rights.AllowDelete, rights.AllowAdd})
            Assert.Equal("G1", rights.Goup_ID)
            Assert.Equal("R1", rights.Rule_ID)
            ' SYS_USER_RULE rows are found by Object_ID.
            Assert.True(copy.SYS_USER_RULE.FindByObject_ID("xfmGroupAdd").AllowAccess)
        Next
    End Sub

    <Fact>
    Public Sub EmpListKeepsEmployeesAndAccounts()
        Dim ds As New dsEmpList
        Dim changed As Integer = 0
        AddHandler ds.SYS_USER_GetEmpList.SYS_USER_GetEmpListRowChanged, Sub(sender, e) changed += 1
        AddHandler ds.EmpAccount.EmpAccountRowChanged, Sub(sender, e) changed += 1
        ds.SYS_USER_GetEmpList.AddSYS_USER_GetEmpListRow("E1", "Trần Thị B", "Kế toán")
        ds.EmpAccount.AddEmpAccountRow("tranb", "P1", "Trần Thị B")
        Assert.Equal(2, changed)
        For Each copy As dsEmpList In Copies(ds)
            Assert.Equal("Kế toán", copy.SYS_USER_GetEmpList(0).Department_Name)
            Assert.Equal("tranb", copy.EmpAccount(0).UserName)
            Assert.Equal("P1", copy.EmpAccount(0).PartID)
        Next
    End Sub

End Class
