''' <summary>
''' Globals and helpers that the forms of 幼儿园管理系统 call unqualified.
''' </summary>
Public Module PublicModule

    ' == issue 3: data layer ==
    ' The data layer under the names the forms use for SQL text.
    Public ReadOnly DB As New Database
    Public ReadOnly OperateSql As Database = DB

    Public Function CreateDataTable(ByVal sql As String) As DataTable
        Return DB.GetDataTable(sql)
    End Function

    Public Class PublicDbImp
        Public Shared Function GetSingleInfo(ByVal sql As String) As DataTable
            Return DB.GetDataTable(sql)
        End Function
    End Class


    ' == issue 4: reports ==


    ' == issue 7: forms A-G ==


    ' == issue 8: forms J-R ==


    ' == issue 9: forms S-Z ==


    ' == issue 10: device ==
    ' Whether a camera window is open, and which, for the parts that reach the camera.
    Public Class NetSrv
        Public Shared IsCameraOpen As Boolean
        Public Shared Camera As FrmCamera
    End Class

End Module
