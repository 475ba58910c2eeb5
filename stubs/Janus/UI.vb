' Stand-in for Janus.Windows.UI (Janus.Windows.UI.dll: shared style types, UI.Tab and UI.Dock), which
' no package registry serves. Only the members FreightUI uses are here.

Namespace Janus.Windows.UI

    Public Enum TriState
        Empty = 0
        [False] = 1
        [True] = 2
    End Enum

    Public Enum InheritableBoolean
        [Default] = 0
        [True] = 1
        [False] = 2
    End Enum

    ''' <summary>Colours and font style of a part of a control; BackColor is passed on to the part when it has one.</summary>
    Public Class FormatStyle
        Private ReadOnly applyBackColor As Action(Of Color)
        Private backColorValue As Color = Color.Empty

        Public Sub New()
        End Sub

        Friend Sub New(ByVal applyBackColor As Action(Of Color))
            Me.applyBackColor = applyBackColor
        End Sub

        Public Property BackColor As Color
            Get
                Return backColorValue
            End Get
            Set(ByVal value As Color)
                backColorValue = value
                If applyBackColor IsNot Nothing Then applyBackColor(value)
            End Set
        End Property

        ''' <summary>
        ''' ForeColor, FontBold and BackgroundImage are stored, but no control here reads them, so
        ''' they change nothing on screen, unlike Janus, where they style the part.
        ''' </summary>
        Public Property ForeColor As Color = Color.Empty
        Public Property FontBold As TriState = TriState.Empty
        Public Property BackgroundImage As Image
    End Class

    ''' <summary>The styles of tabs: normal and selected.</summary>
    Public Class TabStateStyles
        Public ReadOnly Property FormatStyle As New FormatStyle()
        Public ReadOnly Property SelectedFormatStyle As New FormatStyle()
    End Class

End Namespace

Namespace Janus.Windows.UI.Tab

    Public Enum TabVisualStyle
        Office2003 = 1
        OneNote2003 = 2
    End Enum

    Public Class TabEventArgs
        Inherits EventArgs

        Public Sub New(ByVal page As UITabPage)
            Me.Page = page
        End Sub

        Public ReadOnly Property Page As UITabPage
    End Class

    ''' <summary>A TabControl holding UITabPages; raises SelectedTabChanged when another page is chosen.</summary>
    Public Class UITab
        Inherits TabControl
        Implements ISupportInitialize

        Public Event SelectedTabChanged As EventHandler(Of TabEventArgs)

        Public Sub New()
            MyBase.New()
            TabPages = New UITabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As UITabPageCollection
        ''' <summary>
        ''' VisualStyle and TabsStateStyles are never read, so the tabs keep the plain TabControl
        ''' look, where Janus draws them in the chosen style and colours.
        ''' </summary>
        Public Property VisualStyle As TabVisualStyle
        Public ReadOnly Property TabsStateStyles As New Janus.Windows.UI.TabStateStyles()

        Public Shadows Property SelectedTab As UITabPage
            Get
                Return TryCast(MyBase.SelectedTab, UITabPage)
            End Get
            Set(ByVal value As UITabPage)
                MyBase.SelectedTab = value
            End Set
        End Property

        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            RaiseEvent SelectedTabChanged(Me, New TabEventArgs(SelectedTab))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Friend ReadOnly Property BasePages As TabPageCollection
            Get
                Return MyBase.TabPages
            End Get
        End Property
    End Class

    ''' <summary>The pages of a UITab; a page already on the tab is not added twice.</summary>
    Public Class UITabPageCollection
        Implements IEnumerable

        Private ReadOnly owner As UITab

        Friend Sub New(ByVal owner As UITab)
            Me.owner = owner
        End Sub

        Public Sub Add(ByVal page As UITabPage)
            page.OwnerTab = owner
            If page.TabVisible AndAlso Not owner.BasePages.Contains(page) Then owner.BasePages.Add(page)
        End Sub

        Public Sub AddRange(ByVal pages() As UITabPage)
            For Each p As UITabPage In pages
                Add(p)
            Next
        End Sub

        Public Sub Remove(ByVal page As UITabPage)
            owner.BasePages.Remove(page)
        End Sub

        ''' <summary>
        ''' Counts only the pages shown on the tab: a page with TabVisible = False is taken out of
        ''' the underlying TabPages, so it is missing from Count, the indexer and enumeration, while
        ''' Janus keeps hidden pages in the collection.
        ''' </summary>
        Public ReadOnly Property Count As Integer
            Get
                Return owner.BasePages.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UITabPage
            Get
                Return TryCast(owner.BasePages(index), UITabPage)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return owner.BasePages.GetEnumerator()
        End Function
    End Class

    ''' <summary>A page of a UITab; TabVisible = False takes its tab off the UITab.</summary>
    Public Class UITabPage
        Inherits TabPage

        Private tabVisibleValue As Boolean = True

        Public Sub New()
            MyBase.New()
            PanelFormatStyle = New Janus.Windows.UI.FormatStyle(Sub(c) Me.BackColor = c)
        End Sub

        Public Property Icon As Icon
        Public ReadOnly Property PanelFormatStyle As Janus.Windows.UI.FormatStyle
        Friend Property OwnerTab As UITab

        Public Property TabVisible As Boolean
            Get
                Return tabVisibleValue
            End Get
            Set(ByVal value As Boolean)
                tabVisibleValue = value
                Dim tab As UITab = If(OwnerTab, TryCast(Parent, UITab))
                If tab Is Nothing Then Return
                OwnerTab = tab
                If value Then
                    If Not tab.BasePages.Contains(Me) Then tab.BasePages.Add(Me)
                Else
                    tab.BasePages.Remove(Me)
                End If
            End Set
        End Property
    End Class

