Imports System.Windows.Forms
Imports Perfect.Common
Imports Perfect.Common.Constants
Imports Perfect.ERP
Imports Xunit

''' <summary>
''' These tests are not in the SqlServer collection, so no server is started for them. Each path
''' tested ends before anything is stored.
''' </summary>
Public Class GroupDialogTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit disposes the test class after each test, so Language goes back to "VN" even though
    ''' TitleFollowsTheLanguage leaves it at "EN".
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        SysOption.Language = "VN"
    End Sub

    <Fact>
    Public Sub TitleFollowsTheLanguage()
        Dim item As New SYS_GROUP With {.Group_ID = "G1"}
        SysOption.Language = "VN"
        ' The title is fixed when the form is constructed, from the current Language and the
        ' action, so each form is built after Language is set.
        Assert.Equal("Thêm Vai Trò", New xfmGroupAdd(Actions.Add).Text)
        Assert.Equal("Cập nhật Vai Trò", New xfmGroupAdd(Actions.Edit, item).Text)
        SysOption.Language = "EN"
        Assert.Equal("New Roles", New xfmGroupAdd(Actions.Add).Text)
        Assert.Equal("Edit Roles", New xfmGroupAdd(Actions.Edit, item).Text)
    End Sub

    <Fact>
    Public Sub EscapeClosesTheDialog()
        Using form As New xfmGroupAdd(Actions.Add)
            form.Show()
            ' Escape is handled as a dialog key, and it hides the form.
            Assert.True(Press(form, Keys.Escape))
            Assert.False(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub CancelButtonClosesTheDialog()
        Using form As New xfmGroupAdd(Actions.Add)
            form.Show()
            Find(Of Button)(form, "btnCancel").PerformClick()
            Assert.False(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub SaveWithoutGroupIdOrNameShowsTheErrorAndStaysOpen()
        Using form As New xfmGroupAdd(Actions.Add)
            Dim added As Integer = 0
            AddHandler form.Added, Sub(sender, item) added += 1
            form.Show()
            Fill(form, "", "Admins")
            ' Press returns True even when validation fails, so the key is handled whether or not
            ' the save goes ahead.
            Assert.True(Press(form, Keys.Control Or Keys.S))
            Assert.NotEqual("", ErrorBeside(form, "txtGroup_ID"))
            ' A name of a single space counts as missing. Filling in the id clears the id error
            ' left by the earlier attempt.
            Fill(form, "G1", " ")
            Assert.True(Press(form, Keys.Control Or Keys.S))
            Assert.Equal("", ErrorBeside(form, "txtGroup_ID"))
            Assert.NotEqual("", ErrorBeside(form, "txtGroup_Name"))
            Assert.Equal(0, added)
            Assert.True(form.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub EditShowsTheItemWithGroupIdReadOnly()
        Dim item As New SYS_GROUP With {.Group_ID = "G7", .Group_Name = "Kế toán", .Group_NameEn = "Accounting", .Description = "Books", .Active = True}
        Using form As New xfmGroupAdd(Actions.Edit, item)
            Assert.Equal("G7", Find(Of TextBox)(form, "txtGroup_ID").Text)
            ' Edit loads every field from the item passed in, and it makes the id box read-only.
            Assert.True(Find(Of TextBox)(form, "txtGroup_ID").ReadOnly)
            Assert.Equal("Kế toán", Find(Of TextBox)(form, "txtGroup_Name").Text)
            Assert.Equal("Accounting", Find(Of TextBox)(form, "txtGroup_NameEn").Text)
            Assert.Equal("Books", Find(Of TextBox)(form, "txtDescription").Text)
            Assert.True(Find(Of CheckBox)(form, "chkActive").Checked)
        End Using
    End Sub

End Class
