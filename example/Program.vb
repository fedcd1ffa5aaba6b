Imports Perfect.Common
Imports Perfect.Common.Constants
Imports Perfect.ERP
Imports Perfect.Security
Imports Perfect.Security.Security.Login
Imports Perfect.Security.Security.Login.dsSysLogTableAdapters

''' <summary>
''' Plays the host program: opens the role dialog, logs each role it adds, then prints the log.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        ' A first argument picks the language, upper-cased so that "en" becomes "EN"; with no
        ' arguments it stays "VN".
        SysOption.Language = If(args.Length > 0, args(0).ToUpperInvariant, "VN")
        Dim log As New SYS_LOGTableAdapter
        Using form As New xfmGroupAdd(Actions.Add)
            ' Runs for each role the form reports through Added: it writes one log row keyed by
            ' the role's Group_ID, then echoes the role.
            AddHandler form.Added, Sub(sender As Object, item As SYS_GROUP)
                                       log.Insert(Environment.MachineName, Nothing, Environment.UserName, DateTime.Now, "Security", Nothing, "Add", item.Group_ID, Nothing, True)
                                       Console.WriteLine("Added role {0}: {1}", item.Group_ID, item.Group_Name)
                                   End Sub
            form.ShowDialog()
        End Using
        ' This loop runs only after ShowDialog has returned and the form is disposed, so the rows
        ' the handler wrote are already stored when GetData reads the log.
        For Each row As dsSysLog.SYS_LOGRow In log.GetData()
            Console.WriteLine("Log {0}: {1:yyyy-MM-dd HH:mm:ss} {2}@{3} {4} {5} {6}", row.SYS_ID, row.Created, row.UserID, row.MChine, row.Module, row.Action_Name, row.Reference)
        Next
    End Sub

End Module
