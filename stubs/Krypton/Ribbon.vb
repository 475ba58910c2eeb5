' Stand-in for ComponentFactory.Krypton.Ribbon: a plain ribbon. It shows an application-menu button and a strip of
' tabs; the groups of the selected tab show their buttons below the strip (in MinimizedMode in a drop-down under the
' tab that was clicked). A click on a button raises the Click of its KryptonRibbonGroupButton; Visible = False hides
' a tab, group, container or button.
Imports ComponentFactory.Krypton.Toolkit

Namespace ComponentFactory.Krypton.Ribbon

    Friend Module RibbonTree
        ''' <summary>The ribbon that holds an element (walking up the owners), or Nothing.</summary>
        Friend Function FindRibbon(o As Object) As KryptonRibbon
            Do While o IsNot Nothing
                If TypeOf o Is KryptonRibbon Then Return CType(o, KryptonRibbon)
                If TypeOf o Is KryptonRibbonTab Then
                    o = CType(o, KryptonRibbonTab).Owner
                ElseIf TypeOf o Is KryptonRibbonGroup Then
                    o = CType(o, KryptonRibbonGroup).Owner
                ElseIf TypeOf o Is KryptonRibbonGroupItem Then
                    o = CType(o, KryptonRibbonGroupItem).Owner
                Else
                    Return Nothing
                End If
            Loop
            Return Nothing
        End Function

        Friend Sub Changed(o As Object)
            Dim r As KryptonRibbon = FindRibbon(o)
            If r IsNot Nothing Then r.MarkDirty()
        End Sub
    End Module

    ''' <summary>A list of ribbon elements that records its owner in each element.</summary>
    Public Class RibbonList(Of T)
        Inherits KryptonList(Of T)
        Private ReadOnly _owner As Object
        Friend Sub New(owner As Object)
            _owner = owner
            Changed = Sub() RibbonTree.Changed(_owner)
        End Sub
        Friend Overrides Sub OnAdded(item As T)
            Dim o As Object = item
            If TypeOf o Is KryptonRibbonTab Then CType(o, KryptonRibbonTab).Owner = _owner
            If TypeOf o Is KryptonRibbonGroup Then CType(o, KryptonRibbonGroup).Owner = _owner
            If TypeOf o Is KryptonRibbonGroupItem Then CType(o, KryptonRibbonGroupItem).Owner = _owner
        End Sub
    End Class

    Public Class KryptonRibbonTab
        Inherits Component
        Friend Owner As Object
        Private ReadOnly _groups As RibbonList(Of KryptonRibbonGroup)
        Private _text As String = "Tab"
        Private _visible As Boolean = True
        Public Sub New()
            _groups = New RibbonList(Of KryptonRibbonGroup)(Me)
        End Sub
        Public ReadOnly Property Groups As RibbonList(Of KryptonRibbonGroup)
            Get
                Return _groups
            End Get
        End Property
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        ''' <summary>
        ''' Stored only: this stub never displays key tips, whereas the Krypton ribbon shows a tab's
        ''' key tip when the user presses Alt.
        ''' </summary>
        Public Property KeyTip As String = ""
        Public Property Tag As Object
    End Class

    Public Class KryptonRibbonGroup
        Inherits Component
        Friend Owner As Object
        Private ReadOnly _items As RibbonList(Of KryptonRibbonGroupContainer)
        Private _textLine1 As String = ""
        Private _textLine2 As String = ""
        Private _visible As Boolean = True
        Public Sub New()
            _items = New RibbonList(Of KryptonRibbonGroupContainer)(Me)
        End Sub
        Public ReadOnly Property Items As RibbonList(Of KryptonRibbonGroupContainer)
            Get
                Return _items
            End Get
        End Property
        Public Property TextLine1 As String
            Get
                Return _textLine1
            End Get
            Set(value As String)
                _textLine1 = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        Public Property TextLine2 As String
            Get
                Return _textLine2
            End Get
            Set(value As String)
                _textLine2 = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        ''' <summary>
        ''' Stored only: groups here never collapse for lack of width (the area scrolls instead), so
        ''' the image is never shown, unlike Krypton, which shows it on the button that a collapsed
        ''' group turns into.
        ''' </summary>
        Public Property Image As Image
        ''' <summary>
        ''' Stored only: this stub draws no launcher button and offers no event for one, whereas in
        ''' Krypton True puts a small launcher button in the group's caption area.
        ''' </summary>
        Public Property DialogBoxLauncher As Boolean = True
    End Class

    ''' <summary>Base of everything a group holds.</summary>
    Public MustInherit Class KryptonRibbonGroupItem
        Inherits Component
        Friend Owner As Object
        Private _visible As Boolean = True
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        Public Property Tag As Object
    End Class

    ''' <summary>Base of the containers a group holds directly (triples, lines, separators).</summary>
    Public MustInherit Class KryptonRibbonGroupContainer
        Inherits KryptonRibbonGroupItem
    End Class

    Public Class KryptonRibbonGroupTriple
        Inherits KryptonRibbonGroupContainer
        Private ReadOnly _items As RibbonList(Of KryptonRibbonGroupItem)
        Public Sub New()
            _items = New RibbonList(Of KryptonRibbonGroupItem)(Me)
        End Sub
        Public ReadOnly Property Items As RibbonList(Of KryptonRibbonGroupItem)
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class KryptonRibbonGroupLines
        Inherits KryptonRibbonGroupContainer
        Private ReadOnly _items As RibbonList(Of KryptonRibbonGroupItem)
        Public Sub New()
            _items = New RibbonList(Of KryptonRibbonGroupItem)(Me)
        End Sub
        Public ReadOnly Property Items As RibbonList(Of KryptonRibbonGroupItem)
            Get
                Return _items
            End Get
        End Property
    End Class

    Public Class KryptonRibbonGroupSeparator
        Inherits KryptonRibbonGroupContainer
    End Class

    Public Class KryptonRibbonGroupButton
        Inherits KryptonRibbonGroupItem
        Public Event Click As EventHandler
        Private _textLine1 As String = ""
        Private _textLine2 As String = ""
        Private _enabled As Boolean = True
        Public Property TextLine1 As String
            Get
                Return _textLine1
            End Get
            Set(value As String)
                _textLine1 = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        Public Property TextLine2 As String
            Get
                Return _textLine2
            End Get
            Set(value As String)
                _textLine2 = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                RibbonTree.Changed(Me)
            End Set
        End Property
        Public Property ImageSmall As Image
        Public Property ImageLarge As Image
        Public Property ToolTipTitle As String = ""
        Public Property ToolTipBody As String = ""
        Public Property KeyTip As String = ""
        Public Property Checked As Boolean

        Public Sub PerformClick()
            OnClick(EventArgs.Empty)
        End Sub
        Protected Overridable Sub OnClick(e As EventArgs)
            RaiseEvent Click(Me, e)
        End Sub
        Friend ReadOnly Property Caption As String
            Get
                ' The two text lines are joined with a space into one caption, so this stub always
                ' shows a single line of text, while Krypton draws TextLine1 and TextLine2 on
                ' separate lines under a large button's image.
                Return Trim(_textLine1 & " " & _textLine2)
            End Get
        End Property
    End Class

    Public Class RibbonAppButton
        Private ReadOnly _items As New KryptonList(Of KryptonContextMenuItemBase)()
        Public ReadOnly Property AppButtonMenuItems As KryptonList(Of KryptonContextMenuItemBase)
            Get
                Return _items
            End Get
        End Property
        ''' <summary>
        ''' This stub draws a plain flat button showing only AppButtonText, tinted by
        ''' AppButtonBaseColorLight when that is set; AppButtonBaseColorDark and AppButtonImage
        ''' change nothing. Krypton instead draws its application button from both base colors and
        ''' the image.
        ''' </summary>
        Public Property AppButtonBaseColorDark As Color = Color.Empty
        Public Property AppButtonBaseColorLight As Color = Color.Empty
        Public Property AppButtonText As String = "Menu"
        Public Property AppButtonImage As Image
    End Class

    ''' <summary>
    ''' TextFont is the only member this stub reads, and only for the tab captions; the separator
    ''' colors and RibbonShape change nothing, unlike Krypton, which draws the ribbon with them.
    ''' </summary>
    Public Class PaletteRibbonGeneral
        Public Property GroupSeparatorDark As Color = Color.Empty
        Public Property RibbonShape As PaletteRibbonShape = PaletteRibbonShape.Office2007
        Public Property TabSeparatorColor As Color = Color.Empty
        Public Property TextFont As Font
    End Class

    ''' <summary>
    ''' This stub never reads these colors: the strip and group area keep fixed colors set in the
    ''' ribbon's constructor, whereas Krypton paints tabs and group borders with them.
    ''' </summary>
    Public Class PaletteRibbonBack
        Public Property BackColor1 As Color = Color.Empty
        Public Property BackColor2 As Color = Color.Empty
    End Class

    Public Class PaletteRibbon
        Private ReadOnly _general As New PaletteRibbonGeneral()
        Private ReadOnly _tab As New PaletteRibbonBack()
        Private ReadOnly _groupBorder As New PaletteRibbonBack()
        Public ReadOnly Property RibbonGeneral As PaletteRibbonGeneral
            Get
                Return _general
            End Get
        End Property
        Public ReadOnly Property RibbonTab As PaletteRibbonBack
            Get
                Return _tab
            End Get
        End Property
        Public ReadOnly Property RibbonGroupNormalBorder As PaletteRibbonBack
            Get
                Return _groupBorder
            End Get
        End Property
    End Class

    ''' <summary>The ribbon: docked at the top of its form.</summary>
    Public Class KryptonRibbon
        Inherits Control
        Implements ISupportInitialize

        Private Const StripHeight As Integer = 26
        Private Const AreaHeight As Integer = 100

        Private ReadOnly _tabs As RibbonList(Of KryptonRibbonTab)
        Private ReadOnly _appButton As New RibbonAppButton()
        Private ReadOnly _stateCommon As New PaletteRibbon()
        Private ReadOnly _stateNormal As New PaletteRibbon()
        Private ReadOnly _strip As New FlowLayoutPanel()
        Private ReadOnly _area As New FlowLayoutPanel()
        Private ReadOnly _tips As New ToolTip()
        Private _selectedTab As KryptonRibbonTab
        Private _minimized As Boolean
        Private _dirty As Boolean = True
        Private _rebuildPosted As Boolean
        Private _popup As ToolStripDropDown

        Public Event SelectedTabChanged As EventHandler

        Public Sub New()
            _tabs = New RibbonList(Of KryptonRibbonTab)(Me)
            _strip.Dock = DockStyle.Top
            _strip.Height = StripHeight
            _strip.WrapContents = False
            _strip.Padding = New Padding(0)
            _strip.BackColor = Color.FromArgb(191, 219, 255)
            _area.Dock = DockStyle.Fill
            _area.WrapContents = False
            _area.AutoScroll = True
            _area.BackColor = Color.FromArgb(227, 239, 255)
            Controls.Add(_area)
            Controls.Add(_strip)
            Dock = DockStyle.Top
            Height = StripHeight + AreaHeight
        End Sub

        Public ReadOnly Property RibbonTabs As RibbonList(Of KryptonRibbonTab)
            Get
                Return _tabs
            End Get
        End Property
        Public ReadOnly Property RibbonAppButton As RibbonAppButton
            Get
                Return _appButton
            End Get
        End Property
        Public ReadOnly Property StateCommon As PaletteRibbon
            Get
                Return _stateCommon
            End Get
        End Property
        Public ReadOnly Property StateNormal As PaletteRibbon
            Get
                Return _stateNormal
            End Get
        End Property
        ''' <summary>
        ''' InDesignHelperMode and PaletteMode are only stored and change nothing here. In Krypton,
        ''' PaletteMode picks the palette the ribbon is drawn with.
        ''' </summary>
        Public Property InDesignHelperMode As Boolean
        Public Property PaletteMode As PaletteMode = PaletteMode.Global

        ''' <summary>True shows only the tab strip; a click on a tab drops its groups down.</summary>
        Public Property MinimizedMode As Boolean
            Get
                Return _minimized
            End Get
            Set(value As Boolean)
                _minimized = value
                _area.Visible = Not value
                Height = StripHeight + If(value, 0, AreaHeight)
                MarkDirty()
            End Set
        End Property

        Public Property SelectedTab As KryptonRibbonTab
            Get
                Return _selectedTab
            End Get
            Set(value As KryptonRibbonTab)
                If value Is _selectedTab Then Return
                _selectedTab = value
                MarkDirty()
                ' A selection made while the designer code builds the form (before the control exists) raises nothing.
                If IsHandleCreated Then RaiseEvent SelectedTabChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Friend Sub MarkDirty()
            _dirty = True
            If _rebuildPosted OrElse Not IsHandleCreated Then Return
            _rebuildPosted = True
            BeginInvoke(New MethodInvoker(AddressOf Rebuild))
        End Sub

        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            Rebuild()
        End Sub

        Private Sub Rebuild()
            _rebuildPosted = False
            If Not _dirty Then Return
            _dirty = False
            If _selectedTab IsNot Nothing AndAlso (Not _selectedTab.Visible OrElse Not _tabs.Contains(_selectedTab)) Then _selectedTab = Nothing
            If _selectedTab Is Nothing Then
                For Each t As KryptonRibbonTab In _tabs
                    If t.Visible Then
                        SelectedTab = t
                        Exit For
                    End If
                Next
            End If
            BuildStrip()
            If Not _minimized Then
                ClearControls(_area.Controls)
                BuildGroups(_area, _selectedTab)
            End If
        End Sub

        Private Shared Sub ClearControls(cc As Control.ControlCollection)
            Dim old As New List(Of Control)()
            For Each c As Control In cc
                old.Add(c)
            Next
            cc.Clear()
            For Each c As Control In old
                c.Dispose()
            Next
        End Sub

        Private Sub BuildStrip()
            _strip.SuspendLayout()
            ClearControls(_strip.Controls)
            Dim app As New Button()
            app.Text = _appButton.AppButtonText
            app.AutoSize = True
            app.FlatStyle = FlatStyle.Flat
            app.Height = StripHeight - 2
            app.Margin = New Padding(1)
            If Not _appButton.AppButtonBaseColorLight.IsEmpty Then app.BackColor = _appButton.AppButtonBaseColorLight
            AddHandler app.Click, Sub() ShowAppMenu(app)
            _strip.Controls.Add(app)
            For Each t As KryptonRibbonTab In _tabs
                If Not t.Visible Then Continue For
                Dim tab As RibbonTabButton = New RibbonTabButton(t)
                tab.Text = t.Text
                tab.AutoSize = True
                tab.FlatStyle = FlatStyle.Flat
                tab.FlatAppearance.BorderSize = If(t Is _selectedTab, 1, 0)
                tab.Height = StripHeight - 2
                tab.Margin = New Padding(1)
                If _stateCommon.RibbonGeneral.TextFont IsNot Nothing Then tab.Font = _stateCommon.RibbonGeneral.TextFont
                tab.BackColor = If(t Is _selectedTab, Color.White, _strip.BackColor)
                AddHandler tab.Click, AddressOf TabClicked
                _strip.Controls.Add(tab)
            Next
            _strip.ResumeLayout()
        End Sub

        Private Class RibbonTabButton
            Inherits Button
            Friend ReadOnly Tab As KryptonRibbonTab
            Friend Sub New(tab As KryptonRibbonTab)
                Me.Tab = tab
            End Sub
        End Class

        Private Sub TabClicked(sender As Object, e As EventArgs)
            Dim b As RibbonTabButton = CType(sender, RibbonTabButton)
            SelectedTab = b.Tab
            If _dirty Then Rebuild()
            If _minimized Then
                For Each c As Control In _strip.Controls
                    If TypeOf c Is RibbonTabButton AndAlso CType(c, RibbonTabButton).Tab Is b.Tab Then
                        ShowPopup(c)
                        Exit For
                    End If
                Next
            End If
        End Sub

        Private Sub ShowAppMenu(anchor As Control)
            Dim cms As New ContextMenuStrip()
            KryptonContextMenu.Fill(cms.Items, _appButton.AppButtonMenuItems)
            If cms.Items.Count = 0 Then Return
            cms.Show(anchor, New Point(0, anchor.Height))
        End Sub

        ''' <summary>MinimizedMode: shows the groups of the selected tab in a drop-down under the tab.</summary>
        Private Sub ShowPopup(anchor As Control)
            If _popup IsNot Nothing Then
                _popup.Close()
                _popup.Dispose()
                _popup = Nothing
            End If
            ' Every visible group, left to right, wrapping into rows as wide as the ribbon. The sizes are set here:
            ' under Mono the drop-down's control host does not size an AutoSize control to its contents.
            Dim host As New FlowLayoutPanel()
            host.WrapContents = True
            host.BackColor = _area.BackColor
            host.Font = Font
            host.Size = New Size(Math.Max(200, Width), AreaHeight)
            BuildGroups(host, _selectedTab)
            host.PerformLayout()
            Dim w As Integer = 0
            Dim h As Integer = 0
            For Each c As Control In host.Controls
                w = Math.Max(w, c.Right + c.Margin.Right)
                h = Math.Max(h, c.Bottom + c.Margin.Bottom)
            Next
            host.Size = New Size(Math.Max(w, 40), Math.Max(h, 20))
            _popup = New ToolStripDropDown()
            _popup.Padding = New Padding(0)
            _popup.Font = Font
            Dim ch As New ToolStripControlHost(host)
            ch.Margin = New Padding(0)
            ch.Padding = New Padding(0)
            ch.AutoSize = False
            ch.Size = host.Size
            ch.Font = Font
            _popup.Items.Add(ch)
            Dim p As Point = PointToScreen(New Point(0, StripHeight))
            _popup.Show(p)
        End Sub

        Private Sub ClosePopup()
            If _popup IsNot Nothing Then _popup.Close()
        End Sub

        Private Sub BuildGroups(target As FlowLayoutPanel, tab As KryptonRibbonTab)
            target.SuspendLayout()
            If tab IsNot Nothing Then
                For Each g As KryptonRibbonGroup In tab.Groups
                    If Not g.Visible Then Continue For
                    Dim gp As New Panel()
                    gp.Height = AreaHeight - 6
                    gp.Margin = New Padding(2)
                    gp.BorderStyle = BorderStyle.FixedSingle
                    target.Controls.Add(gp)
                    Dim cap As New Label()
                    cap.Text = Trim(g.TextLine1 & " " & g.TextLine2)
                    cap.Dock = DockStyle.Bottom
                    cap.Height = 15
                    cap.TextAlign = ContentAlignment.MiddleCenter
                    Dim body As New FlowLayoutPanel()
                    body.Dock = DockStyle.Fill
                    body.WrapContents = False
                    body.AutoSize = True
                    body.AutoSizeMode = AutoSizeMode.GrowAndShrink
                    gp.Controls.Add(body)
                    gp.Controls.Add(cap)
                    For Each cont As KryptonRibbonGroupContainer In g.Items
                        If Not cont.Visible Then Continue For
                        Dim col As Control = BuildContainer(cont)
                        If col IsNot Nothing Then body.Controls.Add(col)
                    Next
                    ' As wide as the laid-out buttons (under Mono the body's PreferredSize counts a column of lines twice).
                    body.PerformLayout()
                    Dim w As Integer = TextRenderer.MeasureText(cap.Text, cap.Font).Width + 8
                    For Each c As Control In body.Controls
                        w = Math.Max(w, c.Right + c.Margin.Right)
                    Next
                    gp.Width = w + 4
                Next
            End If
            target.ResumeLayout()
        End Sub

        Private Function BuildContainer(cont As KryptonRibbonGroupContainer) As Control
            If TypeOf cont Is KryptonRibbonGroupSeparator Then
                Dim sep As New Label()
                sep.Width = 2
                sep.Height = AreaHeight - 30
                sep.BorderStyle = BorderStyle.Fixed3D
                sep.Margin = New Padding(3, 2, 3, 2)
                Return sep
            End If
            Dim items As IList(Of KryptonRibbonGroupItem) = Nothing
            Dim triple As Boolean = TypeOf cont Is KryptonRibbonGroupTriple
            If triple Then
                items = CType(cont, KryptonRibbonGroupTriple).Items
            ElseIf TypeOf cont Is KryptonRibbonGroupLines Then
                items = CType(cont, KryptonRibbonGroupLines).Items
            End If
            If items Is Nothing Then Return Nothing
            Dim shown As New List(Of KryptonRibbonGroupButton)()
            For Each it As KryptonRibbonGroupItem In items
                If it.Visible AndAlso TypeOf it Is KryptonRibbonGroupButton Then shown.Add(CType(it, KryptonRibbonGroupButton))
            Next
            If shown.Count = 0 Then Return Nothing
            ' A triple shows its buttons large side by side, lines show them small in columns of three.
            Dim col As New FlowLayoutPanel()
            col.FlowDirection = If(triple, FlowDirection.LeftToRight, FlowDirection.TopDown)
            col.WrapContents = Not triple
            col.AutoSize = True
            col.AutoSizeMode = AutoSizeMode.GrowAndShrink
            col.MaximumSize = New Size(0, AreaHeight - 22)
            col.Margin = New Padding(1)
            For Each rb As KryptonRibbonGroupButton In shown
                col.Controls.Add(BuildButton(rb, triple))
            Next
            Return col
        End Function

        Private Function BuildButton(rb As KryptonRibbonGroupButton, large As Boolean) As Button
            Dim b As New Button()
            b.Text = rb.Caption
            b.FlatStyle = FlatStyle.Flat
            b.FlatAppearance.BorderSize = 0
            b.Enabled = rb.Enabled
            b.Margin = New Padding(1)
            b.AutoSize = True
            b.AutoSizeMode = AutoSizeMode.GrowAndShrink
            If large Then
                b.Image = If(rb.ImageLarge, rb.ImageSmall)
                b.TextImageRelation = TextImageRelation.ImageAboveText
                b.MinimumSize = New Size(50, AreaHeight - 24)
                b.MaximumSize = New Size(110, AreaHeight - 24)
            Else
                b.Image = If(rb.ImageSmall, ScaledSmall(rb.ImageLarge))
                b.TextImageRelation = TextImageRelation.ImageBeforeText
                b.ImageAlign = ContentAlignment.MiddleLeft
                b.TextAlign = ContentAlignment.MiddleLeft
                b.Height = 24
            End If
            Dim tip As String = Trim(rb.ToolTipTitle & If(rb.ToolTipBody <> "", vbCrLf & rb.ToolTipBody, ""))
            If tip <> "" Then _tips.SetToolTip(b, tip)
            AddHandler b.Click, Sub()
                                    ClosePopup()
                                    rb.PerformClick()
                                End Sub
            Return b
        End Function

        Private Shared Function ScaledSmall(img As Image) As Image
            If img Is Nothing Then Return Nothing
            Return New Bitmap(img, New Size(16, 16))
        End Function

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
