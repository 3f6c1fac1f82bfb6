' Declares the data tables, strings and GridppReport held by this partial print form.
Imports gregn6Lib
Imports System.Drawing.Printing
Partial Public Class FrmPrintYSF
    Dim dtTable1, dtTable2 As DataTable
    Dim strValue1, strValue2 As String
    Dim Report As GridppReport
End Class
