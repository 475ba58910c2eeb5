' Stand-in for ComponentFactory.Krypton.Toolkit (the Krypton controls): each control derives from the nearest
' System.Windows.Forms control, so text, values, checked state, items, selection and events are the real ones.
Namespace ComponentFactory.Krypton.Toolkit

    Public Class KryptonForm
        Inherits Form
    End Class

    ''' <summary>
    ''' GlobalPaletteMode is only stored here, so changing it restyles nothing; in Krypton the
    ''' manager's global palette decides how the Krypton controls are drawn.
    ''' </summary>
    Public Class KryptonManager
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property GlobalPaletteMode As PaletteMode = PaletteMode.Office2007Blue
    End Class

    ''' <summary>
    ''' Text, Enabled and Checked are plain values here with no change notice; in Krypton a command
    ''' keeps the controls linked to it in step with them.
    ''' </summary>
    Public Class KryptonCommand
        Inherits Component
        Public Event Execute As EventHandler
        Public Property Text As String = ""
        Public Property Enabled As Boolean = True
        Public Property Checked As Boolean
        Public Sub PerformExecute()
            RaiseEvent Execute(Me, EventArgs.Empty)
        End Sub
    End Class

    Public Class KryptonPanel
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly _stateCommon As PaletteBack
        Private ReadOnly _stateNormal As PaletteBack
        Public Sub New()
            _stateCommon = New PaletteBack(AddressOf ApplyPalette)
            _stateNormal = New PaletteBack(AddressOf ApplyPalette)
        End Sub
        ''' <summary>
        ''' PaletteMode and PanelBackStyle are stored but never read here, so the panel keeps
        ''' WinForms colours unless StateCommon or StateNormal are set; in Krypton they choose the
        ''' palette and background it paints.
        ''' </summary>
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public Property PanelBackStyle As PaletteBackStyle = PaletteBackStyle.PanelClient
        Public ReadOnly Property StateCommon As PaletteBack
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteBack
            Get
                Return _stateNormal
            End Get
        End Property
        Private Sub ApplyPalette()
            ApplyBack(Me, _stateCommon, _stateNormal)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The client panel of a KryptonGroupBox.</summary>
    Public Class KryptonGroupPanel
        Inherits KryptonPanel
    End Class

    ''' <summary>
    ''' Derives from the WinForms GroupBox, so frame and caption are drawn the WinForms way, and
    ''' CaptionOverlap, CaptionStyle, GroupBackStyle, GroupBorderStyle and PaletteMode change
    ''' nothing, unlike Krypton, where they shape caption and border.
    ''' </summary>
    Public Class KryptonGroupBox
        Inherits GroupBox
        Implements ISupportInitialize
        Private ReadOnly _panel As New KryptonGroupPanel()
        Private ReadOnly _values As HeaderValues
        Public Sub New()
            _values = New HeaderValues(Me)
            Controls.Add(_panel)
            FitPanel()
        End Sub
        ' The panel is sized at once (not by docking) whenever the group box's size changes, so the designer code
        ' sets the panel's children against the panel's real size.
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            FitPanel()
        End Sub
        Protected Overrides Sub OnFontChanged(e As EventArgs)
            MyBase.OnFontChanged(e)
            FitPanel()
        End Sub
        Private Sub FitPanel()
            _panel.Bounds = DisplayRectangle
        End Sub
        Public ReadOnly Property Panel As KryptonGroupPanel
            Get
                Return _panel
            End Get
        End Property
        Public ReadOnly Property Values As HeaderValues
            Get
                Return _values
            End Get
        End Property
        Public Property CaptionOverlap As Double = 0.5
        Public Property CaptionStyle As LabelStyle = LabelStyle.GroupBoxCaption
        Public Property GroupBackStyle As PaletteBackStyle = PaletteBackStyle.ControlGroupBox
        Public Property GroupBorderStyle As PaletteBorderStyle = PaletteBorderStyle.ControlGroupBox
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A heading bar: Values.Heading (the Text) in bold, Values.Description after it.</summary>
    Public Class KryptonHeader
        Inherits Control
        Private ReadOnly _values As HeaderValues
        Private ReadOnly _stateCommon As PaletteTriple
        Private ReadOnly _stateNormal As PaletteTriple
        ''' <summary>
        ''' Colours and size are fixed here, and HeaderStyle and PaletteMode are never read, whereas
        ''' Krypton takes a header's look from the palette for its HeaderStyle.
        ''' </summary>
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.UserPaint Or ControlStyles.AllPaintingInWmPaint Or
                     ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            _values = New HeaderValues(Me)
            _stateCommon = New PaletteTriple(AddressOf ApplyPalette)
            _stateNormal = New PaletteTriple(AddressOf ApplyPalette)
            BackColor = Color.FromArgb(191, 219, 255)
            ForeColor = Color.FromArgb(21, 66, 139)
            Size = New Size(200, 31)
        End Sub
        Public ReadOnly Property Values As HeaderValues
            Get
                Return _values
            End Get
        End Property
        Public ReadOnly Property StateCommon As PaletteTriple
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteTriple
            Get
                Return _stateNormal
            End Get
        End Property
        Public Property HeaderStyle As HeaderStyle = HeaderStyle.Primary
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Private Sub ApplyPalette()
            ApplyText(Me, _stateCommon.Content, _stateNormal.Content)
            ApplyBack(Me, _stateCommon.Back, _stateNormal.Back)
            Invalidate()
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim x As Integer = 4
            If _values.Image IsNot Nothing Then
                e.Graphics.DrawImage(_values.Image, x, Math.Max(0, (Height - _values.Image.Height) \ 2))
                x += _values.Image.Width + 4
            End If
            Using bold As New Font(Font, FontStyle.Bold)
                Dim sz As Size = TextRenderer.MeasureText(e.Graphics, Text, bold)
                TextRenderer.DrawText(e.Graphics, Text, bold, New Rectangle(x, 0, Math.Max(0, Width - x), Height), ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
                x += sz.Width + 8
            End Using
            If _values.Description <> "" AndAlso x < Width Then
                TextRenderer.DrawText(e.Graphics, _values.Description, Font, New Rectangle(x, 0, Width - x, Height), ForeColor,
                                      TextFormatFlags.VerticalCenter Or TextFormatFlags.Right Or TextFormatFlags.EndEllipsis)
            End If
        End Sub
    End Class

    ''' <summary>
    ''' A bare Control here that draws nothing and cannot be dragged; in Krypton a separator is a
    ''' splitter the user drags to resize the controls beside it.
    ''' </summary>
    Public Class KryptonSeparator
        Inherits Control
        Implements ISupportInitialize
        Public Property SeparatorStyle As SeparatorStyle = SeparatorStyle.LowProfile
        Public Property Orientation As Orientation = Orientation.Vertical
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonButton
        Inherits Button
        Private ReadOnly _values As ButtonValues
        Private ReadOnly _stateCommon As PaletteTriple
        Private ReadOnly _stateNormal As PaletteTriple
        Public Sub New()
            _values = New ButtonValues(Me)
            _stateCommon = New PaletteTriple(AddressOf ApplyPalette)
            _stateNormal = New PaletteTriple(AddressOf ApplyPalette)
            UseVisualStyleBackColor = True
            TextImageRelation = TextImageRelation.ImageBeforeText
        End Sub
        Public ReadOnly Property Values As ButtonValues
            Get
                Return _values
            End Get
        End Property
        Public ReadOnly Property StateCommon As PaletteTriple
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteTriple
            Get
                Return _stateNormal
            End Get
        End Property
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Private Sub ApplyPalette()
            ApplyText(Me, _stateCommon.Content, _stateNormal.Content)
            If Not _stateCommon.Back.Color1.IsEmpty OrElse Not _stateNormal.Back.Color1.IsEmpty Then UseVisualStyleBackColor = False
            ApplyBack(Me, _stateCommon.Back, _stateNormal.Back)
        End Sub
    End Class

    Friend Module LabelStyles
        ''' <summary>
        ''' Only fonts change here, title styles getting a fixed 12-point bold font; other styles
        ''' give Nothing and the setters keep the current font, so NormalControl after BoldControl
        ''' stays bold, while Krypton takes the font from the palette for the current style.
        ''' </summary>
        Friend Function StyleFont(baseFont As Font, style As LabelStyle) As Font
            Select Case style
                Case LabelStyle.BoldControl, LabelStyle.BoldPanel
                    Return New Font(baseFont, FontStyle.Bold)
                Case LabelStyle.ItalicControl, LabelStyle.ItalicPanel
                    Return New Font(baseFont, FontStyle.Italic)
                Case LabelStyle.TitleControl, LabelStyle.TitlePanel
                    Return New Font(baseFont.FontFamily, 12.0!, FontStyle.Bold)
                Case Else
                    Return Nothing
            End Select
        End Function
    End Module

    ''' <summary>Draws Values.ExtraText after the text of a label-like control and counts it in its size.</summary>
    Friend Module ExtraTextPainter
        ''' <summary>
        ''' ExtraText is drawn here in the text's own font and colour; Krypton styles it through the
        ''' LongText palette values.
        ''' </summary>
        Friend Sub Paint(ctrl As Control, values As LabelValues, e As PaintEventArgs)
            If values.ExtraText = "" Then Return
            Dim w As Integer = TextRenderer.MeasureText(e.Graphics, ctrl.Text, ctrl.Font).Width
            e.Graphics.ResetClip()
            TextRenderer.DrawText(e.Graphics, values.ExtraText, ctrl.Font, New Point(w, ctrl.Padding.Top), ctrl.ForeColor)
        End Sub
        Friend Function Grow(sz As Size, ctrl As Control, values As LabelValues) As Size
            If values Is Nothing OrElse values.ExtraText = "" Then Return sz
            Return New Size(sz.Width + TextRenderer.MeasureText(values.ExtraText, ctrl.Font).Width, sz.Height)
        End Function
    End Module

    Public Class KryptonLabel
        Inherits Label
        Private ReadOnly _values As LabelValues
        Private ReadOnly _stateCommon As PaletteContent
        Private ReadOnly _stateNormal As PaletteContent
        Private ReadOnly _stateDisabled As PaletteContent
        Public Sub New()
            _values = New LabelValues(Me)
            _stateCommon = New PaletteContent(AddressOf ApplyPalette)
            _stateNormal = New PaletteContent(AddressOf ApplyPalette)
            ' No callback, so values set on StateDisabled have no effect here; Krypton uses them
            ' while the label is disabled.
            _stateDisabled = New PaletteContent(Nothing)
            AutoSize = True
        End Sub
        Public ReadOnly Property Values As LabelValues
            Get
                Return _values
            End Get
        End Property
        Public ReadOnly Property StateCommon As PaletteContent
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteContent
            Get
                Return _stateNormal
            End Get
        End Property
        Public ReadOnly Property StateDisabled As PaletteContent
            Get
                Return _stateDisabled
            End Get
        End Property
        Private _labelStyle As LabelStyle = LabelStyle.NormalControl
        ''' <summary>Bold, italic and title styles change the font.</summary>
        Public Property LabelStyle As LabelStyle
            Get
                Return _labelStyle
            End Get
            Set(value As LabelStyle)
                _labelStyle = value
                Dim f As Font = StyleFont(Font, value)
                If f IsNot Nothing Then Font = f
            End Set
        End Property
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        ''' <summary>
        ''' Stored only: text is not rotated here for other orientations as in Krypton.
        ''' </summary>
        Public Property Orientation As VisualOrientation = VisualOrientation.Top
        Private Sub ApplyPalette()
            ApplyText(Me, _stateCommon, _stateNormal)
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ExtraTextPainter.Paint(Me, _values, e)
        End Sub
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Return ExtraTextPainter.Grow(MyBase.GetPreferredSize(proposedSize), Me, _values)
        End Function
    End Class

    Public Class KryptonLinkLabel
        Inherits LinkLabel
        Private ReadOnly _values As LabelValues
        Private ReadOnly _stateCommon As PaletteContent
        Private ReadOnly _stateNormal As PaletteContent
        Private ReadOnly _stateDisabled As PaletteContent
        Private ReadOnly _overrideNotVisited As PaletteContent
        Private ReadOnly _overrideVisited As PaletteContent
        Private ReadOnly _overrideFocus As PaletteContent
        Private ReadOnly _overridePressed As PaletteContent
        Private _linkBehavior As KryptonLinkBehavior = KryptonLinkBehavior.AlwaysUnderline
        Public Sub New()
            _values = New LabelValues(Me)
            _stateCommon = New PaletteContent(AddressOf ApplyPalette)
            _stateNormal = New PaletteContent(AddressOf ApplyPalette)
            _stateDisabled = New PaletteContent(Nothing)
            _overrideNotVisited = New PaletteContent(AddressOf ApplyPalette)
            _overrideVisited = New PaletteContent(AddressOf ApplyPalette)
            ' OverrideFocus and OverridePressed get no callback and change nothing here; of
            ' OverrideVisited only ShortText.Color1 is used, as VisitedLinkColor.
            _overrideFocus = New PaletteContent(Nothing)
            _overridePressed = New PaletteContent(Nothing)
            AutoSize = True
        End Sub
        Public ReadOnly Property Values As LabelValues
            Get
                Return _values
            End Get
        End Property
        Public ReadOnly Property StateCommon As PaletteContent
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteContent
            Get
                Return _stateNormal
            End Get
        End Property
        Public ReadOnly Property StateDisabled As PaletteContent
            Get
                Return _stateDisabled
            End Get
        End Property
        Public ReadOnly Property OverrideNotVisited As PaletteContent
            Get
                Return _overrideNotVisited
            End Get
        End Property
        Public ReadOnly Property OverrideVisited As PaletteContent
            Get
                Return _overrideVisited
            End Get
        End Property
        Public ReadOnly Property OverrideFocus As PaletteContent
            Get
                Return _overrideFocus
            End Get
        End Property
        Public ReadOnly Property OverridePressed As PaletteContent
            Get
                Return _overridePressed
            End Get
        End Property
        Private _labelStyle As LabelStyle = LabelStyle.NormalControl
        ''' <summary>Bold, italic and title styles change the font.</summary>
        Public Property LabelStyle As LabelStyle
            Get
                Return _labelStyle
            End Get
            Set(value As LabelStyle)
                _labelStyle = value
                Dim f As Font = StyleFont(Font, value)
                If f IsNot Nothing Then Font = f
            End Set
        End Property
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public Property Orientation As VisualOrientation = VisualOrientation.Top
        Public Shadows Property LinkBehavior As KryptonLinkBehavior
            Get
                Return _linkBehavior
            End Get
            Set(value As KryptonLinkBehavior)
                _linkBehavior = value
                Select Case value
                    Case KryptonLinkBehavior.HoverUnderline
                        MyBase.LinkBehavior = System.Windows.Forms.LinkBehavior.HoverUnderline
                    Case KryptonLinkBehavior.NeverUnderline
                        MyBase.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
                    Case Else
                        MyBase.LinkBehavior = System.Windows.Forms.LinkBehavior.AlwaysUnderline
                End Select
            End Set
        End Property
        Private Sub ApplyPalette()
            ApplyText(Me, _stateCommon, _stateNormal, _overrideNotVisited)
            If Not _overrideVisited.ShortText.Color1.IsEmpty Then VisitedLinkColor = _overrideVisited.ShortText.Color1
        End Sub
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ExtraTextPainter.Paint(Me, _values, e)
        End Sub
        Public Overrides Function GetPreferredSize(proposedSize As Size) As Size
            Return ExtraTextPainter.Grow(MyBase.GetPreferredSize(proposedSize), Me, _values)
        End Function
    End Class

    ''' <summary>
    ''' Values.ExtraText is neither painted nor counted in the size here, unlike Krypton, which
    ''' shows it beside the text.
    ''' </summary>
    Public Class KryptonCheckBox
        Inherits CheckBox
        Private ReadOnly _values As LabelValues
        Private ReadOnly _stateCommon As PaletteContent
        Private ReadOnly _stateNormal As PaletteContent
        Private ReadOnly _stateDisabled As PaletteContent
        Public Sub New()
            _values = New LabelValues(Me)
            _stateCommon = New PaletteContent(AddressOf ApplyPalette)
            _stateNormal = New PaletteContent(AddressOf ApplyPalette)
            _stateDisabled = New PaletteContent(Nothing)
            AutoSize = True
        End Sub
        Public ReadOnly Property Values As LabelValues
            Get
                Return _values
            End Get
        End Property
        Public ReadOnly Property StateCommon As PaletteContent
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteContent
            Get
                Return _stateNormal
            End Get
        End Property
        Public ReadOnly Property StateDisabled As PaletteContent
            Get
                Return _stateDisabled
            End Get
        End Property
        Private _labelStyle As LabelStyle = LabelStyle.NormalControl
        ''' <summary>Bold, italic and title styles change the font.</summary>
        Public Property LabelStyle As LabelStyle
            Get
                Return _labelStyle
            End Get
            Set(value As LabelStyle)
                _labelStyle = value
                Dim f As Font = StyleFont(Font, value)
                If f IsNot Nothing Then Font = f
            End Set
        End Property
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Private Sub ApplyPalette()
            ApplyText(Me, _stateCommon, _stateNormal)
        End Sub
    End Class

    ''' <summary>
    ''' As in KryptonCheckBox, Values.ExtraText is not shown here.
    ''' </summary>
    Public Class KryptonRadioButton
        Inherits RadioButton
        Private ReadOnly _values As LabelValues
        Private ReadOnly _stateCommon As PaletteContent
        Private ReadOnly _stateNormal As PaletteContent
        Private ReadOnly _stateDisabled As PaletteContent
        Public Sub New()
            _values = New LabelValues(Me)
            _stateCommon = New PaletteContent(AddressOf ApplyPalette)
            _stateNormal = New PaletteContent(AddressOf ApplyPalette)
            _stateDisabled = New PaletteContent(Nothing)
            AutoSize = True
        End Sub
        Public ReadOnly Property Values As LabelValues
            Get
                Return _values
            End Get
        End Property
        Public ReadOnly Property StateCommon As PaletteContent
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteContent
            Get
                Return _stateNormal
            End Get
        End Property
        Public ReadOnly Property StateDisabled As PaletteContent
            Get
                Return _stateDisabled
            End Get
        End Property
        Private _labelStyle As LabelStyle = LabelStyle.NormalControl
        ''' <summary>Bold, italic and title styles change the font.</summary>
        Public Property LabelStyle As LabelStyle
            Get
                Return _labelStyle
            End Get
            Set(value As LabelStyle)
                _labelStyle = value
                Dim f As Font = StyleFont(Font, value)
                If f IsNot Nothing Then Font = f
            End Set
        End Property
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Private Sub ApplyPalette()
            ApplyText(Me, _stateCommon, _stateNormal)
        End Sub
    End Class

    Public Class KryptonTextBox
        Inherits TextBox
        Private ReadOnly _stateCommon As PaletteTriple
        Private ReadOnly _stateNormal As PaletteTriple
        Public Sub New()
            _stateCommon = New PaletteTriple(AddressOf ApplyPalette)
            _stateNormal = New PaletteTriple(AddressOf ApplyPalette)
        End Sub
        Public ReadOnly Property StateCommon As PaletteTriple
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteTriple
            Get
                Return _stateNormal
            End Get
        End Property
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public Property InputControlStyle As InputControlStyle = InputControlStyle.Standalone
        Private Sub ApplyPalette()
            ApplyText(Me, _stateCommon.Content, _stateNormal.Content)
            ApplyBack(Me, _stateCommon.Back, _stateNormal.Back)
        End Sub
    End Class

    Public Class KryptonComboBox
        Inherits ComboBox
        Implements ISupportInitialize
        Public Property DropBackStyle As PaletteBackStyle = PaletteBackStyle.ControlClient
        Public Property InputControlStyle As InputControlStyle = InputControlStyle.Standalone
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonNumericUpDown
        Inherits NumericUpDown
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public Property InputControlStyle As InputControlStyle = InputControlStyle.Standalone
    End Class

    Public Class DateTimePickerCloseArgs
        Inherits EventArgs
    End Class

    Public Class KryptonDateTimePicker
        Inherits DateTimePicker
        Private ReadOnly _stateCommon As PaletteTriple
        Public Sub New()
            ' No callback, so values set on StateCommon do not change the picker's look here,
            ' unlike Krypton.
            _stateCommon = New PaletteTriple(Nothing)
        End Sub
        ''' <summary>Raised when the drop-down calendar closes.</summary>
        Public Shadows Event CloseUp As EventHandler(Of DateTimePickerCloseArgs)
        Public ReadOnly Property StateCommon As PaletteTriple
            Get
                Return _stateCommon
            End Get
        End Property
        ''' <summary>
        ''' Stored only: the drop-down calendar's today date and today marker are not set from these
        ''' here, unlike Krypton.
        ''' </summary>
        Public Property CalendarTodayDate As Date = Date.Today
        Public Property CalendarShowToday As Boolean = True
        Public Property PaletteMode As PaletteMode = PaletteMode.Global
        Public Property InputControlStyle As InputControlStyle = InputControlStyle.Standalone
        Protected Overrides Sub OnCloseUp(eventargs As EventArgs)
            MyBase.OnCloseUp(eventargs)
            RaiseEvent CloseUp(Me, New DateTimePickerCloseArgs())
        End Sub
    End Class

    Public Class KryptonDataGridViewComboBoxColumn
        Inherits DataGridViewComboBoxColumn
    End Class

    ''' <summary>A grid column of dates: the cells hold Date values, edited as text.</summary>
    Public Class KryptonDataGridViewDateTimePickerColumn
        Inherits DataGridViewTextBoxColumn
        ''' <summary>
        ''' Cells are edited as plain text here, and Format, CustomFormat and Checked are not
        ''' applied to them, whereas Krypton edits them with a date picker in the chosen format.
        ''' </summary>
        Public Sub New()
            ValueType = GetType(Date)
        End Sub
        Public Property CalendarTodayDate As Date = Date.Today
        Public Property Checked As Boolean
        Public Property Format As DateTimePickerFormat = DateTimePickerFormat.Long
        Public Property CustomFormat As String = ""
    End Class

    ''' <summary>Base of the entries of a KryptonContextMenu (and of the ribbon's application menu).</summary>
    Public MustInherit Class KryptonContextMenuItemBase
        Inherits Component
        Public Property Visible As Boolean = True
    End Class

    Public Class KryptonContextMenuItem
        Inherits KryptonContextMenuItemBase
        Public Event Click As EventHandler
        Public Property Text As String = ""
        Public Property Image As Image
        Public Property Enabled As Boolean = True
        Public Sub PerformClick()
            RaiseEvent Click(Me, EventArgs.Empty)
        End Sub
    End Class

    ''' <summary>A block of items within a KryptonContextMenu.</summary>
    Public Class KryptonContextMenuItems
        Inherits KryptonContextMenuItemBase
        Private ReadOnly _items As New KryptonList(Of KryptonContextMenuItemBase)()
        Public ReadOnly Property Items As KryptonList(Of KryptonContextMenuItemBase)
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class KryptonContextMenu
        Inherits Component
        Private ReadOnly _items As New KryptonList(Of KryptonContextMenuItemBase)()
        Public ReadOnly Property Items As KryptonList(Of KryptonContextMenuItemBase)
            Get
                Return _items
            End Get
        End Property

        ''' <summary>Builds WinForms menu items for the given entries (nested blocks are flattened).</summary>
        Friend Shared Sub Fill(target As ToolStripItemCollection, items As IEnumerable(Of KryptonContextMenuItemBase))
            For Each it As KryptonContextMenuItemBase In items
                If Not it.Visible Then Continue For
                If TypeOf it Is KryptonContextMenuItems Then
                    Fill(target, CType(it, KryptonContextMenuItems).Items)
                ElseIf TypeOf it Is KryptonContextMenuItem Then
                    Dim src As KryptonContextMenuItem = CType(it, KryptonContextMenuItem)
                    Dim mi As New ToolStripMenuItem(src.Text, src.Image)
                    mi.Enabled = src.Enabled
                    AddHandler mi.Click, Sub() src.PerformClick()
                    target.Add(mi)
                End If
            Next
        End Sub

        Public Sub Show(caller As Object, screenPt As Point)
            Dim cms As New ContextMenuStrip()
            Fill(cms.Items, _items)
            cms.Show(screenPt)
        End Sub
    End Class

End Namespace
