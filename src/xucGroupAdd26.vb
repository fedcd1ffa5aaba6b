Imports Perfect.ERP
Imports Perfect.Common

''' <summary>
''' The role editor inside xfmGroupAdd: shows, saves and deletes one row of table SYS_GROUP.
''' </summary>
Public Class xucGroupAdd26

    Public Delegate Sub SuccessEventHander(ByVal sender As Object, ByVal Item As SYS_GROUP)
    Public Delegate Sub CancelClickEventHander(ByVal sender As Object)

    ''' <summary>
    ''' Raised by Save only when its INSERT or UPDATE ran without a SqlException; the item carries
    ''' the trimmed values that were sent.
    ''' </summary>
    Public Event Success As SuccessEventHander
    ''' <summary>
    ''' Raised only by the Cancel button; closing or clearing is up to the handler.
    ''' </summary>
    Public Event CancelClick As CancelClickEventHander

    ''' <summary>
    ''' Read by Save and SetData. Add means INSERT and an editable Group_ID, and Edit makes Group_ID
    ''' read-only. Any value but Add, Delete included, makes Save run the UPDATE.
    ''' </summary>
    Private m_Status As Actions = Actions.Add
    ''' <summary>
    ''' Exposed as IsClose; btnSave_Click sets it to Close before every save, whether or not the
    ''' save succeeds.
    ''' </summary>
    Private m_IsClose As CloseOrNew = CloseOrNew.None

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Property Status() As Actions
        Get
            Return m_Status
        End Get
        Set(ByVal value As Actions)
            ' Set this before SetData, which reads it to decide whether Group_ID is read-only.
            m_Status = value
        End Set
    End Property

    Public Property IsClose() As CloseOrNew
        Get
            Return m_IsClose
        End Get
        Set(ByVal value As CloseOrNew)
            m_IsClose = value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return lblTitle.Text
        End Get
        Set(ByVal value As String)
            lblTitle.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Loads the role with this Group_ID from SYS_GROUP; an empty Group_ID gives empty fields.
    ''' </summary>
    Public Sub SetData(ByVal Group_ID As String)
        Dim Item As New SYS_GROUP
        ' VB string comparison treats Nothing as "", so a Nothing Group_ID also skips the query.
        If Group_ID <> "" Then
            Using cnn As New Global.System.Data.SqlClient.SqlConnection(My.Settings.ERP31ConnectionString)
                Using reader As Global.System.Data.SqlClient.SqlDataReader = CreateCommand(cnn, "SELECT Group_ID, Group_Name, Group_NameEn, Description, Active FROM SYS_GROUP WHERE Group_ID = @Group_ID", Group_ID).ExecuteReader()
                    ' When no row matches, Item stays empty and the fields clear, just as for an
                    ' empty Group_ID; NULL text columns become "" through DBNull's ToString.
                    If reader.Read() Then
                        Item.Group_ID = reader("Group_ID").ToString
                        Item.Group_Name = reader("Group_Name").ToString
                        Item.Group_NameEn = reader("Group_NameEn").ToString
                        Item.Description = reader("Description").ToString
                        Item.Active = Not IsDBNull(reader("Active")) AndAlso CBool(reader("Active"))
                    End If
                End Using
            End Using
        End If
        SetData(Item)
    End Sub

    Public Sub SetData(ByVal Item As SYS_GROUP)
        ' Drops error marks left by an earlier Save before the new values show.
        ErrorProvider1.Clear()
        txtGroup_ID.Text = Item.Group_ID
        txtGroup_Name.Text = Item.Group_Name
        txtGroup_NameEn.Text = Item.Group_NameEn
        txtDescription.Text = Item.Description
        chkActive.Checked = Item.Active
        ' Recomputed on each call, so Clear, which resets the status to Add, makes Group_ID
        ' editable again.
        txtGroup_ID.ReadOnly = (m_Status = Actions.Edit)
    End Sub

    ''' <summary>
    ''' Stores the fields: Add inserts a SYS_GROUP row, Edit updates it by Group_ID. Success is
    ''' raised only when the row is stored; a missing field or a database error is shown beside
    ''' its editor.
    ''' </summary>
    Public Sub Save()
        ErrorProvider1.Clear()
        ' The checks stop at the first gap, so at most one error mark shows; text made only of
        ' spaces counts as missing.
        If txtGroup_ID.Text.Trim = "" Then
            ErrorProvider1.SetError(txtGroup_ID, "Group ID is required.")
            Return
        End If
        If txtGroup_Name.Text.Trim = "" Then
            ErrorProvider1.SetError(txtGroup_Name, "Group Name is required.")
            Return
        End If
        ' GetData trims each field, so " R01 " is stored and reported as "R01".
        Dim Item As SYS_GROUP = GetData()
        Dim Sql As String = "UPDATE SYS_GROUP SET Group_Name = @Group_Name, Group_NameEn = @Group_NameEn, Description = @Description, Active = @Active WHERE Group_ID = @Group_ID"
        If m_Status = Actions.Add Then
            Sql = "INSERT INTO SYS_GROUP (Group_ID, Group_Name, Group_NameEn, Description, Active) VALUES (@Group_ID, @Group_Name, @Group_NameEn, @Description, @Active)"
        End If
        ' An UPDATE that matches no row is not an error, so Success still follows. A duplicate
        ' Group_ID on INSERT or a connection that fails to open is caught below.
        Try
            Using cnn As New Global.System.Data.SqlClient.SqlConnection(My.Settings.ERP31ConnectionString)
                Dim cmd As Global.System.Data.SqlClient.SqlCommand = CreateCommand(cnn, Sql, Item.Group_ID)
                cmd.Parameters.Add("@Group_Name", SqlDbType.NVarChar, 100).Value = Item.Group_Name
                cmd.Parameters.Add("@Group_NameEn", SqlDbType.NVarChar, 100).Value = Item.Group_NameEn
                cmd.Parameters.Add("@Description", SqlDbType.NVarChar, 255).Value = Item.Description
                cmd.Parameters.Add("@Active", SqlDbType.Bit).Value = Item.Active
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Global.System.Data.SqlClient.SqlException
            ' Every database error is marked on the Group_ID box, whichever field caused it.
            ErrorProvider1.SetError(txtGroup_ID, ex.Message)
            Return
        End Try
        ' This sits outside the Try, so an exception thrown by a Success handler reaches the
        ' caller rather than the error mark.
        RaiseEvent Success(Me, Item)
    End Sub

    ''' <summary>
    ''' Empties the fields for a new role.
    ''' </summary>
    Public Sub Clear()
        ' Status goes back to Add before SetData, so the next Save inserts and Group_ID is
        ' editable.
        m_Status = Actions.Add
        SetData(New SYS_GROUP)
        txtGroup_ID.Focus()
    End Sub

    ''' <summary>
    ''' Deletes the shown role's SYS_GROUP row.
    ''' </summary>
    Public Sub Delete()
        Using cnn As New Global.System.Data.SqlClient.SqlConnection(My.Settings.ERP31ConnectionString)
            ' Uses the typed, trimmed Group_ID rather than a loaded item. A SqlException is not
            ' caught here, and a missing row deletes nothing without error.
            CreateCommand(cnn, "DELETE FROM SYS_GROUP WHERE Group_ID = @Group_ID", txtGroup_ID.Text.Trim).ExecuteNonQuery()
        End Using
    End Sub

    Private Function GetData() As SYS_GROUP
        Dim Item As New SYS_GROUP
        Item.Group_ID = txtGroup_ID.Text.Trim
        Item.Group_Name = txtGroup_Name.Text.Trim
        Item.Group_NameEn = txtGroup_NameEn.Text.Trim
        Item.Description = txtDescription.Text.Trim
        Item.Active = chkActive.Checked
        Return Item
    End Function

    ''' <summary>
    ''' Opens the connection and gives a command that has the parameter @Group_ID.
    ''' </summary>
    Private Function CreateCommand(ByVal cnn As Global.System.Data.SqlClient.SqlConnection, ByVal Sql As String, ByVal Group_ID As String) As Global.System.Data.SqlClient.SqlCommand
        ' Opens cnn, so it must still be closed on entry, as each caller's new connection is; the
        ' caller's Using closes it, and the caller adds any parameters beyond @Group_ID.
        cnn.Open()
        Dim cmd As New Global.System.Data.SqlClient.SqlCommand(Sql, cnn)
        cmd.Parameters.Add("@Group_ID", SqlDbType.VarChar, 20).Value = Group_ID
        Return cmd
    End Function

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click
        m_IsClose = CloseOrNew.Close
        Save()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        RaiseEvent CancelClick(Me)
    End Sub

End Class
