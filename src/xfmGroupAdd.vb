' A dialog form around the ucAdd control for adding, editing or deleting a SYS_GROUP record. The
' constructors set ucAdd's action and load its data. Keyboard shortcuts choose whether to close or
' clear after saving, then call Save. When ucAdd reports success, the form raises Added or Updated
' according to ucAdd's status, then closes or clears for the next entry.
Imports Perfect.ERP
Imports Perfect.Common
Imports Perfect.Common.Constants
Imports DevExpress.XtraEditors

Partial Public Class xfmGroupAdd

    Public Delegate Sub AddedEventHander(ByVal sender As Object, ByVal Item As SYS_GROUP)
    Public Delegate Sub UpdatedEventHander(ByVal sender As Object, ByVal Item As SYS_GROUP)

    Public Event Added As AddedEventHander
    Public Event Updated As UpdatedEventHander
    Public m_RowClickEventArgs As RowClickEventArgs
    Public Sub RaiseAddedEventHander(ByVal Item As SYS_GROUP)
        RaiseEvent Added(Me, Item)
    End Sub

    Public Sub RaiseUpdatedEventHander(ByVal Item As SYS_GROUP)
        RaiseEvent Updated(Me, Item)
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Ctrl+S, F2 and Ctrl+W save and then close. Ctrl+Shift+S saves and keeps the form open.
        ' Returning True marks the key as handled.
        Select Case keyData
            Case Windows.Forms.Keys.Alt + Windows.Forms.Keys.D
                MessageBox.Show("You are stupid")
                Return True
            Case Keys.Control + Keys.S
                ucAdd.IsClose = CloseOrNew.Close
                ucAdd.Save()
                Return True
            Case Keys.Shift + Keys.Control + Keys.S
                ucAdd.IsClose = CloseOrNew.[New]
                ucAdd.Save()
                Return True
            Case Keys.F2
                ucAdd.IsClose = CloseOrNew.Close
                ucAdd.Save()
                Return True
            Case Keys.Control + Keys.W
                ucAdd.IsClose = CloseOrNew.Close
                ucAdd.Save()
                Return True
            Case Windows.Forms.Keys.Alt + Windows.Forms.Keys.X
                Me.Close()
                Return True
            Case Windows.Forms.Keys.Escape
                Me.Close()
                Return True
        End Select
        Return False
    End Function
    Private Sub Init()
        AddHandler Me.ucAdd.CancelClick, AddressOf ucAdd_CancelClick
        AddHandler Me.ucAdd.Success, AddressOf ucAdd_Success
        ' The title is kept as designed when the language is VN and replaced by "Roles" otherwise.
        Me.Text = IIf(SysOption.Language = "VN", Me.Text, "Roles")
    End Sub

    Private Sub ucAdd_Success(ByVal sender As Object, ByVal Item As SYS_GROUP)
        ' A Delete status raises neither event, but the form still closes or clears below.
        If ucAdd.Status = Actions.Add Then
            RaiseAddedEventHander(Item)
        ElseIf ucAdd.Status = Actions.Edit Then
            RaiseUpdatedEventHander(Item)
        End If
        ' IsClose holds the choice made by the shortcut that triggered the save.
        If ucAdd.IsClose = CloseOrNew.Close Then
            Me.Close()
        Else
            ucAdd.Clear()
        End If
    End Sub

    Private Sub ucAdd_CancelClick(ByVal sender As Object)
        Me.Close()
    End Sub


    Public Sub Delete()
        ucAdd.Delete()
    End Sub

    ''' <summary>
    ''' This constructor skips Init, so the form does not handle ucAdd's Success or CancelClick.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal Action As Actions)
        InitializeComponent()
        Init()
        ucAdd.Status = Action
        ' A new record starts from an empty string.
        ucAdd.SetData("")
        Me.Text = CStr(IIf(SysOption.Language = "EN", "New ", "Thêm ")) + Me.Text
    End Sub

    Public Sub New(ByVal Action As Actions, ByVal Item As SYS_GROUP)
        InitializeComponent()
        Init()
        ucAdd.Status = Action
        If Action = Actions.Edit Then
            ucAdd.SetData(Item)
            Me.Text = CStr(IIf(SysOption.Language = "EN", "Edit ", "Cập nhật ")) + Me.Text
        ElseIf Action = Actions.Delete Then
            ' Delete loads only the Group_ID and leaves the title unprefixed. Any other action
            ' loads nothing.
            ucAdd.SetData(Item.Group_ID)
        End If
    End Sub
End Class
