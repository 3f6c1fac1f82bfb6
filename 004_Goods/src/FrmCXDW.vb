Public Class FrmCXDW
    ''' <summary>
    ''' Shared, so the value outlives the dialog instance. An empty string here means the dialog was
    ''' cancelled.
    ''' </summary>
    Public Shared strQYDW As String
    Public Shared strLY As String
    Dim db As Database
    Dim dvInfo As DataView

    '在窗体关闭时将变量赋值为空，表示取消
    Private Sub FrmCXDW_FormClosed(ByVal sender As System.Object, ByVal e As System.EventArgs)
        strQYDW = ""
    End Sub

    Private Sub FrmCXDW_FormClosing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs)

    End Sub
End Class
