Imports System.IO
Imports Npgsql

''' <summary>The data layer, the connection settings (003 FrmDataSet) and database creation (002).</summary>
Public Class DataLayerTests

    ''' <summary>FrmDataSet as the menu opens it. Its Load wants the config folder beside the
    ''' program (here the test host) and ApplictionStart.dll in the working folder.</summary>
    Private Shared Function OpenSettings() As PublicDll.FrmDataSet
        ' Writes an empty ApplictionStart.dll only when none exists, so a real one already in the
        ' working folder is left as it is.
        TestDb.Init()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, ConfigName))
        If Not File.Exists("ApplictionStart.dll") Then File.WriteAllBytes("ApplictionStart.dll", {})
        Return TestDb.Show(New PublicDll.FrmDataSet)
    End Function

    <Fact>
    Public Sub ExecuteDataTablePassesValuesInOrder()
        TestDb.Exec("create function public.kt_echo(a integer, b text, c timestamp, d numeric, e boolean) " &
                    "returns table(a integer, b text, c timestamp, d numeric, e boolean) language sql as 'select a, b, c, d, e'")
        ' The five values go to kt_echo by position as integer, text, timestamp, decimal and
        ' boolean, and the function returns them unchanged, so each assertion below fails if an
        ' argument is dropped, swapped or converted to another value.
        Dim r = New Database().ExecuteDataTable("kt_echo", 7, "大班", #3/1/2024 8:30:00 AM#, 12.5D, True).Rows(0)
        Assert.Equal(7, r("a"))
        Assert.Equal("大班", r("b"))
        Assert.Equal(#3/1/2024 8:30:00 AM#, r("c"))
        Assert.Equal(12.5D, r("d"))
        Assert.Equal(True, r("e"))
    End Sub

    <Fact>
    Public Sub ConnectionTestSucceedsAndFailsOnWrongPassword()
        Dim f = OpenSettings()
        Dim pwd = f.txtPwd.Text
        ' boxes gathers the messages the form shows, each answered OK. Only the text before the
        ' first "|" is compared, so the order proves that the saved password connects and "wrong"
        ' does not.
        Dim boxes = TestDb.AnswerBoxes(DialogResult.OK)
        f.btnTest.PerformClick()
        f.txtPwd.Text = "wrong"
        f.btnTest.PerformClick()
        Assert.Equal({"连接成功！", "连接失败！"}, boxes.Select(Function(t) t.Split("|"c)(0)))
        ' The saved password goes back into the field before the form closes.
        f.txtPwd.Text = pwd
        f.Close()
    End Sub

    <Fact>
    Public Sub SavedSettingsReadBackIntoTheFields()
        Dim f = OpenSettings()
        Dim db = f.txtDbName.Text
        ' Label3 must show Ycjx read from the config folder under the current directory.
        Assert.Equal(New PublicDll.DllDataUse.BaudrateList(Path.Combine(Environment.CurrentDirectory, ConfigName)).Ycjx, f.Label3.Text)
        f.txtDbName.Text = "kt_saved"
        f.btnSave.PerformClick()
        f.Close()
        ' A fresh form must read back the saved name along with the stored IP and password.
        Dim g = OpenSettings()
        Assert.Equal("kt_saved", g.txtDbName.Text)
        Assert.Equal("127.0.0.1", g.txtIP.Text)
        Assert.Equal("kinder", g.txtPwd.Text)
        ' btnSave is not clicked again, so the last assertion relies on closing the form to store
        ' the restored name.
        g.txtDbName.Text = db
        g.Close()
        Assert.Equal(db, ReadSetXML()("DbName"))
    End Sub

    <Fact>
    Public Sub MissingConfigFolderRefusesToSaveAndCloses()
        ' Opening once makes sure the folder exists, so the Move below has something to move
        ' aside.
        OpenSettings().Close()
        Dim cfg = Path.Combine(Application.StartupPath, ConfigName)
        Directory.Move(cfg, cfg & ".kept")
        Try
            Dim boxes = TestDb.AnswerBoxes(DialogResult.OK)
            Dim f = TestDb.Show(New PublicDll.FrmDataSet)
            ' Single also requires that exactly one message was shown.
            Assert.Contains("需要放置配置文件到文件目录！", boxes.Single)
            Assert.False(f.btnSave.Enabled)
            f.Close()
            ' Closing must not recreate the missing folder.
            Assert.False(Directory.Exists(cfg))
        Finally
            ' The folder is moved back even when an assertion fails, so later tests still find it.
            Directory.Move(cfg & ".kept", cfg)
        End Try
    End Sub

    <Fact>
    Public Sub OtherComputerNameRefusesToSave()
        Dim f = OpenSettings()
        ' The settings file is read as text first, so any write by the refused save would show as
        ' a difference.
        Dim before = File.ReadAllText(SetXMLPath())
        f.txtComputer.Text = "OTHER-PC"
        f.txtDbName.Text = "kt_other"
        Dim boxes = TestDb.AnswerBoxes(DialogResult.OK)
        f.btnSave.PerformClick()
        Assert.StartsWith("请填写计算机名是", boxes.Single())
        Assert.Equal(before, File.ReadAllText(SetXMLPath()))
        ' The real computer name and the stored database name are put back before closing, so the
        ' file still holds what it held before this test.
        f.txtComputer.Text = Environment.GetEnvironmentVariable("COMPUTERNAME")
        f.txtDbName.Text = ReadSetXML()("DbName")
        f.Close()
    End Sub

    <Fact>
    Public Sub CreatDbMakesTheSchemasTables()
        Dim f = TestDb.Show(New 幼儿园管理系统.FrmDataSet)
        Dim s = ReadSetXML(), name = s("DbName") & "_new", info As String = Nothing
        ' The target is dropped first, so creation starts with no database of that name.
        TestDb.Exec("drop database if exists " & name & " with (force)")
        ' The handler runs on the dialog that btnCreat opens. It fills in the name, creates the
        ' database, keeps the result text and closes the dialog, so the click on the next line
        ' returns.
        TestDb.OnDialog(Sub(d)
                            Dim c = DirectCast(d, 幼儿园管理系统.FrmCreatDb)
                            c.txtDbName.Text = name
                            c.btnCreat.PerformClick()
                            info = c.lblInfo.Text
                            c.Close()
                        End Sub)
        f.btnCreat.PerformClick()
        f.Dispose()
        Assert.Equal("创建成功！", info)
        ' The query gives the dbo tables and functions, each sorted and joined by commas, around a
        ' "|", for example "a,b|f1,f2". A schema with no tables gives "", but with no functions
        ' the whole value is null.
        Const q = "select (select coalesce(string_agg(table_name, ',' order by table_name), '') from information_schema.tables where table_schema = 'dbo') || '|' || " &
                  "(select string_agg(proname, ',' order by proname) from pg_proc where pronamespace = 'dbo'::regnamespace)"
        Dim made As Object
        Using conn As New NpgsqlConnection(ConnString(s("IP"), s("Server"), name, s("User"), s("Pwd"))), cmd As New NpgsqlCommand(q, conn)
            conn.Open()
            made = cmd.ExecuteScalar()
        End Using
        ' The new database is dropped before the comparison, so a mismatch still leaves it
        ' removed.
        TestDb.Exec("drop database " & name & " with (force)")
        ' The result must equal the same query run on the program's own database, so creation must
        ' make every dbo table and function it has.
        Assert.Equal(New Database().ExecuteScalar(q), made)
    End Sub
End Class
