' Shows text received from the partition device's serial port and whether that port is open or
' closed, as part of a partial form class; received text reaches ShowReceive through
' RecieveRefreshMethod.
Option Explicit On
Imports PublicDll.DB
Imports PublicDll.FileClass

Partial Public Class FrmPartitionSettings
    Public Delegate Sub RecieveRefreshMethodDelegate(ByVal str As String)

    '打开串口过程中接收到的信息
    Dim ReceiveStr As String
    '存储串口发送数据
    Dim sendData As String
    '保存最后一次修改的值
    Dim FinalChange As String
    Private RecieveRefresh As RecieveRefreshMethodDelegate
    Private FOpen_Flag As Integer

    Public Sub RecieveRefreshMethod(ByVal str As String)
        ShowReceive(str)
    End Sub

    Private Sub btnClose_Click(sender As System.Object, e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Assigning any value only triggers a status refresh; the assigned value itself is discarded.
    ''' </summary>
    Private WriteOnly Property RefreshTrigger As String
        Set(value As String)
            RefreshStatus()
        End Set
    End Property

    ''' <summary>
    ''' Shows the text received from the partition device.
    ''' </summary>
    Private Sub ShowReceive(ByVal str As String)
        ' ReceiveStr accumulates every received piece, while the text box displays the same text
        ' appended.
        ReceiveStr &= str
        txtReceive.AppendText(str)
    End Sub

    ''' <summary>
    ''' Shows whether the serial port is open.
    ''' </summary>
    Private Sub RefreshStatus()
        lblStatus.Text = SerialPort1.PortName & If(SerialPort1.IsOpen, " 已打开", " 已关闭")
    End Sub
End Class
