Namespace Global.Perfect.Common

    Public Enum Actions
        Add
        Edit
        Delete
    End Enum

    ''' <summary>
    ''' xucGroupAdd26 sets Close whenever its Save button is clicked.
    ''' </summary>
    Public Enum CloseOrNew
        None
        Close
        [New]
    End Enum

End Namespace
