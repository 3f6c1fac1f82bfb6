' Stand-in for AForge.NET (AForge.Video, AForge.Video.DirectShow, AForge.Controls; DirectShow
' cameras), which can't be had here: one stand-in camera that makes plain frames.
Namespace Global.AForge.Video
    Public Class VideoSourceErrorEventArgs
        Inherits EventArgs
        Public ReadOnly Property Description As String
        Public Sub New(ByVal description As String)
            Me.Description = description
        End Sub
    End Class

    Public Class NewFrameEventArgs
        Inherits EventArgs
        Public ReadOnly Property Frame As Bitmap
        Public Sub New(ByVal frame As Bitmap)
            Me.Frame = frame
        End Sub
    End Class
End Namespace

Namespace Global.AForge.Video.DirectShow
    Public Class FilterCategory
        ' DirectShow's video input device category
        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11d0-BD3B-00A0C911CE86")
    End Class

    Public Class FilterInfo
        Public ReadOnly Property Name As String
        Public ReadOnly Property MonikerString As String
        Public Sub New(ByVal name As String, ByVal monikerString As String)
            Me.Name = name
            Me.MonikerString = monikerString
        End Sub
    End Class

    ''' <summary>The devices of a category: the stand-in camera is the one video input device.</summary>
    Public Class FilterInfoCollection
        Inherits List(Of FilterInfo)
        Friend Const Moniker As String = "@device:sw:stand-in-camera"
        Public Sub New(ByVal category As Guid)
            If category = FilterCategory.VideoInputDevice Then Add(New FilterInfo("测试摄像头", Moniker))
        End Sub
    End Class

    ''' <summary>Makes a plain grey frame ten times a second while started.</summary>
    Public Class VideoCaptureDevice
        Public Event NewFrame(ByVal sender As Object, ByVal eventArgs As AForge.Video.NewFrameEventArgs)
        Public Event VideoSourceError(ByVal sender As Object, ByVal eventArgs As AForge.Video.VideoSourceErrorEventArgs)
        Private ReadOnly moniker As String
        ''' <summary>
        ''' The timer here is a WinForms timer, so Start, Stop and every frame run on the UI thread,
        ''' whereas AForge's VideoCaptureDevice raises NewFrame on its own background thread.
        ''' </summary>
        Private WithEvents tmr As New Timer With {.Interval = 100}

        Public Sub New(ByVal deviceMoniker As String)
            moniker = deviceMoniker
        End Sub

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return tmr.Enabled
            End Get
        End Property

        Public Sub Start()
            tmr.Start()
        End Sub

        Public Sub [Stop]()
            tmr.Stop()
        End Sub

        Private Sub tmr_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles tmr.Tick
            If moniker <> FilterInfoCollection.Moniker Then
                tmr.Stop()
                RaiseEvent VideoSourceError(Me, New AForge.Video.VideoSourceErrorEventArgs("没有这个视频设备：" & moniker))
                Return
            End If
            Dim bmp As New Bitmap(320, 240)
            Using g = Graphics.FromImage(bmp)
                g.Clear(Color.DimGray)
            End Using
            ' AForge disposes each frame after its NewFrame handlers return, so real handlers must
            ' clone it; this stub hands over a new bitmap and leaves disposing it to the handler.
            RaiseEvent NewFrame(Me, New AForge.Video.NewFrameEventArgs(bmp))
        End Sub
    End Class
End Namespace

Namespace Global.AForge.Controls
    ''' <summary>Shows the frames of its video source.</summary>
    Public Class VideoSourcePlayer
        Inherits Control
        Private WithEvents src As AForge.Video.DirectShow.VideoCaptureDevice

        Public Sub New()
            BackColor = Color.Black
            BackgroundImageLayout = ImageLayout.Zoom
            DoubleBuffered = True
        End Sub

        Public Property VideoSource As AForge.Video.DirectShow.VideoCaptureDevice
            Get
                Return src
            End Get
            Set(ByVal value As AForge.Video.DirectShow.VideoCaptureDevice)
                src = value
            End Set
        End Property

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return src IsNot Nothing AndAlso src.IsRunning
            End Get
        End Property

        Public Sub Start()
            If src IsNot Nothing Then src.Start()
        End Sub

        Public Sub [Stop]()
            If src IsNot Nothing Then src.Stop()
        End Sub

        Private Sub src_NewFrame(ByVal sender As Object, ByVal eventArgs As AForge.Video.NewFrameEventArgs) Handles src.NewFrame
            Dim old = BackgroundImage
            BackgroundImage = eventArgs.Frame
            If old IsNot Nothing Then old.Dispose()
        End Sub
    End Class
End Namespace
