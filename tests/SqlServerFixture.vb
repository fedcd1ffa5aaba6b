Imports System.Data.SqlClient
Imports System.IO
Imports SqlServer
Imports Xunit

''' <summary>The SQL Server stand-in with the ERP31 schema, on the port that ERP31ConnectionString names.</summary>
Public Class SqlServerFixture
    Implements IDisposable

    ''' <summary>
    ''' The dialogs read this same setting, so they connect to the server started here.
    ''' </summary>
    Private Shared ReadOnly ConnectionString As String = Global.Perfect.Security.My.MySettings.Default.ERP31ConnectionString
    Private ReadOnly m_Server As TdsServer

    Public Sub New()
        ' The data source is read as "host,port" and the port is the part after the comma:
        ' "localhost,14330" gives 14330. Without a comma, IndexOf returns -1 and the whole data
        ' source is handed to CInt.
        Dim source As String = New SqlConnectionStringBuilder(ConnectionString).DataSource
        ' The schema script is read from a Database folder under the test output directory.
        Dim schema As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database", "ERP31.sql")
        m_Server = New TdsServer(Database.Load(schema), CInt(source.Substring(source.IndexOf(","c) + 1)))
        m_Server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Pooled connections are cleared before the server stops, so no idle pooled connection is
        ' still open to it when it goes down.
        SqlConnection.ClearAllPools()
        m_Server.Stop()
    End Sub

    ''' <summary>A SYS_GROUP row as the database holds it, or Nothing.</summary>
    Public Shared Function GroupRow(ByVal Group_ID As String) As Object()
        Using cnn As New SqlConnection(ConnectionString)
            cnn.Open()
            Dim cmd As New SqlCommand("SELECT Group_ID, Group_Name, Group_NameEn, Description, Active FROM SYS_GROUP WHERE Group_ID = @Group_ID", cnn)
            cmd.Parameters.AddWithValue("@Group_ID", Group_ID)
            Using reader As SqlDataReader = cmd.ExecuteReader()
                ' If no row is found the result is Nothing, which the delete test asserts.
                If Not reader.Read() Then Return Nothing
                ' The values are in SELECT order: Group_ID, Group_Name, Group_NameEn, Description,
                ' Active. A NULL column comes back as DBNull.
                Dim values(reader.FieldCount - 1) As Object
                reader.GetValues(values)
                Return values
            End Using
        End Using
    End Function

    Public Shared Sub AddGroup(ByVal Group_ID As String, ByVal Group_Name As String)
        Using cnn As New SqlConnection(ConnectionString)
            cnn.Open()
            ' Only the id, the name and Active are set; every other column gets the table's
            ' default or NULL.
            Dim cmd As New SqlCommand("INSERT INTO SYS_GROUP (Group_ID, Group_Name, Active) VALUES (@Group_ID, @Group_Name, @Active)", cnn)
            cmd.Parameters.AddWithValue("@Group_ID", Group_ID)
            cmd.Parameters.AddWithValue("@Group_Name", Group_Name)
            cmd.Parameters.AddWithValue("@Active", True)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class

''' <summary>
''' xUnit creates a single SqlServerFixture for every class marked Collection("SqlServer") and
''' disposes it once they have all finished.
''' </summary>
<CollectionDefinition("SqlServer")>
Public Class SqlServerCollection
    Implements ICollectionFixture(Of SqlServerFixture)
End Class
