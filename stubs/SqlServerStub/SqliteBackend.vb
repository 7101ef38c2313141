' Stand-in for Microsoft SQL Server, used because SQL Server can't be had on this machine.
' This file runs the rewritten statements in SQLite (Mono.Data.Sqlite) and gives each result
' column the SQL Server type a client expects: the column's declared type where SQLite knows one
' (table and view columns), otherwise one inferred from the values (sums, joined strings).
Imports System.Globalization
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Public Enum ColKind
    Int
    BigInt
    Float
    Dec
    DateTime
    DateOnly
    Bit
    Text        ' nvarchar(n), n up to 4000
    LongText    ' nvarchar(max): text, ntext and strings of expressions
End Enum

Public Class ResultColumn
    Public Name As String
    Public Kind As ColKind
    Public Precision As Byte = 18
    Public Scale As Byte = 0
    Public MaxChars As Integer = 4000
End Class

Public Class StatementResult
    ''' <summary>Nothing when the statement returned no rowset.</summary>
    Public Columns As List(Of ResultColumn)
    ''' <summary>Values already in the columns' .NET types (Integer, Long, Double, Decimal, Date, Boolean, String) or DBNull.</summary>
    Public Rows As New List(Of Object())
    ''' <summary>Rows returned or changed.</summary>
    Public Count As Long
    ''' <summary>First word of the statement in upper case: SELECT, INSERT, UPDATE, DELETE, ...</summary>
    Public Verb As String
End Class