End Namespace

Namespace Janus.Windows.UI.Dock

    Public Enum PanelGroupStyle
        OutlookNavigator = 1
    End Enum

    Public Enum PanelDockStyle
        Left = 1
    End Enum

    ''' <summary>Settings every panel of a UIPanelManager shares.</summary>
    Public Class PanelSettings
        Public ReadOnly Property ActiveCaptionFormatStyle As New Janus.Windows.UI.FormatStyle()
        Public ReadOnly Property TabStateStyles As New Janus.Windows.UI.TabStateStyles()
    End Class

    ''' <summary>Panels held by a UIPanelManager or a UIPanelGroup.</summary>
    Public Class UIPanelCollection
        Implements IEnumerable

        Private ReadOnly list As New List(Of UIPanelBase)
        Private ReadOnly added As Action(Of UIPanelBase)

        Friend Sub New(ByVal added As Action(Of UIPanelBase))
            Me.added = added
        End Sub

        Public Sub Add(ByVal panel As UIPanelBase)
            If list.Contains(panel) Then Return
            list.Add(panel)
            added(panel)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As UIPanelBase
            Get
                Return list(index)
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return list.GetEnumerator()
        End Function
    End Class

    ''' <summary>Places its panel groups on ContainerControl, docked as AddDockPanelInfo says (left by default).</summary>
    Public Class UIPanelManager
        Inherits Component
        Implements ISupportInitialize

        Private Class DockInfo
            Public DockStyle As PanelDockStyle
            Public Size As Size
            Public Visible As Boolean
        End Class

        Private ReadOnly infos As New Dictionary(Of Guid, DockInfo)

        Public Sub New()
            Panels = New UIPanelCollection(AddressOf Place)
        End Sub

        Public Sub New(ByVal container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Property ContainerControl As ContainerControl
        ''' <summary>
        ''' BackColorSplitter and TabbedMdi are stored only, unlike Janus, where they colour the
        ''' splitters and show MDI children as tabs.
        ''' </summary>
        Public Property BackColorSplitter As Color
        Public Property TabbedMdi As Boolean
        Public ReadOnly Property DefaultPanelSettings As New PanelSettings()
        Public ReadOnly Property Panels As UIPanelCollection

        Public Sub BeginPanelInfo()
            infos.Clear()
        End Sub

        ''' <summary>
        ''' Only size and visibility are kept; groupStyle and staticGroup are ignored, and Place
        ''' docks every panel left whatever dockStyle says.
        ''' </summary>
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal groupStyle As PanelGroupStyle, ByVal dockStyle As PanelDockStyle, ByVal staticGroup As Boolean, ByVal size As Size, ByVal visible As Boolean)
            infos(id) = New DockInfo With {.DockStyle = dockStyle, .Size = size, .Visible = visible}
        End Sub

        ''' <summary>
        ''' Empty: a panel's parent group and position are ignored, so panels are placed only
        ''' through the Panels collections.
        ''' </summary>
        Public Sub AddDockPanelInfo(ByVal id As Guid, ByVal parentId As Guid, ByVal index As Integer, ByVal visible As Boolean)
        End Sub

        Public Sub EndPanelInfo()
            For Each p As UIPanelBase In Panels
                Place(p)
                Dim info As DockInfo = Nothing
                If infos.TryGetValue(p.Id, info) Then
                    p.Size = info.Size
                    p.Visible = info.Visible
                End If
            Next
        End Sub

        Private Sub Place(ByVal panel As UIPanelBase)
            If ContainerControl Is Nothing Then Return
            panel.Dock = System.Windows.Forms.DockStyle.Left
            If Not ContainerControl.Controls.Contains(panel) Then ContainerControl.Controls.Add(panel)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A panel of a UIPanelManager.</summary>
    Public Class UIPanelBase
        Inherits Panel
        Implements ISupportInitialize

        Public Property Id As Guid
        ''' <summary>
        ''' AutoHide is stored only; the panel never collapses to the edge as it does in Janus.
        ''' </summary>
        Public Property AutoHide As Boolean

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A group of panels; in OutlookNavigator style one panel shows at a time, chosen by the buttons below it.</summary>
    Public Class UIPanelGroup
        Inherits UIPanelBase

        Private ReadOnly buttonBar As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .FlowDirection = FlowDirection.TopDown, .AutoSize = True, .WrapContents = False}
        Private selectedValue As UIPanelBase

        Public Sub New()
            MyBase.New()
            Panels = New UIPanelCollection(AddressOf PanelAdded)
            Controls.Add(buttonBar)
        End Sub

        Public ReadOnly Property Panels As UIPanelCollection
        Public Property GroupStyle As PanelGroupStyle
        ''' <summary>
        ''' GroupStyle, ShowOutlookNavigatorConfigureMenu and StaticGroup are stored only; the group
        ''' always shows one panel with a button per panel and has no configure menu.
        ''' </summary>
        Public Property ShowOutlookNavigatorConfigureMenu As Boolean
        Public Property StaticGroup As Boolean

        Public Property SelectedPanel As UIPanelBase
            Get
                Return selectedValue
            End Get
            Set(ByVal value As UIPanelBase)
                selectedValue = value
                For Each p As UIPanelBase In Panels
                    p.Visible = p Is value
                Next
                If value IsNot Nothing Then value.BringToFront()
            End Set
        End Property

        Private Sub PanelAdded(ByVal panel As UIPanelBase)
            panel.Dock = DockStyle.Fill
            Controls.Add(panel)
            Dim b As New Button With {.Text = panel.Text, .Tag = panel, .FlatStyle = FlatStyle.Flat, .Height = 26}
            AddHandler panel.TextChanged, Sub() b.Text = panel.Text
            AddHandler b.Click, Sub() SelectedPanel = panel
            buttonBar.Controls.Add(b)
            SizeButtons()
            If selectedValue Is Nothing Then SelectedPanel = panel Else panel.Visible = False
        End Sub

        Private Sub SizeButtons()
            For Each b As Control In buttonBar.Controls
                b.Width = Math.Max(20, ClientSize.Width - 6)
            Next
        End Sub

        Protected Overrides Sub OnResize(ByVal eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            SizeButtons()
        End Sub
    End Class

    ''' <summary>A panel with a caption; its controls sit in its InnerContainer.</summary>
    Public Class UIPanel
        Inherits UIPanelBase

        Private ReadOnly caption As New Label With {.Dock = DockStyle.Top, .Height = 20, .TextAlign = ContentAlignment.MiddleLeft, .Font = New Font(SystemFonts.DefaultFont, FontStyle.Bold)}
        Private innerValue As UIPanelInnerContainer

        Public Sub New()
            MyBase.New()
            Controls.Add(caption)
        End Sub

        Public Property AutoHideButtonVisible As Janus.Windows.UI.InheritableBoolean
        Public Property BorderPanel As Janus.Windows.UI.InheritableBoolean

        Public Property InnerContainer As UIPanelInnerContainer
            Get
                Return innerValue
            End Get
            Set(ByVal value As UIPanelInnerContainer)
                If innerValue IsNot Nothing Then Controls.Remove(innerValue)
                innerValue = value
                If value IsNot Nothing Then
                    value.Dock = DockStyle.Fill
                    Controls.Add(value)
                    value.BringToFront()
                End If
            End Set
        End Property

        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e)
            caption.Text = Text
        End Sub
    End Class

    ''' <summary>The client area of a UIPanel.</summary>
    Public Class UIPanelInnerContainer
        Inherits Panel
    End Class

End Namespace
