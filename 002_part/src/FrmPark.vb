' Moves input focus from field to field through key-press handlers, by handing setFocus the key
' event and the next control. The order runs cboXZ, cboLJ, cboSF, cboYZ, txtSSBL, cboTFSD, txtTel,
' txtAddress, txtYB, txtLXR, txtEmail and cboStatus, then wraps to txtMC, which hands on to cboLB.
' Whether a given key actually moves focus is decided inside setFocus.
Partial Public Class FrmPark

#Region " 成员变量 "
    ''' <summary>
    ''' These class-level fields keep their values for the lifetime of the form instance, so all
    ''' parts of this partial class can share them.
    ''' </summary>
    Private dv As DataView
    Private dt As DataTable
    Private dtList As DataTable
    Dim OpType As String  '读取模式
    Dim IsEdit As Boolean

#End Region

#Region " 私有方法 "

    ''' <summary>
    ''' The signature matches System.EventHandler, so this method can be attached to a Click or
    ''' similar standard event to close the form.
    ''' </summary>
    Private Sub OnClose(ByVal sender As Object, ByVal e As System.EventArgs)
        Close()
    End Sub

#End Region

    ''' <summary>
    ''' Like the handlers below, this one passes the next field (cboLB) to setFocus.
    ''' </summary>
    Private Sub txtMC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.cboLB, Nothing)
    End Sub

    ''' <summary>
    ''' Each handler passes the next field and Nothing to setFocus. None has a Handles clause, so
    ''' it runs only once attached with AddHandler.
    ''' </summary>
    Private Sub cboXZ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.cboLJ, Nothing)
    End Sub

    Private Sub cboLJ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.cboSF, Nothing)
    End Sub

    Private Sub cboSF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.cboYZ, Nothing)
    End Sub

    Private Sub cboYZ_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.txtSSBL, Nothing)
    End Sub

    Private Sub txtSSBL_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.cboTFSD, Nothing)
    End Sub

    Private Sub cboTFSD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.txtTel, Nothing)
    End Sub

    Private Sub txtTel_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.txtAddress, Nothing)
    End Sub

    Private Sub txtAddress_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.txtYB, Nothing)
    End Sub

    Private Sub txtYB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.txtLXR, Nothing)
    End Sub

    Private Sub txtLXR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.txtEmail, Nothing)
    End Sub

    Private Sub txtEmail_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        setFocus(e, Me.cboStatus, Nothing)
    End Sub

    Private Sub cboStatus_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        ' Handing txtMC back closes the loop, so the sequence repeats: from txtEmail, setFocus
        ' receives cboStatus, then txtMC, then cboLB.
        setFocus(e, Me.txtMC, Nothing)
    End Sub
End Class
