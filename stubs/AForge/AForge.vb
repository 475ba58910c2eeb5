' Stand-in for AForge.NET (AForge.Video, AForge.Video.DirectShow, AForge.Controls): camera
' capture as FreightUI's UICam calls it. A camera is a device: the stand-in lists no capture
' devices, and a video source yields no frames.
Namespace AForge.Video

    Public Class NewFrameEventArgs
        Inherits EventArgs

        Private ReadOnly _frame As Bitmap

        Public Sub New(frame As Bitmap)
            _frame = frame
        End Sub

        Public ReadOnly Property Frame As Bitmap
            Get
                Return _frame
            End Get
        End Property
    End Class

    Public Delegate Sub NewFrameEventHandler(sender As Object, eventArgs As NewFrameEventArgs)

    Public Interface IVideoSource
        Event NewFrame As NewFrameEventHandler
        ReadOnly Property IsRunning As Boolean
        Sub Start()
        Sub SignalToStop()
        Sub WaitForStop()
    End Interface

End Namespace

Namespace AForge.Video.DirectShow

    Public NotInheritable Class FilterCategory
        Private Sub New()
        End Sub

        Public Shared ReadOnly VideoInputDevice As New Guid("860BB310-5D01-11D0-BD3B-00A0C911CE86")
    End Class

    Public Class FilterInfo
        Public Sub New(monikerString As String)
            Me.MonikerString = monikerString
            ' Name here repeats the moniker string, whereas in AForge.NET it is the friendly name
            ' that the system reports for the device.
            Name = monikerString
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property MonikerString As String
    End Class

    ''' <summary>The devices of a category: there is no capture hardware here, so it stays empty.</summary>
    Public Class FilterInfoCollection
        Inherits ReadOnlyCollectionBase

        ''' <summary>
        ''' The category argument is ignored; AForge.NET fills the list with the system's DirectShow
        ''' devices of that category.
        ''' </summary>
        Public Sub New(category As Guid)
        End Sub

        Default Public ReadOnly Property Item(index As Integer) As FilterInfo
            Get
                Return DirectCast(InnerList(index), FilterInfo)
            End Get
        End Property
    End Class

    Public Class VideoCapabilities
        Public ReadOnly Property FrameSize As Size
    End Class

    ''' <summary>A capture device: reports no capabilities and produces no frames.</summary>
    Public Class VideoCaptureDevice
        Implements AForge.Video.IVideoSource

        Private _running As Boolean

        Public Event NewFrame As AForge.Video.NewFrameEventHandler Implements AForge.Video.IVideoSource.NewFrame

        Public Sub New(deviceMoniker As String)
        End Sub

        Public ReadOnly Property IsRunning As Boolean Implements AForge.Video.IVideoSource.IsRunning
            Get
                Return _running
            End Get
        End Property

        Public ReadOnly Property VideoCapabilities As VideoCapabilities() = New VideoCapabilities() {}
        Public ReadOnly Property SnapshotCapabilities As VideoCapabilities() = New VideoCapabilities() {}
        Public Property VideoResolution As VideoCapabilities

        Public Sub Start() Implements AForge.Video.IVideoSource.Start
            ' Only sets the flag, whereas AForge.NET starts a capture thread that raises NewFrame
            ' for each frame.
            _running = True
        End Sub

        Public Sub SignalToStop() Implements AForge.Video.IVideoSource.SignalToStop
            _running = False
        End Sub

        Public Sub WaitForStop() Implements AForge.Video.IVideoSource.WaitForStop
            ' Returns at once, whereas in AForge.NET it blocks until the capture thread has ended.
            _running = False
        End Sub
    End Class

End Namespace

Namespace AForge.Controls

    ''' <summary>Shows the frames of its video source; with no frames it shows an empty box.</summary>
    Public Class VideoSourcePlayer
        Inherits Control

        Public Delegate Sub NewFrameHandler(sender As Object, ByRef image As Bitmap)

        ''' <summary>Raised for each frame before it is shown; the stand-in sources raise none.</summary>
        Public Event NewFrame As NewFrameHandler

        Private _videoSource As AForge.Video.IVideoSource
        Private _currentFrame As Bitmap

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint, True)
            BackColor = SystemColors.ControlDark
        End Sub

        Public Property VideoSource As AForge.Video.IVideoSource
            Get
                Return _videoSource
            End Get
            Set(value As AForge.Video.IVideoSource)
                If _videoSource IsNot Nothing Then RemoveHandler _videoSource.NewFrame, AddressOf OnSourceFrame
                _videoSource = value
                If _videoSource IsNot Nothing Then AddHandler _videoSource.NewFrame, AddressOf OnSourceFrame
                _currentFrame = Nothing
                Invalidate()
            End Set
        End Property

        Public ReadOnly Property IsRunning As Boolean
            Get
                Return _videoSource IsNot Nothing AndAlso _videoSource.IsRunning
            End Get
        End Property

        Public Sub Start()
            If _videoSource IsNot Nothing Then _videoSource.Start()
        End Sub

        Public Sub SignalToStop()
            If _videoSource IsNot Nothing Then _videoSource.SignalToStop()
        End Sub

        Public Sub WaitForStop()
            If _videoSource IsNot Nothing Then _videoSource.WaitForStop()
        End Sub

        ''' <summary>A copy of the last frame shown, or Nothing when there has been none.</summary>
        Public Function GetCurrentVideoFrame() As Bitmap
            If _currentFrame Is Nothing Then Return Nothing
            Return DirectCast(_currentFrame.Clone(), Bitmap)
        End Function

        Private Sub OnSourceFrame(sender As Object, e As AForge.Video.NewFrameEventArgs)
            Dim frame As Bitmap = DirectCast(e.Frame.Clone(), Bitmap)
            RaiseEvent NewFrame(Me, frame)
            If InvokeRequired Then
                BeginInvoke(New Action(Sub() ShowFrame(frame)))
            Else
                ShowFrame(frame)
            End If
        End Sub

        Private Sub ShowFrame(frame As Bitmap)
            _currentFrame = frame
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(BackColor)
            If _currentFrame IsNot Nothing Then
                e.Graphics.DrawImage(_currentFrame, ClientRectangle)
            Else
                TextRenderer.DrawText(e.Graphics, If(IsRunning, "No frames", "Not connected"), Font, ClientRectangle, ForeColor,
                    TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
            End If
            MyBase.OnPaint(e)
        End Sub
    End Class

End Namespace
