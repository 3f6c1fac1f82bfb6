' Stand-in for SQL Server's System.Data.SqlClient, which has no server here: linked into
' 数据库还原工具 only. It hands on to the local PostgreSQL through Npgsql. The server named in the
' connection string maps to a PostgreSQL connection by the program's appSettings (key = server).
' ExecuteNonQuery carries out the statements the restore sends: RESTORE DATABASE [name] FROM DISK
' = @path checks that the file at @path is a pg_dump file, then drops the database, creates it and
' loads the file; USE and SET ONLINE have nothing to do on PostgreSQL.
Imports System.Configuration
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Npgsql

Namespace Global.System.Data.SqlClient

    Public Class SqlConnection
        Friend Conn As NpgsqlConnection
        Friend Target As String

        Public Sub New(ByVal connectionString As String)
            Dim server = Regex.Match(connectionString, "server=([^;]*)", RegexOptions.IgnoreCase).Groups(1).Value
            Target = ConfigurationManager.AppSettings(server)
            If Target Is Nothing Then Throw New ArgumentException("No setting for server " & server)
            Conn = New NpgsqlConnection(Target)
        End Sub

        Public Sub Open()
            Conn.Open()
        End Sub

        Public Sub Close()
            Conn.Close()
        End Sub
    End Class

    Public Class SqlParameterCollection
        Friend ReadOnly Values As New Dictionary(Of String, Object)

        Public Sub AddWithValue(ByVal name As String, ByVal value As Object)
            Values(name) = value
        End Sub
    End Class

    Public Class SqlCommand
        Public Property Connection As SqlConnection
        Public Property CommandText As String
        Public ReadOnly Property Parameters As New SqlParameterCollection

        Public Function ExecuteNonQuery() As Integer
            For Each stmt In CommandText.Split(";"c).Select(Function(x) x.Trim).Where(Function(x) x <> "")
                Dim m = Regex.Match(stmt, "^restore\s+database\s+\[(.*)\]\s+from\s+disk\s*=\s*(@\w+)", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                If m.Success Then
                    Restore(m.Groups(1).Value.Replace("]]", "]"), Parameters.Values(m.Groups(2).Value))
                ElseIf Not Regex.IsMatch(stmt, "^(use\s|alter\s+database\s.*\sset\s+online)", RegexOptions.IgnoreCase) Then
                    Throw New NotSupportedException(stmt)
                End If
            Next
            Return -1
        End Function

        Private Sub Restore(ByVal name As String, ByVal dumpFile As String)
            ' As RESTORE refuses a file that is not a backup, a file that is not a dump changes nothing.
            If Not File.ReadLines(dumpFile).Take(3).Contains("-- PostgreSQL database dump") Then
                Throw New InvalidDataException(dumpFile & " is not a pg_dump file")
            End If
            Dim c = Connection.Conn
            Dim quoted = """" & name.Replace("""", """""") & """"
            Run(c, "drop database if exists " & quoted & " with (force)")
            Run(c, "create database " & quoted)
            Dim b As New NpgsqlConnectionStringBuilder(Connection.Target) With {.Database = name}
            Using db As New NpgsqlConnection(b.ConnectionString), r As New StreamReader(dumpFile)
                db.Open()
                Dim sql As New StringBuilder
                Dim line = r.ReadLine()
                Do Until line Is Nothing
                    If line.StartsWith("COPY ") AndAlso line.EndsWith("FROM stdin;") Then
                        ' A data block: its rows follow up to the line \.
                        Run(db, sql.ToString) : sql.Clear()
                        Using w = db.BeginTextImport(line.TrimEnd(";"c))
                            line = r.ReadLine()
                            Do Until line = "\."
                                w.WriteLine(line)
                                line = r.ReadLine()
                            Loop
                        End Using
                    ElseIf Not line.StartsWith("\") Then
                        sql.AppendLine(line)
                    End If
                    line = r.ReadLine()
                Loop
                Run(db, sql.ToString)
            End Using
        End Sub

        Private Shared Sub Run(ByVal c As NpgsqlConnection, ByVal sql As String)
            If sql.Trim = "" Then Return
            Using cmd As New NpgsqlCommand(sql, c)
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class

End Namespace
