''' <summary>
''' A small borderless window that slides up above the taskbar with a title and a text, stays a
''' while and slides down again. A click on its title, its text or its close button raises
''' TitleClick, TextClick or CloseButtonClick (each only while its ...ClickEnabled is True).
''' </summary>
Public Class TaskBarNotifier
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each event is raised only from OnMouseUp, on a left-button release over its area, while the
    ''' matching ...ClickEnabled property is True.
    ''' </summary>
    Public Event CloseButtonClick As EventHandler
    Public Event TitleClick As EventHandler
    Public Event TextClick As EventHandler

    ''' <summary>
    ''' The hover colours are used by OnPaint only while the pointer is over that rectangle and its
    ''' click is enabled, so an area that can't be clicked never changes colour.
    ''' </summary>
    Public Property NormalTitleColor As Color = Color.Black
    Public Property HoverTitleColor As Color = Color.Red
    Public Property NormalContentColor As Color = Color.Black
    Public Property HoverContentColor As Color = Color.Blue
    Public Property CloseButtonClickEnabled As Boolean = True
    Public Property TitleClickEnabled As Boolean = False
    Public Property TextClickEnabled As Boolean = True
    Public Property DrawTextFocusRect As Boolean = True
    ''' <summary>
    ''' While True, a window in the Visible state waits for the pointer to leave before it starts
    ''' sinking.
    ''' </summary>
    Public Property KeepVisibleOnMouseOver As Boolean = True
    ''' <summary>
    ''' While True, moving the pointer onto a sinking window makes it rise again from its current
    ''' height.
    ''' </summary>
    Public Property ReShowOnMouseOver As Boolean = False
    ''' <summary>
    ''' Client coordinates, used both for drawing the text and for hit-testing the mouse.
    ''' </summary>
    Public Property TitleRectangle As Rectangle
    Public Property TextRectangle As Rectangle

    Private Enum NotifierState
        Hidden
        Appearing
        Visible
        Disappearing
    End Enum

    ''' <summary>
    ''' Timer ticks move the window from Hidden to Appearing to Visible to Disappearing and back to
    ''' Hidden; Show can jump to Appearing from any state.
    ''' </summary>
    Private state As NotifierState = NotifierState.Hidden
    Private WithEvents timer As New Timer
    Private backgroundBitmap As Bitmap
    Private closeBitmap As Bitmap
    Private closeLocation As Point
    Private titleText As String = ""
    Private contentText As String = ""
    ''' <summary>
    ''' showStep and hideStep are pixels per 10 ms tick, and stayTime is the timer interval in ms
    ''' for the Visible state.
    ''' </summary>
    Private showStep, hideStep, stayTime As Integer
    ''' <summary>
    ''' Set by OnMouseMove and cleared by OnMouseLeave, then read by painting, the timer and clicks.
    ''' </summary>
    Private overTitle, overContent, overClose, overWindow As Boolean

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.Manual
        ShowInTaskbar = False
        TopMost = True
        BackColor = Color.LightSteelBlue
        Size = New Size(300, 150)
        TitleRectangle = New Rectangle(10, 8, 250, 24)
        TextRectangle = New Rectangle(10, 40, 280, 100)
        DoubleBuffered = True
    End Sub

    ''' <summary>
    ''' Showing the window does not take focus from the window the user is working in.
    ''' </summary>
    Protected Overrides ReadOnly Property ShowWithoutActivation As Boolean
        Get
            Return True
        End Get
    End Property

    ''' <summary>
    ''' FullHeight then becomes the bitmap's height, and pixels of transparencyColor are see-through
    ''' on the form.
    ''' </summary>
    Public Sub SetBackgroundBitmap(ByVal image As Image, ByVal transparencyColor As Color)
        backgroundBitmap = New Bitmap(image)
        Size = backgroundBitmap.Size
        TransparencyKey = transparencyColor
    End Sub

    ''' <summary>
    ''' position is in client coordinates, and the hit area for closing becomes the bitmap's own
    ''' size at that point.
    ''' </summary>
    Public Sub SetCloseBitmap(ByVal image As Image, ByVal transparencyColor As Color, ByVal position As Point)
        closeBitmap = New Bitmap(image)
        closeBitmap.MakeTransparent(transparencyColor)
        closeLocation = position
    End Sub

    ''' <summary>Shows the window: it rises in timeToShow ms, stays timeToStay ms and sinks in timeToHide ms.</summary>
    Public Overloads Sub Show(ByVal title As String, ByVal content As String, ByVal timeToShow As Integer, ByVal timeToStay As Integer, ByVal timeToHide As Integer)
        titleText = title
        contentText = content
        ' The floor of 1 keeps the timer interval positive.
        stayTime = Math.Max(1, timeToStay)
        ' Example: FullHeight 150 and timeToShow 500 give 150*10/500 = 3 pixels per tick, so about
        ' 50 ticks of 10 ms. A time under 10 counts as 10, and the floor of 1 keeps very long
        ' times rising.
        showStep = Math.Max(1, CInt(FullHeight() * 10 / Math.Max(10, timeToShow)))
        hideStep = Math.Max(1, CInt(FullHeight() * 10 / Math.Max(10, timeToHide)))
        ' Only a hidden window restarts from height 0; calling Show again while it is shown rises
        ' from the current height with the new text.
        If state = NotifierState.Hidden Then
            SetHeight(0)
            MyBase.Show()
        End If
        state = NotifierState.Appearing
        timer.Interval = 10
        timer.Start()
        Invalidate()
    End Sub

    Private Function FullHeight() As Integer
        If backgroundBitmap IsNot Nothing Then Return backgroundBitmap.Height
        Return 150
    End Function

    ''' <summary>Keeps the window's bottom edge on the top of the taskbar while its height changes.</summary>
    Private Sub SetHeight(ByVal h As Integer)
        ' WorkingArea leaves out the taskbar, so the window sits at the bottom-right corner with a
        ' 1 pixel gap.
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        SetBounds(area.Right - Width - 1, area.Bottom - h - 1, Width, h)
    End Sub

    Private Sub timer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        Select Case state
            Case NotifierState.Appearing
                ' The last step is clamped to the full height, and the interval changes to
                ' stayTime, so the next tick ends the stay.
                If Height + showStep >= FullHeight() Then
                    SetHeight(FullHeight())
                    state = NotifierState.Visible
                    timer.Interval = stayTime
                Else
                    SetHeight(Height + showStep)
                End If
            Case NotifierState.Visible
                ' The interval stays at stayTime, so the pointer is checked again after every stay
                ' period.
                If KeepVisibleOnMouseOver AndAlso overWindow Then Return
                state = NotifierState.Disappearing
                timer.Interval = 10
            Case NotifierState.Disappearing
                If ReShowOnMouseOver AndAlso overWindow Then
                    state = NotifierState.Appearing
                ElseIf Height - hideStep <= 0 Then
                    HideNotifier()
                Else
                    SetHeight(Height - hideStep)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Resetting to Hidden makes the next Show start again from height 0.
    ''' </summary>
    Private Sub HideNotifier()
        timer.Stop()
        state = NotifierState.Hidden
        MyBase.Hide()
    End Sub

    Private Function CloseRectangle() As Rectangle
        If closeBitmap IsNot Nothing Then Return New Rectangle(closeLocation, closeBitmap.Size)
        ' Default 16x16 close box with its top 6 pixels down and its right edge 6 pixels inside
        ' the window's right edge.
        Return New Rectangle(Width - 22, 6, 16, 16)
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim g As Graphics = e.Graphics
        If backgroundBitmap IsNot Nothing Then
            g.DrawImage(backgroundBitmap, 0, 0, backgroundBitmap.Width, backgroundBitmap.Height)
        Else
            ' The border uses the full height, so while the window slides, its lower part lies
            ' outside the window.
            g.DrawRectangle(Pens.SteelBlue, 0, 0, Width - 1, FullHeight() - 1)
        End If
        Dim closeRect As Rectangle = CloseRectangle()
        If closeBitmap IsNot Nothing Then
            g.DrawImage(closeBitmap, closeRect)
        Else
            g.DrawLine(Pens.Black, closeRect.Left + 3, closeRect.Top + 3, closeRect.Right - 3, closeRect.Bottom - 3)
            g.DrawLine(Pens.Black, closeRect.Right - 3, closeRect.Top + 3, closeRect.Left + 3, closeRect.Bottom - 3)
        End If
        ' Hover styles apply only to areas that can be clicked.
        Dim hoverTitle As Boolean = overTitle AndAlso TitleClickEnabled
        Dim hoverContent As Boolean = overContent AndAlso TextClickEnabled
        Using titleFont As New Font(Font, If(hoverTitle, FontStyle.Bold Or FontStyle.Underline, FontStyle.Bold)),
              contentFont As New Font(Font, If(hoverContent, FontStyle.Underline, FontStyle.Regular)),
              format As New StringFormat With {.Alignment = StringAlignment.Center, .LineAlignment = StringAlignment.Center, .Trimming = StringTrimming.EllipsisWord}
            Using titleBrush As New SolidBrush(If(hoverTitle, HoverTitleColor, NormalTitleColor)),
                  contentBrush As New SolidBrush(If(hoverContent, HoverContentColor, NormalContentColor))
                g.DrawString(titleText, titleFont, titleBrush, TitleRectangle, format)
                g.DrawString(contentText, contentFont, contentBrush, TextRectangle, format)
            End Using
        End Using
        If DrawTextFocusRect AndAlso hoverContent Then ControlPaint.DrawFocusRectangle(g, TextRectangle)
        MyBase.OnPaint(e)
    End Sub

    Protected Overrides Sub OnMouseMove(ByVal e As MouseEventArgs)
        overWindow = True
        overTitle = TitleRectangle.Contains(e.Location)
        overContent = TextRectangle.Contains(e.Location)
        overClose = CloseRectangle().Contains(e.Location)
        ' The hand cursor appears only over an area whose click is enabled.
        Cursor = If((overTitle AndAlso TitleClickEnabled) OrElse (overContent AndAlso TextClickEnabled) OrElse (overClose AndAlso CloseButtonClickEnabled), Cursors.Hand, Cursors.Default)
        Invalidate()
        MyBase.OnMouseMove(e)
    End Sub

    Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
        overWindow = False
        overTitle = False
        overContent = False
        overClose = False
        Invalidate()
        MyBase.OnMouseLeave(e)
    End Sub

    Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
        If e.Button = MouseButtons.Left Then
            ' Close is checked first, then title, then text, so where areas overlap only one event
            ' is raised.
            If overClose AndAlso CloseButtonClickEnabled Then
                ' The window is hidden before the event, so a handler may call Show again and
                ' start a fresh rise.
                HideNotifier()
                RaiseEvent CloseButtonClick(Me, EventArgs.Empty)
            ElseIf overTitle AndAlso TitleClickEnabled Then
                RaiseEvent TitleClick(Me, EventArgs.Empty)
            ElseIf overContent AndAlso TextClickEnabled Then
                RaiseEvent TextClick(Me, EventArgs.Empty)
            End If
        End If
        MyBase.OnMouseUp(e)
    End Sub

End Class

''' <summary>The notifier kind of StartPage's first notifier; it is a TaskBarNotifier in every way.</summary>
Public Class TaskBarNotifierOne
    Inherits TaskBarNotifier
End Class
