Imports System.IO
Imports Npgsql

''' <summary>数据库还原工具 restores a database from a pg_dump file, as its README says to make one.</summary>
Public Class RestoreTests

    ''' <summary>
    ''' Writes one probe row, dumps the whole settings database to a temp file with pg_dump, then
    ''' drops the table, so the row then exists only in the returned dump file.
    ''' </summary>
    Private Shared Function Dump() As String
        TestDb.Exec("create table if not exists restore_probe(a text); delete from restore_probe; insert into restore_probe values ('还原')")
        Dim file = Path.GetTempFileName()
        Dim s = ReadSetXML()
        ' UseShellExecute must be False for the EnvironmentVariables set below to reach the
        ' process, and pg_dump reads its password from PGPASSWORD.
        Dim psi As New ProcessStartInfo("pg_dump", $"-h {s("IP")} -p {s("Server")} -U {s("User")} -f {file} {s("DbName")}") With {.UseShellExecute = False}
        psi.EnvironmentVariables("PGPASSWORD") = s("Pwd")
        Process.Start(psi).WaitForExit()
        TestDb.Exec("drop table restore_probe")
        Return file
    End Function

    <Fact>
    Public Sub RestoresTheNamedDatabaseFromTheFile()
        Dim frm = TestDb.Show(New 数据库还原工具.FrmMain)
        frm.txtPath.Text = Dump()
        ' Restoring under the name with "_restored" added leaves the source database untouched.
        Dim s = ReadSetXML(), name = s("DbName") & "_restored"
        frm.cboDbName.Text = name
        ' Every box that opens during the click, such as a confirmation, gets Yes, and its text is
        ' recorded for the assertion below.
        Dim boxes = TestDb.AnswerBoxes(DialogResult.Yes)
        frm.btnHF.PerformClick()
        Assert.Contains("数据库还原成功", String.Join(",", boxes))
        ' Reading the row from the dbo schema of the new database shows that the data came from
        ' the dump file, because the table was dropped after dumping.
        Using c As New NpgsqlConnection(ConnString(s("IP"), s("Server"), name, s("User"), s("Pwd"))), cmd As New NpgsqlCommand("select a from dbo.restore_probe", c)
            c.Open()
            Assert.Equal("还原", cmd.ExecuteScalar())
        End Using
        ' "with (force)" drops the database even while other sessions are still connected to it.
        TestDb.Exec("drop database " & name & " with (force)")
    End Sub

    <Fact>
    Public Sub FileNotADumpLeavesTheDatabaseAsItWas()
        TestDb.Exec("create table restore_probe(a text); insert into restore_probe values ('留')")
        Dim frm = TestDb.Show(New 数据库还原工具.FrmMain)
        Dim file = Path.GetTempFileName()
        IO.File.WriteAllText(file, "这不是备份文件")
        frm.txtPath.Text = file
        frm.cboDbName.Text = ReadSetXML()("DbName")
        Dim boxes = TestDb.AnswerBoxes(DialogResult.Yes)
        frm.btnHF.PerformClick()
        ' Exactly two boxes must appear, and the second one must not report success.
        Assert.Equal(2, boxes.Count)
        Assert.DoesNotContain("数据库还原成功", boxes(1))
        Assert.False(frm.IsDisposed)
        ' The row written before the click must still read back from the configured database.
        Assert.Equal("留", New Database().ExecuteScalar("select a from restore_probe"))
        TestDb.Exec("drop table restore_probe")
        frm.Dispose()
        IO.File.Delete(file)
    End Sub

    <Fact>
    Public Sub RefusesEmptyPathAndName()
        Dim frm = TestDb.Show(New 数据库还原工具.FrmMain)
        ' OK dismisses each validation box; the first click has both fields empty, the second has
        ' only the name empty.
        Dim boxes = TestDb.AnswerBoxes(DialogResult.OK)
        frm.btnHF.PerformClick()
        frm.txtPath.Text = "x.bak"
        frm.cboDbName.Text = ""
        frm.btnHF.PerformClick()
        ' Each recorded text begins with the box's message, so the part before the first "|" is
        ' compared.
        Assert.Equal({"数据库备份存放位置不能为空。", "数据库名称不能为空。"}, boxes.Select(Function(t) t.Split("|"c)(0)))
        frm.Dispose()
    End Sub
End Class