''' <summary>vx_date(x): the date of x as yyyy-MM-dd, for CONVERT(date, x) and the other side of its comparison.</summary>
<SqliteFunction(Name:="vx_date", Arguments:=1, FuncType:=FunctionType.Scalar)>
Public Class VxDateFunction
    Inherits SqliteFunction
    Public Overrides Function Invoke(args() As Object) As Object
        Dim value = args(0)
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
        Dim d As Date
        If Date.TryParse(Convert.ToString(value, CultureInfo.InvariantCulture), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
            Return d.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
        End If
        Return value
    End Function
End Class

Public Class SqliteBackend

    Public Shared DatabasePath As String

    ''' <summary>Seconds a statement waits for another connection's write transaction.</summary>
    Private Const BusyTimeout As Integer = 10

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(VxDateFunction))
    End Sub

    ''' <summary>One connection for each client; WAL lets readers go on while another client writes.</summary>
    Public Shared Function Open() As SqliteConnection
        Dim conn As New SqliteConnection("Data Source=" & DatabasePath & ";Version=3")
        conn.Open()
        Return conn
    End Function

    ''' <summary>Creates the database file from the T-SQL schema script.</summary>
    Public Shared Sub CreateDatabase(schemaPath As String)
        Try
            Using conn = Open()
                Run(conn, "PRAGMA journal_mode=WAL", Nothing)
                For Each statement In TSqlRewriter.Translate(File.ReadAllText(schemaPath))
                    Run(conn, statement, Nothing)
                Next
            End Using
        Catch
            SqliteConnection.ClearAllPools()
            File.Delete(DatabasePath)
            Throw
        End Try
    End Sub

    ''' <summary>Runs one rewritten statement. SQLite's errors come out as exceptions.</summary>
    Public Shared Function Run(conn As SqliteConnection, sql As String, params As Dictionary(Of String, Object)) As StatementResult
        Using cmd As New SqliteCommand(sql, conn)
            cmd.CommandTimeout = BusyTimeout
            If params IsNot Nothing Then
                For Each p In params
                    cmd.Parameters.Add(New SqliteParameter(p.Key, p.Value))
                Next
            End If
            Using reader = cmd.ExecuteReader()
                Dim result As New StatementResult With {.Verb = Regex.Match(sql, "^\w*").Value.ToUpperInvariant()}
                If reader.FieldCount = 0 Then
                    result.Count = reader.RecordsAffected
                    Return result
                End If
                Dim declared(reader.FieldCount - 1) As String
                For i = 0 To reader.FieldCount - 1
                    declared(i) = reader.GetDataTypeName(i)
                Next
                While reader.Read()
                    Dim row(reader.FieldCount - 1) As Object
                    For i = 0 To row.Length - 1
                        Try
                            row(i) = reader.GetValue(i)
                        Catch ex As FormatException
                            ' Mono.Data.Sqlite reads a datetime column strictly; the text is parsed below.
                            row(i) = reader.GetString(i)
                        End Try
                    Next
                    result.Rows.Add(row)
                End While
                result.Columns = New List(Of ResultColumn)
                For i = 0 To reader.FieldCount - 1
                    Dim column = Describe(reader.GetName(i), declared(i), result.Rows, i)
                    For Each row In result.Rows
                        row(i) = ToColumnType(column, row(i))
                    Next
                    result.Columns.Add(column)
                Next
                result.Count = result.Rows.Count
                Return result
            End Using
        End Using
    End Function

    Private Shared Function Describe(name As String, declared As String, rows As List(Of Object()), i As Integer) As ResultColumn
        Dim column As New ResultColumn With {.Name = name}
        Dim decl = declared.ToLowerInvariant()
        Dim size = Regex.Match(decl, "\((\d+)(?:\s*,\s*(\d+))?\)")
        If decl = "" Then
            ' An expression: whole numbers give int (bigint when too big), other numbers float, the rest text.
            Dim values = rows.Select(Function(r) r(i)).Where(Function(v) Not TypeOf v Is DBNull).ToList()
            If values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Long) Then
                column.Kind = If(values.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), ColKind.Int, ColKind.BigInt)
            ElseIf values.Count > 0 AndAlso values.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then
                column.Kind = ColKind.Float
            Else
                column.Kind = ColKind.LongText
            End If
        ElseIf decl.Contains("char") OrElse decl.Contains("text") Then
            column.Kind = ColKind.Text
            If decl.Contains("text") OrElse Not size.Success Then column.Kind = ColKind.LongText Else column.MaxChars = Integer.Parse(size.Groups(1).Value)
            Dim longest = rows.Select(Function(r) Convert.ToString(r(i), CultureInfo.InvariantCulture).Length).DefaultIfEmpty(0).Max()
            If longest > 4000 Then column.Kind = ColKind.LongText
            column.MaxChars = Math.Min(4000, Math.Max(column.MaxChars, longest))
        ElseIf decl.StartsWith("bigint") Then
            column.Kind = ColKind.BigInt
        ElseIf decl.Contains("int") Then
            column.Kind = ColKind.Int
        ElseIf decl.StartsWith("float") OrElse decl.StartsWith("real") OrElse decl.StartsWith("double") Then
            column.Kind = ColKind.Float
        ElseIf decl.StartsWith("decimal") OrElse decl.StartsWith("numeric") Then
            column.Kind = ColKind.Dec
            If size.Success Then column.Precision = Byte.Parse(size.Groups(1).Value)
            If size.Groups(2).Success Then column.Scale = Byte.Parse(size.Groups(2).Value)
        ElseIf decl.StartsWith("datetime") OrElse decl.StartsWith("smalldatetime") Then
            column.Kind = ColKind.DateTime
        ElseIf decl = "date" Then
            column.Kind = ColKind.DateOnly
        ElseIf decl = "bit" Then
            column.Kind = ColKind.Bit
        Else
            column.Kind = ColKind.LongText
        End If
        Return column
    End Function

    Private Shared Function ToColumnType(column As ResultColumn, value As Object) As Object
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
        Dim inv = CultureInfo.InvariantCulture
        Select Case column.Kind
            Case ColKind.Int : Return Convert.ToInt32(value, inv)
            Case ColKind.BigInt : Return Convert.ToInt64(value, inv)
            Case ColKind.Float : Return Convert.ToDouble(value, inv)
            Case ColKind.Dec : Return Math.Round(Convert.ToDecimal(value, inv), column.Scale)
            Case ColKind.DateTime, ColKind.DateOnly
                Dim d = If(TypeOf value Is Date, CDate(value), Date.Parse(Convert.ToString(value, inv), inv))
                Return If(column.Kind = ColKind.DateOnly, d.Date, d)
            Case ColKind.Bit : Return Convert.ToBoolean(value, inv)
            Case Else : Return Convert.ToString(value, inv)
        End Select
    End Function

End Class
