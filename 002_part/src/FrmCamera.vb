' Lists the DirectShow video input devices, shows a live preview of the chosen one in a
' VideoSourcePlayer, and publishes whether the preview is running through NetSrv. On load the
' device names fill the combo box, and LoadCameraList stores the same devices in cameras, so the
' combo's SelectedIndex picks the matching FilterInfo. Connect and Preview both build a
' VideoCaptureDevice from that entry's moniker string. Preview toggles the player: starting it
' sets NetSrv.IsCameraOpen and points NetSrv.Camera at this form, while closing the form clears
' both and stops the device. When a name is supplied through the shared fields before loading, an
' info panel shows it and a timer closes the window.
Imports AForge.Video
Imports AForge.Video.DirectShow

Imports CCWin

Partial Public Class FrmCamera

    ''' <summary>
    ''' Set before the form is shown; they decide at load time whether the info panel appears and
    ''' the auto-close timer starts.
    ''' </summary>
    Public Shared strName As String
    Public Shared strStudentID As String

    ''' <summary>
    ''' Filled by LoadCameraList in the same order as the combo items, so the combo's SelectedIndex
    ''' indexes this collection directly.
    ''' </summary>
    Dim cameras As FilterInfoCollection
    Dim vcd As VideoCaptureDevice

    Public Shared imageFileFullPath As String

    Private strFtpServer As String
    Private strFtpUser As String
    Private strFtpPassword As String
    Private intFrameRate As Integer

    Private Sub FrmCamera_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Text = "实时监控"

        ' VB string comparison treats Nothing and an empty string as equal, so an empty name also
        ' hides the panel.
        If strName = Nothing Then
            pnlInfo.Visible = False
        Else
            pnlInfo.BackColor = Color.Transparent
            txtStudentID.Text = strStudentID
            txtName.Text = strName
            timeClose.Enabled = True
        End If

        Dim inputDeviceCollection As _
            FilterInfoCollection = _
            New FilterInfoCollection( _
                FilterCategory.VideoInputDevice _
        )

        ' Returning here skips the list refresh; with no camera to index, the buttons that open
        ' one are disabled.
        If inputDeviceCollection.Count < 1 Then
            MsgBox("没有找到视频捕获设备！")
            btnConnect.Enabled = False : btnPreview.Enabled = False : btnStop.Enabled = False
            Return
        End If

        tscbxCameras.Items.Clear()
        For Each fi As FilterInfo In inputDeviceCollection
            tscbxCameras.Items.Add(fi.Name)
        Next

        If tscbxCameras.Items.Count > 0 Then
            tscbxCameras.SelectedIndex = 0
        Else
            Me.btnPreview.Enabled = False
        End If

        ' Enumerates the devices again and stores them in cameras, which the click handlers index.
        LoadCameraList()

        btnStop.Enabled = False

    End Sub

    Private Sub UpdateCameraList()
        tscbxCameras.Items.Clear()

        For Each camera As FilterInfo In cameras
            tscbxCameras.Items.Add(camera.Name)
        Next

        If tscbxCameras.Items.Count > 0 Then
            tscbxCameras.SelectedIndex = 0
        Else
            btnPreview.Enabled = False
        End If
    End Sub

    Private Sub LoadCameraList()
        tscbxCameras.Items.Clear()

        cameras = New FilterInfoCollection(FilterCategory.VideoInputDevice)

        For Each camera As FilterInfo In cameras
            tscbxCameras.Items.Add(camera.Name)
        Next

        If tscbxCameras.Items.Count > 0 Then
            tscbxCameras.SelectedIndex = 0
        Else
            btnPreview.Enabled = False
        End If
    End Sub

    Private Sub btnConnect_Click(sender As Object, e As EventArgs) Handles btnConnect.Click

        ' Needs a selected item. After connecting, the combo is disabled, so the index cannot
        ' change while this device runs.
        With cameras(tscbxCameras.SelectedIndex)
            vcd = New VideoCaptureDevice(.MonikerString)
        End With

        VideoSourcePlayer1.VideoSource = vcd
        vcd.Start()

        AddHandler DirectCast(VideoSourcePlayer1.VideoSource, VideoCaptureDevice).VideoSourceError, _
            AddressOf Me.VideoErrorHandler
        Me.tscbxCameras.Enabled = False

    End Sub

    Private Sub FrmCamera_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Me.Opacity = 1
    End Sub

    Private Sub FrmCamera_Closed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Undoes the registration made when Preview started, so NetSrv no longer holds a reference
        ' to this form.
        NetSrv.IsCameraOpen = False
        NetSrv.Camera = Nothing

        ' DirectCast of Nothing yields Nothing, so a form whose camera was never started skips the
        ' Stop call.
        Dim objCaptureDevice As VideoCaptureDevice = DirectCast(VideoSourcePlayer1.VideoSource, VideoCaptureDevice)

        Try

            If objCaptureDevice IsNot Nothing Then objCaptureDevice.Stop()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles btnStop.Click
        ' Reuses the Preview toggle, which ignores its arguments. While the player is running,
        ' this stops it and disables Stop again.
        Me.btnPreview_Click(Nothing, Nothing)
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click

        ' Kept disabled while the device switches state, and turned back on at the end of either
        ' branch.
        btnPreview.Enabled = False

        If VideoSourcePlayer1.IsRunning Then
            VideoSourcePlayer1.Stop()
            ' Stopped: Preview starts the camera again.
            btnPreview.Enabled = True
            Me.btnStop.Enabled = False

        Else
            ' Each start creates a fresh device from the current selection instead of reusing vcd.
            With cameras(tscbxCameras.SelectedIndex)
                vcd = New VideoCaptureDevice(.MonikerString)
            End With

            VideoSourcePlayer1.VideoSource = vcd

            AddHandler DirectCast(VideoSourcePlayer1.VideoSource, VideoCaptureDevice).VideoSourceError, _
                AddressOf Me.VideoErrorHandler
            VideoSourcePlayer1.Start()

            Me.btnStop.Enabled = True

            ' Lets NetSrv know a preview is live and which form owns it. FrmCamera_Closed clears
            ' both values.
            NetSrv.IsCameraOpen = True

            NetSrv.Camera = Me

            Me.btnPreview.Enabled = True

        End If

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub VideoErrorHandler(sender As Object, eventArgs As VideoSourceErrorEventArgs)
        ' Errors reported by the capture device appear as a plain message box and do not stop the
        ' player.
        MessageBox.Show(eventArgs.Description)
    End Sub

    ' The window opened with a child's details closes by itself after a while.
    Private Sub timeClose_Tick(sender As Object, e As EventArgs) Handles timeClose.Tick
        ' Disabling the timer first means it fires only once, even if closing the form is slow.
        timeClose.Enabled = False
        Me.Close()
    End Sub
End Class
