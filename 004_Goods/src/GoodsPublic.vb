''' <summary>
''' Helpers that the goods forms call unqualified: the bill period and the store and category lists.
''' </summary>
Friend Module GoodsPublic

    ''' <summary>本期（当年、当月）与单据抬头的单位名称：Nian, Yue, DW</summary>
    Friend Function getBillInfo() As DataTable
        Return New Database().GetDataTable("select extract(year from getdate())::int as Nian, extract(month from getdate())::int as Yue, (select DW from DWXX limit 1) as DW")
    End Function

    ''' <summary>库房、类别下拉框；类别 -1 为全部</summary>
    Friend Sub InitCombox(ByVal kf As ComboBox, Optional ByVal lb As ComboBox = Nothing)
        Dim db As New Database
        kf.DisplayMember = "KFMC"
        kf.ValueMember = "KFDM"
        kf.DataSource = db.GetDataTable("select KFDM, KFMC from KFSZ order by KFDM")
        If lb Is Nothing Then Return
        lb.DisplayMember = "LBMC"
        lb.ValueMember = "LBDM"
        lb.DataSource = db.GetDataTable("select '-1' as LBDM, '全部' as LBMC union all select LBDM, LBMC from SPLB")
    End Sub

    Friend Sub UnInitCombox(ByVal kf As ComboBox, ByVal lb As ComboBox)
        kf.DataSource = Nothing
        lb.DataSource = Nothing
    End Sub

End Module

''' <summary>
''' The main window's stock-changed event that FrmSPRK listens to. Goods can't see the program's
''' FrmMain (the program references Goods), so the event lives here, under the name the forms use.
''' </summary>
Public Class FrmMain
    Public Shared Event UpdateStock()
End Class
