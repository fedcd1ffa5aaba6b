Namespace Security.GroupUser.DataSet

    Partial Public Class dsGroup_User
    End Class

    Partial Public Class dsGroup_User
        Partial Class SYS_USERDataTable
        End Class
    End Class

End Namespace
