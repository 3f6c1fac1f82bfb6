Imports System.IO
Imports Npgsql

Namespace DllDataUse

    ''' <summary>
    ''' The data layer: runs SQL text and stored functions against the database named in the
    ''' settings file that FrmDataSet writes (WriteSetXML).
    ''' </summary>
    Public Class Database

        Public Shared Function Connect() As NpgsqlConnection
            Dim s = ReadSetXML()
            Dim conn As New NpgsqlConnection(ConnString(s("IP"), s("Server"), s("DbName"), s("User"), s("Pwd")))
            conn.Open()
            Return conn
        End Function

        ''' <summary>Calls the function procName with the values in order, e.g. name(@p1, @p2).</summary>
        Public Function ExecuteDataTable(ByVal procName As String, ByVal ParamArray values() As Object) As DataTable
            Dim names = Enumerable.Range(1, values.Length).Select(Function(i) "@p" & i)
            Return GetDataTable("select * from " & procName & "(" & String.Join(",", names) & ")", values)
        End Function

        ''' <summary>The SQL texts below take their values in order as @p1, @p2 …</summary>
        Public Function GetDataTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Return GetDataSet(sql, values).Tables(0)
        End Function

        Public Function GetDataSet(ByVal sql As String, ByVal ParamArray values() As Object) As DataSet
            Using conn = Connect(), cmd = Command(sql, conn, values)
                Return Fill(cmd)
            End Using
        End Function

        Public Function ExecuteNonQuery(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
            Using conn = Connect(), cmd = Command(sql, conn, values)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using conn = Connect(), cmd = Command(sql, conn, values)
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Private Shared Function Command(ByVal sql As String, ByVal conn As NpgsqlConnection, ByVal values() As Object) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(sql, conn)
            For i = 0 To If(values, {}).Length - 1
                cmd.Parameters.AddWithValue("@p" & (i + 1), If(values(i), DBNull.Value))
            Next
            Return cmd
        End Function

        Private Shared Function Fill(ByVal cmd As NpgsqlCommand) As DataSet
            Dim ds As New DataSet
            Using da As New NpgsqlDataAdapter(cmd)
                da.Fill(ds)
            End Using
            If ds.Tables.Count = 0 Then ds.Tables.Add()
            Return ds
        End Function
    End Class

    ''' <summary>Connection settings: the XML file in the config folder beside the program.</summary>
    Public Module DataSetting
        ''' <summary>Name of the config folder under the program folder.</summary>
        Public Const ConfigName As String = "Config"

        Public Function SetXMLPath() As String
            Return Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ConfigName, "DataSet.xml")
        End Function

        ''' <summary>ip is the server's address, server its port.</summary>
        Public Function ConnString(ByVal ip As String, ByVal server As String, ByVal dbName As String, ByVal user As String, ByVal pwd As String) As String
            Dim b As New NpgsqlConnectionStringBuilder With {.Host = ip, .Database = dbName, .Username = user, .Password = pwd, .SearchPath = "dbo,public", .Timeout = 5}
            If server <> "" Then b.Port = CInt(server)
            Return b.ConnectionString
        End Function

        Public Sub WriteSetXML(ByVal user As String, ByVal pwd As String, ByVal server As String, ByVal dbName As String, ByVal ip As String, ByVal computer As String)
            Directory.CreateDirectory(Path.GetDirectoryName(SetXMLPath()))
            Dim x As New XElement("DataSet", New XElement("User", user), New XElement("Pwd", pwd), New XElement("Server", server),
                                  New XElement("DbName", dbName), New XElement("IP", ip), New XElement("Computer", computer))
            x.Save(SetXMLPath())
        End Sub

        Public Function ReadSetXML() As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            For Each e In XElement.Load(SetXMLPath()).Elements
                d(e.Name.LocalName) = e.Value
            Next
            Return d
        End Function

        ''' <summary>Name under which the connection password is kept (txtsave).</summary>
        Public Const ConnKey As String = "ConnPwd"

        ''' <summary>Reads the settings file back into the values given (ByRef; path gets its place). False when it can't be read.</summary>
        Public Function GetAutoSetXmltoXML(ByRef path As String, ByRef ip As String, ByRef dbName As String, ByRef user As String, ByRef pwd As String, ByRef server As String, ByVal computer As String) As Boolean
            Try
                path = SetXMLPath()
                Dim s = ReadSetXML()
                ip = s("IP") : dbName = s("DbName") : user = s("User") : pwd = s("Pwd") : server = s("Server")
                Return True
            Catch
                Return False
            End Try
        End Function

        ''' <summary>Connection test with the values typed in: a one-row table named key, or Nothing when it fails.</summary>
        Public Function DataTableFromText(ByVal ip As String, ByVal dbName As String, ByVal user As String, ByVal pwd As String, ByVal server As String, ByVal key As String) As DataTable
            Try
                Using conn As New NpgsqlConnection(ConnString(ip, server, dbName, user, pwd)), cmd As New NpgsqlCommand("select current_database()", conn)
                    conn.Open()
                    Dim dt As New DataTable(key)
                    dt.Load(cmd.ExecuteReader())
                    Return dt
                End Using
            Catch
                Return Nothing
            End Try
        End Function

        ''' <summary>Saves value under key in the config folder's text file.</summary>
        Public Sub txtsave(ByVal key As String, ByVal value As String)
            Call New BaudrateList(Path.GetDirectoryName(SetXMLPath())).txtsave(key, value)
        End Sub
    End Module

    ''' <summary>key=value lines in a text file of the config folder (machine code, saved passwords).</summary>
    Public Class BaudrateList
        Private ReadOnly file As String

        Public Sub New(ByVal folder As String)
            file = Path.Combine(folder, "SysSet.txt")
        End Sub

        Private Function Items() As Dictionary(Of String, String)
            Dim d As New Dictionary(Of String, String)
            If IO.File.Exists(file) Then
                For Each l In IO.File.ReadAllLines(file)
                    Dim i = l.IndexOf("="c)
                    If i > 0 Then d(l.Substring(0, i)) = l.Substring(i + 1)
                Next
            End If
            Return d
        End Function

        ''' <summary>The saved machine code (机器码).</summary>
        Public ReadOnly Property Ycjx As String
            Get
                Dim d = Items()
                Return If(d.ContainsKey("YCJX"), d("YCJX"), "")
            End Get
        End Property

        Public Sub txtsave(ByVal key As String, ByVal value As String)
            Dim d = Items()
            d(key) = value
            IO.File.WriteAllLines(file, d.Select(Function(p) p.Key & "=" & p.Value))
        End Sub
    End Class

    ''' <summary>The machine code (机器码): the product code and a hash of this computer's name.</summary>
    Public Class CreatYCJX
        Public Function createycjx(ByVal code As String) As String
            Using md5 = System.Security.Cryptography.MD5.Create()
                Dim h = md5.ComputeHash(System.Text.Encoding.UTF8.GetBytes(Environment.MachineName))
                Return code & BitConverter.ToString(h, 0, 6).Replace("-", "")
            End Using
        End Function

        Public Sub savesystypeset(ByVal ycjx As String)
            txtsave("YCJX", ycjx)
        End Sub
    End Class

End Namespace
