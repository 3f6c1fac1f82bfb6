' Restores a SQL Server database from a chosen backup file through a Windows form. The user picks
' a .bak file and a database name. The restore button then connects to master on either the local
' SQL Express instance or the default instance, runs RESTORE WITH REPLACE and sets the database
' online. On success it exits the application, and closing the form asks for confirmation.
Imports System.Data.SqlClient

Public Class FrmMain

    Dim strConn As String
    ''' <summary>
    ''' Kept as a field so the Finally block in btnHF_Click can close whichever connection was
    ''' opened.
    ''' </summary>
    Dim sqlConn As SqlConnection

    ''' <summary>
    ''' Caption shared by every message box on this form.
    ''' </summary>
    Private strDialog As String = "数据还原"

    Private Sub btnOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpen.Click
        OpenFileDialog1.Filter = "BAK文件(*.bak)|*.bak|全部文件|*.*"
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            txtPath.Text = OpenFileDialog1.FileName
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnHF_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHF.Click
        Try

            If (txtPath.Text = String.Empty) Then
                MessageBox.Show("数据库备份存放位置不能为空。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            ElseIf (cboDbName.Text = String.Empty) Then
                MessageBox.Show("数据库名称不能为空。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Error, MessageBoxDefaultButton.Button1)
                Return
            End If
            Dim result As DialogResult = MessageBox.Show("您确认要进行数据库还原操作吗？", strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            If (result = DialogResult.Yes) Then
                ' Index 0 targets the named instance .\sqlexpress and any other index the default
                ' local instance. Both use Windows authentication against master, not the database
                ' being restored.
                If cboLX.SelectedIndex = 0 Then
                    strConn = "Persist Security Info=False;Integrated Security=SSPI;database=master;server=.\sqlexpress;"
                Else
                    strConn = "Persist Security Info=False;Integrated Security=SSPI;database=master;server=.;"
                End If
                sqlConn = New SqlConnection(strConn)
                ' Bracket-quotes the name and doubles any closing bracket, so a]b becomes [a]]b].
                Dim strDbName As String = "[" + cboDbName.Text.Replace("]", "]]") + "]"
                ' REPLACE lets the restore overwrite an existing database of that name. The file
                ' path goes in as a parameter rather than being concatenated.
                Dim strSql As String = "USE master;  restore database " + strDbName + " from disk = @path with replace; alter database " + strDbName + " set online with rollback immediate;"

                sqlConn.Open()

                Dim CMD As SqlCommand = New SqlCommand
                CMD.Connection = sqlConn
                CMD.CommandText = strSql
                CMD.Parameters.AddWithValue("@path", txtPath.Text)
                CMD.ExecuteNonQuery()

                MessageBox.Show("数据库还原成功,请重新登录软件。", strDialog, MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
                Application.Exit()

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success, failure or a cancelled confirmation. It is skipped only when no
            ' connection was ever created.
            If sqlConn IsNot Nothing Then sqlConn.Close()
        End Try
    End Sub

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Throws if either combo box has no items, which the Catch reports.
            cboLX.SelectedIndex = 0
            cboDbName.SelectedIndex = 0
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        End Try
    End Sub

    Private Sub FrmMain_closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Dim result As DialogResult = MessageBox.Show("您确认要退出吗?", strDialog, MessageBoxButtons.YesNo, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        ' Answering No cancels the close, and any other answer lets it proceed.
        If (result = DialogResult.No) Then
            e.Cancel = True
        Else
            e.Cancel = False
        End If
    End Sub

End Class
