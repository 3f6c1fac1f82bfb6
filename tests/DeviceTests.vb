Imports 幼儿园管理系统

''' <summary>The camera window with the stand-in camera, and the device forms.</summary>
Public Class DeviceTests

    Private Shared Sub Click(ByVal frm As Form, ByVal name As String)
        ' Find searches nested controls. Taking element 0 throws when no control has that name,
        ' and the cast throws when the control is not a Button.
        DirectCast(frm.Controls.Find(name, True)(0), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Frames arrive from a UI timer tick, so the wait pumps messages with DoEvents. It gives up
    ''' after five seconds.
    ''' </summary>
    Private Shared Function FrameShown(ByVal p As AForge.Controls.VideoSourcePlayer) As Boolean
        Dim limit = Now.AddSeconds(5)
        Do While p.BackgroundImage Is Nothing AndAlso Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return p.BackgroundImage IsNot Nothing
    End Function

    <Fact>
    Public Sub CameraPreviewStartsAndStops()
        Dim frm = TestDb.Show(New FrmCamera)
        Assert.Equal("测试摄像头", frm.Controls.Find("tscbxCameras", True)(0).Text)
        Click(frm, "btnPreview")
        Assert.True(frm.VideoSourcePlayer1.IsRunning)
        ' Previewing must register the form as the open camera, and closing it must clear that.
        Assert.True(NetSrv.IsCameraOpen)
        Assert.Same(frm, NetSrv.Camera)
        Assert.True(FrameShown(frm.VideoSourcePlayer1))
        Click(frm, "btnStop")
        Assert.False(frm.VideoSourcePlayer1.IsRunning)
        frm.Close()
        Assert.False(NetSrv.IsCameraOpen)
    End Sub

    <Fact>
    Public Sub CameraConnectShowsTheDeviceAndCloseStopsIt()
        Dim frm = TestDb.Show(New FrmCamera)
        Click(frm, "btnConnect")
        Dim dev = frm.VideoSourcePlayer1.VideoSource
        Assert.True(dev.IsRunning)
        Assert.True(FrameShown(frm.VideoSourcePlayer1))
        ' While connected, the camera list is disabled.
        Assert.False(frm.Controls.Find("tscbxCameras", True)(0).Enabled)
        frm.Close()
        Assert.False(dev.IsRunning)
    End Sub

    <Fact>
    Public Sub DeviceFormsOpenFromTheMenuAndClose()
        Dim main = TestDb.Show(New FrmMain)
        ' Each pair names a top menu and one of its items.
        For Each m In {({"幼儿", "下载卡信息"}), ({"视频", "高拍仪"})}
            Dim before = Application.OpenForms.Count
            main.mnuMain.Items.OfType(Of ToolStripMenuItem).First(Function(g) g.Text = m(0)).
                DropDownItems.OfType(Of ToolStripMenuItem).First(Function(i) i.Text = m(1)).PerformClick()
            ' The form the click opened is the one at the old count, so it must be the last open
            ' form.
            Dim frm = Application.OpenForms(before)
            Click(frm, "btnClose")
            Assert.True(frm.IsDisposed)
        Next
        main.Close()
    End Sub
End Class
