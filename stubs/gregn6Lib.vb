' Stand-in for gregn6Lib (Grid++Report 6, a report renderer), which can't be had here: a report
' reads its title and fields from a plain template file, takes records and shows them in a window.
Namespace Global.gregn6Lib
    ''' <summary>A field of the report's records; Value is the field of the record being appended.</summary>
    Public Interface IGRField
        Property Value As Object
    End Interface

    Public Class Page
        Public Property LeftMargin As Double
        Public Property TopMargin As Double
        Public Property RightMargin As Double
        Public Property BottomMargin As Double
    End Class

    Public Class GridppReport
        Private _fileName As String
        Private record As DataRow

        Public Property Title As String

        ''' <summary>The template file last loaded.</summary>
        Public ReadOnly Property FileName As String
            Get
                Return _fileName
            End Get
        End Property

        ''' <summary>The records taken, one column a field.</summary>
        Public ReadOnly Property Records As New DataTable

        ''' <summary>Loads the template (lines Title='…' and Name='…' for each field); False when it is missing.</summary>
        Public Function LoadFromFile(ByVal fileName As String) As Boolean
            _fileName = fileName
            Records.Reset()
            Title = ""
            fileName = fileName.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(fileName) Then Return False
            For Each line As String In IO.File.ReadAllLines(fileName)
                Dim kv() As String = line.Trim.Split({"="c}, 2)
                If kv.Length < 2 Then Continue For
                If kv(0) = "Title" Then Title = kv(1).Trim("'"c)
                If kv(0) = "Name" Then AddField(kv(1).Trim("'"c))
            Next
            Return True
        End Function

        Public Function FieldByName(ByVal name As String) As IGRField
            Return If(Records.Columns.Contains(name), New Field(Me, name), Nothing)
        End Function

        Public Function AddField(ByVal name As String) As IGRField
            Records.Columns.Add(name, GetType(Object))
            Return New Field(Me, name)
        End Function

        Public Sub Append()
            record = Records.NewRow
        End Sub

        Public Sub Post()
            Records.Rows.Add(record)
        End Sub

        Public Function AddPage() As Page
            Return New Page
        End Function

        Public Sub PrintPreview(ByVal showModal As Boolean)
            Dim frm As New Form With {.Text = "打印预览", .Size = New Size(800, 600)}
            frm.Controls.Add(New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False, .DataSource = Records.Copy})
            frm.Controls.Add(New Label With {.Text = Title, .Dock = DockStyle.Top, .Height = 40, .TextAlign = ContentAlignment.MiddleCenter})
            If showModal Then frm.ShowDialog() Else frm.Show()
        End Sub

        Private Class Field
            Implements IGRField
            Private ReadOnly report As GridppReport

            Public Sub New(ByVal report As GridppReport, ByVal name As String)
                Me.report = report
                Me.Name = name
            End Sub

            Private ReadOnly Name As String

            Public Property Value As Object Implements IGRField.Value
                Get
                    Return report.record(Name)
                End Get
                Set(ByVal value As Object)
                    report.record(Name) = If(value, DBNull.Value)
                End Set
            End Property
        End Class
    End Class

    Public Class GRDisplayViewer
        Inherits Control
    End Class
End Namespace

' Stand-in for Axgrdes6Lib (the Grid++Report 6 designer control).
Namespace Global.Axgrdes6Lib
    Public Class AxGRDesigner
        Inherits Control
    End Class
End Namespace
