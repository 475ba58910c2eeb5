' Stand-in for ComponentFactory.Krypton.Navigator: a navigator shows a bar with one button per visible page and the
' selected page below it; a click on a page's button selects it and raises SelectedPageChanged.
Imports ComponentFactory.Krypton.Toolkit
Imports ComponentFactory.Krypton.Ribbon

Namespace ComponentFactory.Krypton.Navigator

    Public Enum NavigatorMode
        BarTabGroup
        BarTabOnly
        BarCheckButtonGroupOutside
        BarCheckButtonGroupInside
        BarCheckButtonOnly
        HeaderBarCheckButtonGroup
        HeaderBarCheckButtonOnly
        Panel
        Group
    End Enum

    Public Enum ButtonDisplay
        Hide
        ShowDisabled
        ShowEnabled
        Logic
    End Enum

    Public Enum ButtonDisplayLogic
        None
        Context
        NextPrevious
        ContextNextPrevious
    End Enum

    Public Enum CloseButtonAction
        None
        RemovePage
        RemovePageAndDispose
        HidePage
    End Enum

    Public Enum BarItemSizing
        Individual
        SameHeight
        SameWidth
        SameWidthAndHeight
    End Enum

    ''' <summary>
    ''' These settings are only stored in this stub, which puts no close, context or next/previous
    ''' buttons on the bar; Krypton shows those buttons and acts on them as set.
    ''' </summary>
    Public Class NavigatorButton
        Public Property ButtonDisplayLogic As ButtonDisplayLogic = ButtonDisplayLogic.Context
        Public Property CloseButtonAction As CloseButtonAction = CloseButtonAction.RemovePageAndDispose
        Public Property CloseButtonDisplay As ButtonDisplay = ButtonDisplay.Logic
    End Class

    ''' <summary>
    ''' Only stored in this stub; each page button here sizes itself to its own text and image,
    ''' whatever ItemSizing says.
    ''' </summary>
    Public Class NavigatorBar
        Public Property ItemSizing As BarItemSizing = BarItemSizing.SameHeight
    End Class

    ''' <summary>
    ''' Only stored in this stub; no group border or group back is drawn from these styles, while
    ''' Krypton draws them around the navigator in its group modes.
    ''' </summary>
    Public Class NavigatorGroup
        Public Property GroupBorderStyle As PaletteBorderStyle = PaletteBorderStyle.ControlGroupBox
        Public Property GroupBackStyle As PaletteBackStyle = PaletteBackStyle.ControlGroupBox
    End Class

    ''' <summary>
    ''' Only stored in this stub, which shows no tooltips for pages or button specs, unlike Krypton.
    ''' </summary>
    Public Class NavigatorToolTips
        Public Property AllowPageToolTips As Boolean
        Public Property AllowButtonSpecToolTips As Boolean
    End Class

    Public Class PaletteHeaderGroup
        Private ReadOnly _primary As New PaletteTriple(Nothing)
        Private ReadOnly _bar As New PaletteTriple(Nothing)
        Public ReadOnly Property HeaderPrimary As PaletteTriple
            Get
                Return _primary
            End Get
        End Property
        Public ReadOnly Property HeaderBar As PaletteTriple
            Get
                Return _bar
            End Get
        End Property
    End Class

    ''' <summary>State of a navigator or page: Tab colours and font go to the page's button, Page/Panel colour to the page.</summary>
    Public Class PaletteNavigatorState
        Private ReadOnly _headerGroup As New PaletteHeaderGroup()
        Private ReadOnly _ribbonGeneral As New PaletteRibbonGeneral()
        Private ReadOnly _separator As New PaletteTriple(Nothing)
        Private ReadOnly _tab As PaletteTriple
        Private ReadOnly _page As PaletteBack
        Private ReadOnly _panel As PaletteBack
        Friend Sub New(changed As Action)
            _tab = New PaletteTriple(changed)
            _page = New PaletteBack(changed)
            _panel = New PaletteBack(changed)
        End Sub
        Public ReadOnly Property HeaderGroup As PaletteHeaderGroup
            Get
                Return _headerGroup
            End Get
        End Property
        Public ReadOnly Property RibbonGeneral As PaletteRibbonGeneral
            Get
                Return _ribbonGeneral
            End Get
        End Property
        Public ReadOnly Property Separator As PaletteTriple
            Get
                Return _separator
            End Get
        End Property
        Public ReadOnly Property Tab As PaletteTriple
            Get
                Return _tab
            End Get
        End Property
        Public ReadOnly Property Page As PaletteBack
            Get
                Return _page
            End Get
        End Property
        Public ReadOnly Property Panel As PaletteBack
            Get
                Return _panel
            End Get
        End Property
    End Class

    ''' <summary>A page: Text is its button's caption; Visible = False takes its button off the bar.</summary>
    Public Class KryptonPage
        Inherits Panel
        Implements ISupportInitialize
        Friend Owner As KryptonNavigator
        Private _visible As Boolean = True
        Private ReadOnly _stateCommon As PaletteNavigatorState
        Private ReadOnly _stateNormal As PaletteNavigatorState
        Public Sub New()
            _stateCommon = New PaletteNavigatorState(AddressOf ApplyPalette)
            _stateNormal = New PaletteNavigatorState(AddressOf ApplyPalette)
        End Sub
        Public Sub New(text As String, imageSmall As Image, uniqueName As String)
            Me.New()
            Me.Text = text
            Me.ImageSmall = imageSmall
            Me.UniqueName = uniqueName
        End Sub
        Public Shadows Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                If value = _visible Then Return
                _visible = value
                LastVisibleSet = value
                If Owner IsNot Nothing Then Owner.PageVisibleChanged(Me) Else MyBase.Visible = value
            End Set
        End Property
        Public ReadOnly Property StateCommon As PaletteNavigatorState
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteNavigatorState
            Get
                Return _stateNormal
            End Get
        End Property
        Public Property AutoHiddenSlideSize As Size = New Size(200, 200)
        Public Property Flags As Integer
        Public Property LastVisibleSet As Boolean = True
        Public Property UniqueName As String = ""
        Public Property TextTitle As String = ""
        Public Property TextDescription As String = ""
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipBody As String = ""
        Public Property ToolTipStyle As LabelStyle = LabelStyle.ToolTip
        Public Property ImageSmall As Image
        Public Property ImageMedium As Image
        Public Property ImageLarge As Image
        Friend ReadOnly Property TabColor As Color
            Get
                If Not _stateNormal.Tab.Content.ShortText.Color1.IsEmpty Then Return _stateNormal.Tab.Content.ShortText.Color1
                Return _stateCommon.Tab.Content.ShortText.Color1
            End Get
        End Property
        Friend ReadOnly Property TabFont As Font
            Get
                If _stateNormal.Tab.Content.ShortText.Font IsNot Nothing Then Return _stateNormal.Tab.Content.ShortText.Font
                Return _stateCommon.Tab.Content.ShortText.Font
            End Get
        End Property
        Private Sub ApplyPalette()
            ApplyBack(Me, _stateCommon.Page, _stateCommon.Panel, _stateNormal.Page, _stateNormal.Panel)
            If Owner IsNot Nothing Then Owner.RefreshBar()
        End Sub
        Protected Overrides Sub OnTextChanged(e As EventArgs)
            MyBase.OnTextChanged(e)
            If Owner IsNot Nothing Then Owner.RefreshBar()
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class KryptonPageCollection
        Inherits KryptonList(Of KryptonPage)
        Private ReadOnly _owner As KryptonNavigator
        Friend Sub New(owner As KryptonNavigator)
            _owner = owner
        End Sub
        Friend Overrides Sub OnAdded(item As KryptonPage)
            _owner.PageAdded(item)
        End Sub
        Friend Overrides Sub OnRemoved(item As KryptonPage)
            _owner.PageRemoved(item)
        End Sub
    End Class

    Public Class KryptonNavigator
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _pages As KryptonPageCollection
        Private ReadOnly _bar As New FlowLayoutPanel()
        Private ReadOnly _client As New Panel()
        Private ReadOnly _button As New NavigatorButton()
        Private ReadOnly _barSettings As New NavigatorBar()
        Private ReadOnly _group As New NavigatorGroup()
        Private ReadOnly _toolTips As New NavigatorToolTips()
        Private ReadOnly _stateCommon As PaletteNavigatorState
        Private ReadOnly _stateNormal As PaletteNavigatorState
        Private _selected As KryptonPage
        Private _initializing As Boolean

        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            _pages = New KryptonPageCollection(Me)
            _stateCommon = New PaletteNavigatorState(AddressOf RefreshBar)
            _stateNormal = New PaletteNavigatorState(AddressOf RefreshBar)
            _bar.WrapContents = False
            _bar.BackColor = Color.FromArgb(191, 219, 255)
            Controls.Add(_client)
            Controls.Add(_bar)
            Size = New Size(250, 150)
        End Sub

        Private Const BarHeight As Integer = 26

        ' The bar, the client area and the pages are sized at once (not by docking) whenever the navigator's size
        ' changes, so the designer code sets the pages' children against the pages' real size.
        Protected Overrides Sub OnSizeChanged(e As EventArgs)
            MyBase.OnSizeChanged(e)
            _bar.SetBounds(0, 0, Width, BarHeight)
            _client.SetBounds(0, BarHeight, Width, Math.Max(0, Height - BarHeight))
            For Each p As KryptonPage In _pages
                FitPage(p)
            Next
        End Sub

        Private Sub FitPage(p As KryptonPage)
            p.SetBounds(0, 0, _client.ClientSize.Width, _client.ClientSize.Height)
        End Sub

        Public ReadOnly Property Pages As KryptonPageCollection
            Get
                Return _pages
            End Get
        End Property
        Public ReadOnly Property Button As NavigatorButton
            Get
                Return _button
            End Get
        End Property
        Public ReadOnly Property Bar As NavigatorBar
            Get
                Return _barSettings
            End Get
        End Property
        Public ReadOnly Property Group As NavigatorGroup
            Get
                Return _group
            End Get
        End Property
        Public ReadOnly Property ToolTips As NavigatorToolTips
            Get
                Return _toolTips
            End Get
        End Property
        Public ReadOnly Property StateCommon As PaletteNavigatorState
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteNavigatorState
            Get
                Return _stateNormal
            End Get
        End Property
        ''' <summary>
        ''' Only stored in this stub: the bar of page buttons is shown in every mode, while Krypton
        ''' lays the navigator out by its mode, with no bar in Panel mode, for example.
        ''' </summary>
        Public Property NavigatorMode As NavigatorMode = NavigatorMode.BarTabGroup
        Public Property PageBackStyle As PaletteBackStyle = PaletteBackStyle.ControlClient
        ''' <summary>
        ''' Only stored in this stub; no palette is applied. Only the colours and fonts set on the
        ''' states take effect, while Krypton draws the navigator from the chosen palette.
        ''' </summary>
        Public Property PaletteMode As PaletteMode = PaletteMode.Global

        Public Property SelectedPage As KryptonPage
            Get
                Return _selected
            End Get
            Set(value As KryptonPage)
                If value IsNot Nothing AndAlso (Not _pages.Contains(value) OrElse Not value.Visible) Then Return
                SelectPage(value)
            End Set
        End Property

        Public Property SelectedIndex As Integer
            Get
                If _selected Is Nothing Then Return -1
                Return _pages.IndexOf(_selected)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < _pages.Count Then SelectedPage = _pages(value)
            End Set
        End Property

        Private Sub SelectPage(page As KryptonPage)
            If page Is _selected Then Return
            _selected = page
            For Each p As KryptonPage In _pages
                SetShown(p, p Is page)
            Next
            RefreshBar()
            ' Selections made while the designer code builds the form (before the control exists) raise nothing.
            If IsHandleCreated AndAlso Not _initializing Then RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
        End Sub

        Private Shared Sub SetShown(p As KryptonPage, shown As Boolean)
            Dim c As Control = p
            c.Visible = shown
        End Sub

        ''' <summary>Selects the first visible page when none (or an invisible or removed one) is selected.</summary>
        Private Sub EnsureSelection()
            If _selected IsNot Nothing AndAlso _selected.Visible AndAlso _pages.Contains(_selected) Then Return
            Dim pick As KryptonPage = Nothing
            For Each p As KryptonPage In _pages
                If p.Visible Then
                    pick = p
                    Exit For
                End If
            Next
            If pick Is Nothing AndAlso _selected IsNot Nothing Then
                _selected = Nothing
                RefreshBar()
            Else
                SelectPage(pick)
            End If
        End Sub

        Friend Sub PageAdded(page As KryptonPage)
            page.Owner = Me
            FitPage(page)
            SetShown(page, False)
            _client.Controls.Add(page)
            EnsureSelection()
            RefreshBar()
        End Sub

        Friend Sub PageRemoved(page As KryptonPage)
            page.Owner = Nothing
            _client.Controls.Remove(page)
            EnsureSelection()
            RefreshBar()
        End Sub

        Friend Sub PageVisibleChanged(page As KryptonPage)
            If Not page.Visible Then SetShown(page, False)
            EnsureSelection()
            RefreshBar()
        End Sub

        Friend Sub RefreshBar()
            _bar.SuspendLayout()
            Dim old As New List(Of Control)()
            For Each c As Control In _bar.Controls
                old.Add(c)
            Next
            _bar.Controls.Clear()
            For Each c As Control In old
                c.Dispose()
            Next
            Dim tabFont As Font = If(_stateNormal.Tab.Content.ShortText.Font, _stateCommon.Tab.Content.ShortText.Font)
            For Each p As KryptonPage In _pages
                If Not p.Visible Then Continue For
                ' Each page gets a flat WinForms button here instead of a Krypton-drawn tab. Only
                ' the page's Text, its ImageSmall, and the ShortText colour and font of the Tab
                ' states carry over, so the Back and Border of the states show nothing on it.
                Dim b As New PageButton()
                b.Text = p.Text
                b.AutoSize = True
                b.FlatStyle = FlatStyle.Flat
                b.FlatAppearance.BorderSize = If(p Is _selected, 1, 0)
                b.Height = 24
                b.Margin = New Padding(1)
                b.BackColor = If(p Is _selected, Color.White, _bar.BackColor)
                If p.TabFont IsNot Nothing Then
                    b.Font = p.TabFont
                ElseIf tabFont IsNot Nothing Then
                    b.Font = tabFont
                End If
                If Not p.TabColor.IsEmpty Then b.ForeColor = p.TabColor
                If p.ImageSmall IsNot Nothing Then
                    b.Image = p.ImageSmall
                    b.TextImageRelation = TextImageRelation.ImageBeforeText
                End If
                Dim target As KryptonPage = p
                AddHandler b.Click, Sub() PageClicked(target)
                _bar.Controls.Add(b)
            Next
            _bar.ResumeLayout()
        End Sub

        ''' <summary>A page's button on the bar: it takes no focus, so a click moves the focus into the page.</summary>
        Private Class PageButton
            Inherits System.Windows.Forms.Button
            Public Sub New()
                SetStyle(ControlStyles.Selectable, False)
            End Sub
        End Class

        Private Sub PageClicked(page As KryptonPage)
            SelectedPage = page
            If _selected Is page AndAlso Not page.ContainsFocus Then page.SelectNextControl(Nothing, True, True, True, False)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _initializing = False
        End Sub
    End Class

End Namespace
