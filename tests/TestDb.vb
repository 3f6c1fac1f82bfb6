Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helpers: a test database made anew from db/schema.sql once a run, with the program's
''' settings file (WriteSetXML) pointing at it.
''' </summary>
Public Module TestDb
    Private ready As Boolean

    Public ReadOnly Property Root As String
        Get
            Dim d = AppDomain.CurrentDomain.BaseDirectory
            Do Until File.Exists(Path.Combine(d, "start.sh"))
                d = Path.GetDirectoryName(d.TrimEnd(Path.DirectorySeparatorChar))
            Loop
            Return d
        End Get
    End Property

    Public Sub Init()
        If ready Then Return
        Dim p = Process.Start(New ProcessStartInfo("bash", "start.sh testdb") With {.WorkingDirectory = Root, .UseShellExecute = False})
        p.WaitForExit()
        Assert.Equal(0, p.ExitCode)
        WriteSetXML("kinder", "kinder", "54329", If(Environment.GetEnvironmentVariable("TESTDB"), "kindergarten_test"), "127.0.0.1", Environment.GetEnvironmentVariable("COMPUTERNAME"))
        ready = True
    End Sub

    Public Function Exec(ByVal sql As String) As Integer
        Init()
        Return New Database().ExecuteNonQuery(sql)
    End Function

    Public Function Show(Of T As Form)(ByVal frm As T) As T
        Init()
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function
End Module
