' A plain stand-in for SQL Server, which can't be had here: the in-memory tables and the small
' T-SQL dialect that the security module sends (CREATE TABLE, SELECT, INSERT, UPDATE, DELETE).
Imports System.Collections.Generic
Imports System.Globalization

Namespace SqlServer

    ''' <summary>An error that SQL Server would raise, with its number, class and state.</summary>
    Public Class SqlServerError
        Inherits Exception

        Public ReadOnly Number As Integer
        Public ReadOnly [Class] As Byte
        Public ReadOnly State As Byte

        Public Sub New(ByVal Number As Integer, ByVal [Class] As Byte, ByVal State As Byte, ByVal Message As String)
            MyBase.New(Message)
            Me.Number = Number
            Me.Class = [Class]
            Me.State = State
        End Sub
    End Class

    Public Class Column
        Public Name As String
        Public TypeName As String
        Public Length As Integer
        Public Nullable As Boolean = True
        Public Identity As Boolean
        Public Seed As Long = 1
        Public Increment As Long = 1
        Public PrimaryKey As Boolean
    End Class

    Public Class Table
        Public Name As String
        Public ReadOnly Columns As New List(Of Column)
        Public ReadOnly Rows As New List(Of Object())
        Public LastIdentity As Long?

        Public Function IndexOf(ByVal Name As String) As Integer
            For i As Integer = 0 To Columns.Count - 1
                If String.Equals(Columns(i).Name, Name, StringComparison.OrdinalIgnoreCase) Then Return i
            Next
            Throw New SqlServerError(207, 16, 1, "Invalid column name '" & Name & "'.")
        End Function
    End Class

    ''' <summary>What one statement gives back: rows for a SELECT, a count for the others.</summary>
    Public Class Result
        Public Command As String
        Public Count As Long
        Public Columns As List(Of Column)
        Public Rows As List(Of Object())
        Public [Error] As SqlServerError
    End Class

    ''' <summary>One client's state: the identity value its last INSERT made.</summary>
    Public Class Session
        Public LastIdentity As Object
    End Class

    Public Class Database

        Private ReadOnly m_Tables As New Dictionary(Of String, Table)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>A database with the tables that a schema file creates, all empty.</summary>
        Public Shared Function Load(ByVal SchemaFile As String) As Database
            Dim db As New Database
            For Each r As Result In db.Execute(System.IO.File.ReadAllText(SchemaFile), Nothing, New Session)
                If r.Error IsNot Nothing Then Throw r.Error
            Next
            Return db
        End Function

        ''' <summary>Runs a batch. A failing statement ends the batch with an error result.</summary>
        Public Function Execute(ByVal Sql As String, ByVal Parameters As Dictionary(Of String, Object), ByVal Session As Session) As List(Of Result)
            Dim results As New List(Of Result)
            SyncLock m_Tables
                Try
                    Dim batch As New Batch(Me, Sql, Parameters, Session)
                    Do
                        Dim r As Result = batch.NextStatement()
                        If r Is Nothing Then Exit Do
                        results.Add(r)
                    Loop
                Catch ex As SqlServerError
                    results.Add(New Result With {.Error = ex})
                End Try
            End SyncLock
            Return results
        End Function

        Friend Function GetTable(ByVal Name As String) As Table
            Dim t As Table = Nothing
            If Not m_Tables.TryGetValue(Name, t) Then Throw New SqlServerError(208, 16, 1, "Invalid object name '" & Name & "'.")
            Return t
        End Function

        Friend Sub AddTable(ByVal t As Table)
            m_Tables.Add(t.Name, t)
        End Sub

    End Class

    ''' <summary>Parses and runs the statements of one batch, one at a time.</summary>
    Friend Class Batch

        Private ReadOnly m_Database As Database
        Private ReadOnly m_Parameters As Dictionary(Of String, Object)
        Private ReadOnly m_Session As Session
        Private ReadOnly m_Tokens As New List(Of String)
        Private m_Pos As Integer

        Public Sub New(ByVal Database As Database, ByVal Sql As String, ByVal Parameters As Dictionary(Of String, Object), ByVal Session As Session)
            m_Database = Database
            m_Parameters = If(Parameters, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase))
            m_Session = Session
            Tokenize(Sql)
        End Sub

        ' Tokens: names (a bracketed name keeps its "[" mark), @parameters, numbers and
        ' single-character symbols; "--" starts a comment.
        Private Sub Tokenize(ByVal s As String)
            Dim i As Integer = 0
            Do While i < s.Length
                Dim c As Char = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "-"c AndAlso i + 1 < s.Length AndAlso s(i + 1) = "-"c Then
                    Do While i < s.Length AndAlso s(i) <> vbLf : i += 1 : Loop
                ElseIf c = "["c Then
                    Dim j As Integer = s.IndexOf("]"c, i)
                    If j < 0 Then Throw SyntaxError("[")
                    m_Tokens.Add("[" & s.Substring(i + 1, j - i - 1))
                    i = j + 1
                ElseIf Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse c = "@"c Then
                    ' A dot splits tokens, so 1.5 and dbo.SYS_GROUP are not read as SQL Server
                    ' reads them.
                    Dim j As Integer = i + 1
                    Do While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    Loop
                    m_Tokens.Add(s.Substring(i, j - i))
                    i = j
                Else
                    ' A quote or minus sign becomes a one-character token, so string literals such
                    ' as 'A' and negative numbers fail as syntax errors, unlike in SQL Server;
                    ' values must come as parameters.
                    m_Tokens.Add(c.ToString)
                    i += 1
                End If
            Loop
        End Sub

        Private Function Peek() As String
            Return If(m_Pos < m_Tokens.Count, m_Tokens(m_Pos), "")
        End Function

        Private Function [Next]() As String
            Dim t As String = Peek()
            m_Pos += 1
            Return t
        End Function

        Private Function Accept(ByVal Word As String) As Boolean
            If String.Equals(Peek(), Word, StringComparison.OrdinalIgnoreCase) Then
                m_Pos += 1
                Return True
            End If
            Return False
        End Function

        Private Sub Expect(ByVal Word As String)
            If Not Accept(Word) Then Throw SyntaxError(Peek())
        End Sub

        Private Shared Function SyntaxError(ByVal Near As String) As SqlServerError
            If Near = "" Then Return New SqlServerError(102, 15, 1, "Incorrect syntax near the end of the batch.")
            Return New SqlServerError(102, 15, 1, "Incorrect syntax near '" & Near.TrimStart("["c) & "'.")
        End Function

        ' A name, bracketed or bare.
        Private Function Name() As String
            Dim t As String = [Next]()
            If t.StartsWith("[") Then Return t.Substring(1)
            If t = "" OrElse Not (Char.IsLetter(t(0)) OrElse t(0) = "_"c) Then Throw SyntaxError(t)
            Return t
        End Function

        Public Function NextStatement() As Result
            Do While Accept(";") : Loop
            If m_Pos >= m_Tokens.Count Then Return Nothing
            Dim word As String = [Next]().ToUpperInvariant
            ' Only these five statements exist; anything else, such as BEGIN TRANSACTION or DROP,
            ' gives error 102.
            Select Case word
                Case "SELECT" : Return RunSelect()
                Case "INSERT" : Return RunInsert()
                Case "UPDATE" : Return RunUpdate()
                Case "DELETE" : Return RunDelete()
                Case "CREATE" : Return RunCreate()
            End Select
            Throw SyntaxError(word)
        End Function

        Private Function RunCreate() As Result
            Expect("TABLE")
            Dim t As New Table With {.Name = Name()}
            Expect("(")
            Do
                Dim c As New Column With {.Name = Name(), .TypeName = Name().ToLowerInvariant}
                Select Case c.TypeName
                    Case "nvarchar", "varchar"
                        Expect("(")
                        c.Length = CInt([Next]())
                        Expect(")")
                End Select
                Do
                    If Accept("IDENTITY") Then
                        c.Identity = True
                        If Accept("(") Then
                            c.Seed = CLng([Next]())
                            Expect(",")
                            c.Increment = CLng([Next]())
                            Expect(")")
                        End If
                    ElseIf Accept("NOT") Then
                        Expect("NULL")
                        c.Nullable = False
                    ElseIf Accept("NULL") Then
                        c.Nullable = True
                    ElseIf Accept("PRIMARY") Then
                        Expect("KEY")
                        c.PrimaryKey = True
                        c.Nullable = False
                    Else
                        Exit Do
                    End If
                Loop
                t.Columns.Add(c)
            Loop While Accept(",")
            Expect(")")
            m_Database.AddTable(t)
            Return New Result With {.Command = "CREATE"}
        End Function

        Private Function RunSelect() As Result
            Dim names As New List(Of String)
            If Not Accept("*") Then
                Do
                    names.Add(Name())
                Loop While Accept(",")
            End If
            Expect("FROM")
            Dim t As Table = m_Database.GetTable(Name())
            Dim indexes As New List(Of Integer)
            If names.Count = 0 Then
                For i As Integer = 0 To t.Columns.Count - 1 : indexes.Add(i) : Next
            Else
                For Each n As String In names : indexes.Add(t.IndexOf(n)) : Next
            End If
            Dim condition As Expr = ParseWhere(t)
            Dim r As New Result With {.Command = "SELECT", .Columns = New List(Of Column), .Rows = New List(Of Object())}
            For Each i As Integer In indexes : r.Columns.Add(t.Columns(i)) : Next
            ' Rows come in insertion order, and there is no ORDER BY, TOP or join; SQL Server
            ' guarantees no order without ORDER BY.
            For Each row As Object() In t.Rows
                If condition Is Nothing OrElse condition.IsTrue(row) Then
                    Dim values(indexes.Count - 1) As Object
                    For k As Integer = 0 To indexes.Count - 1 : values(k) = row(indexes(k)) : Next
                    r.Rows.Add(values)
                End If
            Next
            r.Count = r.Rows.Count
            Return r
        End Function

        Private Function RunInsert() As Result
            Accept("INTO")
            Dim t As Table = m_Database.GetTable(Name())
            Dim indexes As New List(Of Integer)
            Expect("(")
            Do
                indexes.Add(t.IndexOf(Name()))
            Loop While Accept(",")
            Expect(")")
            Expect("VALUES")
            Expect("(")
            Dim values As New List(Of Expr)
            Do
                values.Add(Operand(t))
            Loop While Accept(",")
            Expect(")")
            Dim row(t.Columns.Count - 1) As Object
            For k As Integer = 0 To indexes.Count - 1
                row(indexes(k)) = ConvertTo(t.Columns(indexes(k)), values(k).Value(Nothing))
            Next
            ' A value given for the identity column is overwritten by the next generated one,
            ' where SQL Server refuses it unless IDENTITY_INSERT is on.
            Dim identity As Integer = t.Columns.FindIndex(Function(c) c.Identity)
            If identity >= 0 Then
                Dim c As Column = t.Columns(identity)
                Dim value As Long = If(t.LastIdentity.HasValue, t.LastIdentity.Value + c.Increment, c.Seed)
                row(identity) = ConvertTo(c, value)
                Check(t, row, Nothing)
                ' The counter moves only once Check passes, so a failed INSERT leaves no gap,
                ' whereas SQL Server consumes the value.
                t.LastIdentity = value
                m_Session.LastIdentity = value
            Else
                Check(t, row, Nothing)
            End If
            t.Rows.Add(row)
            Return New Result With {.Command = "INSERT", .Count = 1}
        End Function

        Private Function RunUpdate() As Result
            Dim t As Table = m_Database.GetTable(Name())
            Expect("SET")
            Dim indexes As New List(Of Integer)
            Dim values As New List(Of Expr)
            Do
                indexes.Add(t.IndexOf(Name()))
                Expect("=")
                values.Add(Operand(t))
            Loop While Accept(",")
            Dim condition As Expr = ParseWhere(t)
            ' Each changed row is checked against the table's old rows, not against the other
            ' changed rows, so two rows updated to one key both pass; SQL Server rejects that.
            Dim matches As List(Of Object()) = t.Rows.FindAll(Function(row) condition Is Nothing OrElse condition.IsTrue(row))
            Dim changed As New List(Of Object())
            For Each row As Object() In matches
                Dim copy As Object() = CType(row.Clone, Object())
                For k As Integer = 0 To indexes.Count - 1
                    copy(indexes(k)) = ConvertTo(t.Columns(indexes(k)), values(k).Value(row))
                Next
                Check(t, copy, row)
                changed.Add(copy)
            Next
            For k As Integer = 0 To matches.Count - 1
                Array.Copy(changed(k), matches(k), changed(k).Length)
            Next
            Return New Result With {.Command = "UPDATE", .Count = matches.Count}
        End Function

        Private Function RunDelete() As Result
            Accept("FROM")
            Dim t As Table = m_Database.GetTable(Name())
            Dim condition As Expr = ParseWhere(t)
            Dim count As Integer = t.Rows.RemoveAll(Function(row) condition Is Nothing OrElse condition.IsTrue(row))
            Return New Result With {.Command = "DELETE", .Count = count}
        End Function

        ' NOT NULL and PRIMARY KEY; Self is the row being replaced by an UPDATE.
        Private Shared Sub Check(ByVal t As Table, ByVal row As Object(), ByVal Self As Object())
            For i As Integer = 0 To t.Columns.Count - 1
                Dim c As Column = t.Columns(i)
                If row(i) Is Nothing AndAlso Not c.Nullable Then
                    Throw New SqlServerError(515, 16, 2, "Cannot insert the value NULL into column '" & c.Name & "', table 'ERP31.dbo." & t.Name & "'; column does not allow nulls. " & If(Self Is Nothing, "INSERT", "UPDATE") & " fails.")
                End If
                If c.PrimaryKey Then
                    For Each other As Object() In t.Rows
                        If other IsNot Self AndAlso Expr.AreEqual(other(i), row(i)) Then
                            Throw New SqlServerError(2627, 14, 1, "Violation of PRIMARY KEY constraint 'PK_" & t.Name & "'. Cannot insert duplicate key in object 'dbo." & t.Name & "'. The duplicate key value is (" & Convert.ToString(row(i), CultureInfo.InvariantCulture) & ").")
                        End If
                    Next
                End If
            Next
        End Sub

        Private Shared Function ConvertTo(ByVal c As Column, ByVal Value As Object) As Object
            If Value Is Nothing Then Return Nothing
            Select Case c.TypeName
                Case "bigint" : Return Convert.ToInt64(Value, CultureInfo.InvariantCulture)
                Case "int" : Return Convert.ToInt32(Value, CultureInfo.InvariantCulture)
                Case "bit" : Return Convert.ToBoolean(Value, CultureInfo.InvariantCulture)
                Case "datetime" : Return Convert.ToDateTime(Value, CultureInfo.InvariantCulture)
                ' Declared lengths are not enforced, whereas SQL Server fails an INSERT or UPDATE
                ' whose string is too long for its column.
                Case Else : Return Convert.ToString(Value, CultureInfo.InvariantCulture)
            End Select
        End Function

        Private Function ParseWhere(ByVal t As Table) As Expr
            If Not Accept("WHERE") Then Return Nothing
            Return OrExpr(t)
        End Function

        Private Function OrExpr(ByVal t As Table) As Expr
            Dim e As Expr = AndExpr(t)
            Do While Accept("OR")
                e = New Expr With {.Kind = "OR", .Left = e, .Right = AndExpr(t)}
            Loop
            Return e
        End Function

        Private Function AndExpr(ByVal t As Table) As Expr
            Dim e As Expr = Predicate(t)
            Do While Accept("AND")
                e = New Expr With {.Kind = "AND", .Left = e, .Right = Predicate(t)}
            Loop
            Return e
        End Function

        Private Function Predicate(ByVal t As Table) As Expr
            If Accept("(") Then
                Dim inner As Expr = OrExpr(t)
                Expect(")")
                Return inner
            End If
            Dim left As Expr = Operand(t)
            ' Only = and IS NULL compare. The <, <>, LIKE and IS NOT NULL forms that SQL Server
            ' has are syntax errors here.
            If Accept("=") Then Return New Expr With {.Kind = "=", .Left = left, .Right = Operand(t)}
            Expect("IS")
            Expect("NULL")
            Return New Expr With {.Kind = "IS NULL", .Left = left}
        End Function

        Private Function Operand(ByVal t As Table) As Expr
            Dim tok As String = Peek()
            If tok.StartsWith("@") Then
                m_Pos += 1
                Dim v As Object = Nothing
                If Not m_Parameters.TryGetValue(tok, v) Then Throw New SqlServerError(137, 15, 2, "Must declare the scalar variable """ & tok & """.")
                Return New Expr With {.Kind = "CONST", .Constant = v}
            ElseIf tok <> "" AndAlso Char.IsDigit(tok(0)) Then
                m_Pos += 1
                Return New Expr With {.Kind = "CONST", .Constant = Decimal.Parse(tok, CultureInfo.InvariantCulture)}
            ElseIf Accept("NULL") Then
                Return New Expr With {.Kind = "CONST"}
            ElseIf Accept("SCOPE_IDENTITY") Then
                Expect("(")
                Expect(")")
                ' The session's last identity is kept across batches, whereas SQL Server's
                ' SCOPE_IDENTITY sees only inserts of the same batch or procedure.
                Return New Expr With {.Kind = "CONST", .Constant = m_Session.LastIdentity}
            End If
            Return New Expr With {.Kind = "COLUMN", .Index = t.IndexOf(Name())}
        End Function

    End Class

    ''' <summary>A node of a WHERE condition or a value, evaluated against one row.</summary>
    Friend Class Expr
        Public Kind As String
        Public Left As Expr
        Public Right As Expr
        Public Constant As Object
        Public Index As Integer

        Public Function Value(ByVal row As Object()) As Object
            If Kind = "COLUMN" Then Return row(Index)
            Return Constant
        End Function

        Public Function IsTrue(ByVal row As Object()) As Boolean
            Select Case Kind
                Case "OR" : Return Left.IsTrue(row) OrElse Right.IsTrue(row)
                Case "AND" : Return Left.IsTrue(row) AndAlso Right.IsTrue(row)
                Case "IS NULL" : Return Left.Value(row) Is Nothing
                Case Else : Return AreEqual(Left.Value(row), Right.Value(row))
            End Select
        End Function

        ' A comparison with NULL is not true. Strings compare as a case-insensitive collation
        ' does, ignoring trailing spaces; numbers and bits by value.
        Public Shared Function AreEqual(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return False
            If TypeOf a Is String OrElse TypeOf b Is String Then
                Return String.Equals(Convert.ToString(a, CultureInfo.InvariantCulture).TrimEnd(" "c), Convert.ToString(b, CultureInfo.InvariantCulture).TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
            End If
            If TypeOf a Is DateTime OrElse TypeOf b Is DateTime Then Return a.Equals(b)
            Return Convert.ToDecimal(a, CultureInfo.InvariantCulture) = Convert.ToDecimal(b, CultureInfo.InvariantCulture)
        End Function
    End Class

End Namespace
