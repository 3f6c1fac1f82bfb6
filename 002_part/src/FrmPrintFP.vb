' Declares data tables, strings, a GridppReport and the constants used to write money amounts in
' Chinese capital numerals.
Imports gregn6Lib
Imports System.Data.SqlClient
Imports System.IO.Ports
Partial Public Class FrmPrintFP
    Dim dtTable1, dtTable2, dtTable3 As DataTable
    Dim strValue1, strValue2 As String
#Region " 金额大小写 "
    Dim Report As GridppReport
    Const M_Tail As String = "整"
    Const M_Zero As String = "零"
    Const M_Cn As String = "零壹贰叁肆伍陆柒捌玖"
    Const M_Yuan As String = "元"
    ''' <summary>
    ''' Fifteen place units, highest first, ending with yuan, jiao and fen.
    ''' </summary>
    Const M_FomatStr As String = "万仟佰拾亿仟佰拾万仟佰拾元角分"
    Const M_Start As String = "零元整"
    Private Shared ReadOnly M_MaxLength As Integer


#End Region

    Private Sub 打印发票通用(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub
End Class
