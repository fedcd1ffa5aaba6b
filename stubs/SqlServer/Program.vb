' A plain stand-in for SQL Server, which can't be had here: serves a schema's tables, in
' memory and empty at start, on 127.0.0.1.
'   mono SqlServer.exe <schema.sql> [port]
Namespace SqlServer

    Module Program

        Function Main(ByVal args As String()) As Integer
            If args.Length < 1 Then
                Console.Error.WriteLine("usage: mono SqlServer.exe <schema.sql> [port]")
                Return 2
            End If
            Dim port As Integer = If(args.Length > 1, CInt(args(1)), 1433)
            Dim server As New TdsServer(Database.Load(args(0)), port)
            server.Start()
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
            System.Threading.Thread.Sleep(System.Threading.Timeout.Infinite)
            Return 0
        End Function

    End Module

End Namespace
