Imports System.IO
Imports Npgsql

''' <summary>
''' Creates the program's database on the server of the connection settings and loads the
''' schema (schema.sql beside the program) into it.
''' </summary>
Public Class FrmCreatDb

    Private Sub FrmCreatDb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtDbName.Text = ReadSetXML()("DbName")
    End Sub

    Private Sub btnCreat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCreat.Click
        Try
            Dim s = ReadSetXML()
            ' The new database does not exist yet, so this connection goes to the server's
            ' "postgres" database. The trimmed name is wrapped in double quotes, which keeps its
            ' case and characters exactly as typed.
            Using conn As New NpgsqlConnection(ConnString(s("IP"), s("Server"), "postgres", s("User"), s("Pwd"))), cmd As New NpgsqlCommand("create database """ & txtDbName.Text.Trim & """", conn)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
            ' schema.sql is read from the program folder only after the database has been created.
            ' If the file is missing, the exception goes to the catch below, and the empty
            ' database stays on the server.
            Dim sql = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql"))
            ' A second connection, this time to the new database, runs the whole schema text as a
            ' single command.
            Using conn As New NpgsqlConnection(ConnString(s("IP"), s("Server"), txtDbName.Text.Trim, s("User"), s("Pwd"))), cmd As New NpgsqlCommand(sql, conn)
                conn.Open()
                cmd.ExecuteNonQuery()
            End Using
            lblInfo.Text = "创建成功！"
        Catch ex As Exception
            lblInfo.Text = "创建失败:" & ex.Message
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
