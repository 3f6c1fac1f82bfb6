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

    Private boxTimer As Timer
    Private boxAnswer As DialogResult
    Private boxTexts As List(Of String)

    ''' <summary>
    ''' Answers the message boxes that open from now on with the given result, and keeps their
    ''' texts in the list it returns, so a job that asks or tells can run in a test.
    ''' </summary>
    Public Function AnswerBoxes(ByVal answer As DialogResult) As List(Of String)
        boxAnswer = answer
        boxTexts = New List(Of String)
        If boxTimer Is Nothing Then
            boxTimer = New Timer With {.Interval = 50}
            AddHandler boxTimer.Tick, Sub()
                                          For Each f In Application.OpenForms.OfType(Of Form).Where(Function(x) x.GetType.Name.Contains("MessageBox")).ToList
                                              boxTexts.Add(String.Join("|", f.GetType.GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).
                                                  Where(Function(x) x.FieldType Is GetType(String)).Select(Function(x) x.GetValue(f))) & "|" & f.Text)
                                              f.DialogResult = boxAnswer
                                          Next
                                      End Sub
            boxTimer.Start()
        End If
        Return boxTexts
    End Function

    ''' <summary>Runs act on the next modal window once it shows (a dialog would block).</summary>
    Public Sub OnDialog(ByVal act As Action(Of Form))
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim dlg = Application.OpenForms.OfType(Of Form).LastOrDefault(Function(x) x.Modal)
                               If dlg Is Nothing Then Return
                               t.Dispose()
                               act(dlg)
                           End Sub
        t.Start()
    End Sub

    Public Function Show(Of T As Form)(ByVal frm As T) As T
        Init()
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function
End Module
