' Shows a live preview from a DirectShow camera, lets the user take a still and hands that still
' to the caller. Loading the form fills the device list, and selecting a device fills the
' resolution list with the device's capabilities in the same order. Connect then starts the player
' with the chosen resolution, and every frame is mirrored before display. Capture copies the
' current frame into the picture box with a short shake animation. Use raises ImageUpdated with
' that still, then fades the form out and closes it.
Imports AForge.Video.DirectShow
Imports AForge.Video
Public Class UICam
	Private videoDevices As FilterInfoCollection
	Private videoDevice As VideoCaptureDevice
	Private videoCapabilities() As VideoCapabilities
	Private snapshotCapabilities() As VideoCapabilities
	Public Event ImageUpdated As LansaVex.ValueUpdatedEventHandler
	Public Property capImage As Image

	Private Sub SendImage(ByVal i As Image)
		Dim e As New LansaVex.ValueUpdatedEventArgs(i)
		RaiseEvent ImageUpdated(Me, e)
	End Sub
	Private Sub UICam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Try
			' enumerate video devices
			videoDevices = New FilterInfoCollection(FilterCategory.VideoInputDevice)
			' check
			If (videoDevices.Count = 0) Then
				devicesCombo.Items.Add(" No Directshow devices found")
			Else
				' add all devices to combo
				For Each device As FilterInfo In videoDevices
					devicesCombo.Items.Add(device.Name)
				Next
			End If
			' Selecting index 0 raises SelectedIndexChanged, which builds the first device and
			' fills its resolutions. With no devices the placeholder is selected and the handler
			' does nothing.
			devicesCombo.SelectedIndex = 0
		Catch
		End Try
	End Sub

	Private Sub btnConnect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnConnect.Click
		Try
			If videoDevices IsNot Nothing Then
				' Resolution combo items are added in the same order as videoCapabilities, so
				' SelectedIndex indexes that array directly. When there are no capabilities, the
				' device's default resolution is kept.
				If (videoCapabilities IsNot Nothing) AndAlso (     (videoCapabilities.Length) <> 0     )   Then videoDevice.VideoResolution = videoCapabilities(videoResolutionsCombo.SelectedIndex)
				VideoSourcePlayer.VideoSource = videoDevice
				VideoSourcePlayer.Start()

				btndisconnect.Enabled = True
				btnConnect.Enabled = False
				btnCapture.Enabled = True
			End If
			EnableConnectionControls(False)
		Catch
		End Try
	End Sub
	Private Sub EnumeratedSupportedFrameSizes(ByVal videoDevice As VideoCaptureDevice)
		Try
			Me.Cursor = Cursors.WaitCursor
			videoResolutionsCombo.Items.Clear()
			Try
				Me.videoCapabilities = videoDevice.VideoCapabilities
				Me.snapshotCapabilities = videoDevice.SnapshotCapabilities
				' Each combo item is added at the same index as its capability, which Connect
				' relies on.
				For Each capability As VideoCapabilities In videoCapabilities
					videoResolutionsCombo.Items.Add(String.Format("{0} x {1}", capability.FrameSize.Width, capability.FrameSize.Height))
				Next
				If videoCapabilities.Length = 0 Then videoResolutionsCombo.Items.Add("Not supported")
				videoResolutionsCombo.SelectedIndex = 0
			Finally : Me.Cursor = Cursors.Default
			End Try
		Catch
		End Try
	End Sub
	Private Sub Disconnect()
		Try
			If (VideoSourcePlayer.VideoSource IsNot Nothing) Then
				' Stopping and waiting lets the capture thread finish before the source is
				' detached. The device and resolution lists are only re-enabled once the player
				' has stopped.
				VideoSourcePlayer.SignalToStop()
				VideoSourcePlayer.WaitForStop()
				VideoSourcePlayer.VideoSource = Nothing
				EnableConnectionControls(True)
			End If
		Catch
		End Try
	End Sub

	''' <summary>
	''' Locks the device and resolution choices while a stream is running.
	''' </summary>
	Private Sub EnableConnectionControls(ByVal enable As Boolean)
		devicesCombo.Enabled = enable
		videoResolutionsCombo.Enabled = enable
	End Sub

	Private Sub devicesCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles devicesCombo.SelectedIndexChanged
		Try
			If (videoDevices.Count <> 0) Then
				videoDevice = New VideoCaptureDevice(videoDevices(devicesCombo.SelectedIndex).MonikerString)
				EnumeratedSupportedFrameSizes(videoDevice)
			End If
		Catch
		End Try
	End Sub

	Private Sub VideoSourcePlayer_NewFrame(ByVal sender As Object, ByRef image As System.Drawing.Bitmap) Handles VideoSourcePlayer.NewFrame
		Try
			' The frame is passed ByRef and flipped in place, so both the preview and any captured
			' still are mirrored.
			image.RotateFlip(RotateFlipType.RotateNoneFlipX)
		Catch
		End Try
	End Sub

	Private Sub btnCapture_Click(sender As Object, e As EventArgs) Handles btnCapture.Click
		Try
			shakeItOff()
			Dim tmp1 As Object = Me.VideoSourcePlayer.GetCurrentVideoFrame()
			Dim oldImage As Image = Me.PictureBox1.Image
			Me.PictureBox1.Image = CType(tmp1, Image)
			' The old image is disposed only after the box holds the new one, so the box never
			' paints a disposed image.
			If oldImage IsNot Nothing Then oldImage.Dispose()
		Catch
		End Try
	End Sub

	Private Sub btndisconnect_Click(sender As Object, e As EventArgs) Handles btndisconnect.Click
		Disconnect()
		btnConnect.Enabled = True
		btndisconnect.Enabled = False
		btnCapture.Enabled = False
	End Sub

	Private Sub UICam_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
		Disconnect()
	End Sub
	Dim shakeCount As Integer
	Dim xLeft As Integer
	Dim xRight As Integer
	Dim myLeft As Integer
	Dim shakeOffset As Integer
	Private Sub shakeItOff()
		shakeCount = 0
		shakeOffset = 4
		' When Capture is pressed again mid-shake, the saved home position is kept, so the box
		' does not drift.
		If Not Me.Timer1.Enabled Then myLeft = Me.PictureBox1.Location.X
		xLeft = myLeft - shakeOffset
		xRight = myLeft + shakeOffset
		Me.Timer1.Interval = 10
		Me.PictureBox1.Left = xRight
		Me.Timer1.Start()
		Me.PictureBox1.Enabled = False
	End Sub

	Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
		' With an offset of 4, tick 0 moves the box left. Odd ticks 1 to 7 move it right and even
		' ticks move it left. Tick 8 returns it home and stops, so the shake lasts about 90 ms at
		' 10 ms per tick.
		Select Case shakeCount
			Case 0
				Me.PictureBox1.Left = xLeft
			Case 8
				Me.PictureBox1.Left = myLeft
				Me.PictureBox1.Enabled = True
				Timer1.Stop()

			Case Else
				If shakeCount Mod 2 = 0 Then
					Me.PictureBox1.Left = xLeft
				Else
					Me.PictureBox1.Left = xRight
				End If

		End Select
		shakeCount += 1
	End Sub

	Private Sub btnUse_Click(sender As Object, e As EventArgs) Handles btnUse.Click
		If PictureBox1.Image IsNot Nothing Then
			SendImage(Me.PictureBox1.Image)
			FadingForm()
		End If
	End Sub
	Private Sub FadingForm()
		' Opacity steps through 0.9, 0.8 and so on down to 0.1, nine steps of 50 ms each. Refresh
		' repaints each step because the loop blocks the UI thread.
		Dim i As Integer = 90
		Do
			Me.Opacity = i / 100
			Me.Refresh()
			Threading.Thread.Sleep(50)
			i -= 10
		Loop Until i < 10
		' Closing raises FormClosing, which stops the camera.
		Me.Close()
	End Sub
End Class
