''' <summary>
''' Stores a number string passed in from outside and closes its serial port when the form closes.
''' The public RecieveRefreshMethod hands its argument to getSatNum, which keeps it in readSatNum. A
''' matching delegate type and field let that method be called through a delegate. The close button
''' closes the form, which raises Closing, which closes SerialPort1.
''' </summary>
Public Class FrmDownCardInfo
    Dim DataCard As DataTable
    Dim DataCard_Copy As DataTable
    Dim CardNumBegin As String
    Dim CardNumEnd As String
    Dim txtReceive_str As String
    Dim iStartNo As Integer '开始卡
    Dim bFlag As Boolean
    Dim strStarTime As String
    Dim strEndTime As String
    Dim CardBegin As String
    Private Sub FrmDownCardInfo_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        SerialPort1.Close()
    End Sub
    Delegate Sub RecieveRefreshMethodDelegate(ByVal SATNum As String)
    Dim recieveRefreshDelegate As RecieveRefreshMethodDelegate
    Public Sub RecieveRefreshMethod(ByVal SATNum As String)
        getSatNum(SATNum)
    End Sub
    Private iLength As Integer
    Dim str5 As String
    Dim Send_str As String
    Dim str3 As String
    Dim readSatNum As String

    ' Keeps the machine number the card reader sent.
    Private Sub getSatNum(ByVal SATNum As String)
        readSatNum = SATNum
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Close()
    End Sub
End Class
