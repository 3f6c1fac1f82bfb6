''' <summary>
''' 批量管理: the batch window that FrmYEGL opens (tsbPLGL); it holds nothing of its own yet.
''' </summary>
Public Class FrmPLGL
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "批量管理"
        Me.StartPosition = FormStartPosition.CenterParent
    End Sub
End Class
