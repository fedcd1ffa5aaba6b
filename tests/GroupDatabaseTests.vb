Imports System.Windows.Forms
Imports Perfect.Common
Imports Perfect.ERP
Imports Xunit

''' <summary>
''' The SqlServer collection starts the server once for these tests, and they share its database.
''' Each test uses its own Group_ID, so no test sees another's rows.
''' </summary>
<Collection("SqlServer")>
Public Class GroupDatabaseTests

    <Fact>
    Public Sub CtrlSStoresTheRoleRaisesAddedAndCloses()
        Using form As New xfmGroupAdd(Actions.Add)
            Dim added As SYS_GROUP = Nothing
            AddHandler form.Added, Sub(sender, item) added = item
            form.Show()
            Fill(form, "R-ADD", "Quản trị")
            Dim groupId As TextBox = Find(Of TextBox)(form, "txtGroup_ID")
            Find(Of TextBox)(form, "txtGroup_NameEn").Text = "Admins"
            Find(Of CheckBox)(form, "chkActive").Checked = True
            ' Ctrl+S saves the role, raises Added with the saved item, and hides the form.
            Assert.True(Press(form, Keys.Control Or Keys.S))
            Assert.Equal("R-ADD", added.Group_ID)
            Assert.Equal("Admins", added.Group_NameEn)
            Assert.False(form.Visible)
            ' After closing, the text box still holds the id, so closing after a save does not
            ' clear the fields.
            Assert.Equal("R-ADD", groupId.Text)
        End Using
        ' Description was never filled in, yet the stored value is an empty string rather than
        ' DBNull.
        Assert.Equal(New Object() {"R-ADD", "Quản trị", "Admins", "", True}, SqlServerFixture.GroupRow("R-ADD"))
    End Sub

    <Fact>
    Public Sub CtrlShiftSStoresTheRoleClearsAndStaysOpen()
        Using form As New xfmGroupAdd(Actions.Add)
            Dim added As New List(Of String)
            AddHandler form.Added, Sub(sender, item) added.Add(item.Group_ID)
            form.Show()
            Fill(form, "R-NEW", "Users")
            ' Ctrl+Shift+S saves once, then clears the fields and keeps the form open for the next
            ' role.
            Assert.True(Press(form, Keys.Control Or Keys.Shift Or Keys.S))
            Assert.Equal(New String() {"R-NEW"}, added.ToArray)
            Assert.True(form.Visible)
            Assert.Equal("", Find(Of TextBox)(form, "txtGroup_ID").Text)
            Assert.Equal("", Find(Of TextBox)(form, "txtGroup_Name").Text)
        End Using
        Assert.Equal("Users", SqlServerFixture.GroupRow("R-NEW")(1))
    End Sub

    <Fact>
    Public Sub SaveButtonInEditUpdatesTheRowAndRaisesUpdated()
        ' The row is inserted first so that the Edit save has an existing row to update.
        SqlServerFixture.AddGroup("R-EDIT", "Old name")
        Using form As New xfmGroupAdd(Actions.Edit, New SYS_GROUP With {.Group_ID = "R-EDIT", .Group_Name = "Old name", .Active = True})
            Dim updated As SYS_GROUP = Nothing
            Dim added As Integer = 0
            AddHandler form.Updated, Sub(sender, item) updated = item
            AddHandler form.Added, Sub(sender, item) added += 1
            form.Show()
            Find(Of TextBox)(form, "txtGroup_Name").Text = "New name"
            ' In Edit the Save button raises Updated only; Added is never raised.
            Find(Of Button)(form, "btnSave").PerformClick()
            Assert.Equal("New name", updated.Group_Name)
            Assert.Equal(0, added)
        End Using
        Assert.Equal("New name", SqlServerFixture.GroupRow("R-EDIT")(1))
    End Sub

    <Fact>
    Public Sub DeleteLoadsTheRoleAndRemovesItsRow()
        SqlServerFixture.AddGroup("R-DEL", "Guests")
        ' Only Group_ID is passed in. The name "Guests" on the form must therefore have been
        ' loaded from the database.
        Using form As New xfmGroupAdd(Actions.Delete, New SYS_GROUP With {.Group_ID = "R-DEL"})
            ' In Delete the title has no Add or Edit prefix, unlike the titles checked in
            ' GroupDialogTests.
            Assert.Equal("Vai Trò", form.Text)
            Assert.Equal("Guests", Find(Of TextBox)(form, "txtGroup_Name").Text)
            form.Delete()
        End Using
        Assert.Null(SqlServerFixture.GroupRow("R-DEL"))
    End Sub

    <Fact>
    Public Sub TakenGroupIdShowsTheErrorAndRaisesNoAdded()
        SqlServerFixture.AddGroup("R-TAKEN", "First")
        Using form As New xfmGroupAdd(Actions.Add)
            Dim added As Integer = 0
            AddHandler form.Added, Sub(sender, item) added += 1
            form.Show()
            Fill(form, "R-TAKEN", "Second")
            Press(form, Keys.Control Or Keys.S)
            ' The server's duplicate-key error is shown beside txtGroup_ID, and the message
            ' contains "PRIMARY KEY".
            Assert.Contains("PRIMARY KEY", ErrorBeside(form, "txtGroup_ID"))
            Assert.Equal(0, added)
            Assert.True(form.Visible)
        End Using
        ' The failed insert leaves the first row's name unchanged.
        Assert.Equal("First", SqlServerFixture.GroupRow("R-TAKEN")(1))
    End Sub

End Class
