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
            Dim names As New List(Of String)
            For i = 1 To values.Length
                names.Add("@p" & i)
            Next
            Using conn = Connect(), cmd As New NpgsqlCommand("select * from " & procName & "(" & String.Join(",", names) & ")", conn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue(names(i), If(values(i), DBNull.Value))
                Next
                Return Fill(cmd).Tables(0)
            End Using
        End Function

        Public Function GetDataTable(ByVal sql As String) As DataTable
            Return GetDataSet(sql).Tables(0)
        End Function

        Public Function GetDataSet(ByVal sql As String) As DataSet
            Using conn = Connect(), cmd As New NpgsqlCommand(sql, conn)
                Return Fill(cmd)
            End Using
        End Function

        Public Function ExecuteNonQuery(ByVal sql As String) As Integer
            Using conn = Connect(), cmd As New NpgsqlCommand(sql, conn)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Function ExecuteScalar(ByVal sql As String) As Object
            Using conn = Connect(), cmd As New NpgsqlCommand(sql, conn)
                Return cmd.ExecuteScalar()
            End Using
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
    End Module

End Namespace
