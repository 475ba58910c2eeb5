' Stand-in for Janus.Windows.ExplorerBar (Janus.Windows.ExplorerBar.dll), which no package registry
' serves. An ExplorerBar shows its groups one below the other: a caption that folds the group, then
' the group's items as links (a click raises ItemClick) or the group's container control.
' Also stands in for Janus.Windows.EditControls (UIGroupBox, a GroupBox).
' Only the members FreightUI uses are here.

Namespace Janus.Windows.ExplorerBar

    Public Enum TriState
        Empty = 0
        [False] = 1
        [True] = 2
    End Enum

    Public Enum BorderStyle
        None = 0
        Sunken3D = 1
    End Enum

    Public Enum BackgroundThemeStyle
        ExplorerBarStylePlusSoftBackground = 1
    End Enum

    Public Class FormatStyle
        Public Property FontUnderline As TriState = TriState.Empty
    End Class

    Public Class WatermarkImage
        Public Property Image As Image
        Public Property MaskColor As Color
        Public Property Size As Size
    End Class

    Public Class ItemEventArgs
        Inherits EventArgs

        Public Sub New(ByVal item As ExplorerBarItem)
            Me.Item = item
        End Sub

        Public ReadOnly Property Item As ExplorerBarItem
    End Class

    ''' <summary>An entry of a group; clicking it raises the bar's ItemClick.</summary>
    Public Class ExplorerBarItem
        Public Sub New()
        End Sub

        Public Sub New(ByVal text As String)
            Me.Text = text
        End Sub

        Public Property Key As String
        Public Property Text As String
        Public Property Tag As Object
        Public Property Group As ExplorerBarGroup
    End Class

    ''' <summary>The items of a group.</summary>
    Public Class ExplorerBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of ExplorerBarItem)

        Private ReadOnly owner As ExplorerBarGroup

        Friend Sub New(ByVal owner As ExplorerBarGroup)
            Me.owner = owner
        End Sub

        Public Overloads Function Add(ByVal text As String) As ExplorerBarItem
            Dim it As New ExplorerBarItem(text)
            Add(it)
            Return it
        End Function

        Public Sub AddRange(ByVal items() As ExplorerBarItem)
            For Each it As ExplorerBarItem In items
                Add(it)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ExplorerBarItem)
            item.Group = owner
            MyBase.InsertItem(index, item)
            owner.Changed()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            owner.Changed()
        End Sub
    End Class

    ''' <summary>A group of an ExplorerBar: items, or a container control of ContainerHeight.</summary>
    Public Class ExplorerBarGroup
        Private expandedValue As Boolean = True

        Public Sub New()
            Items = New ExplorerBarItemCollection(Me)
        End Sub

        Public Property Key As String
        Public Property Text As String
        ''' <summary>
        ''' Icon is stored but never drawn on the caption, unlike Janus, which shows the group's
        ''' icon beside its text.
        ''' </summary>
        Public Property Icon As Icon
        Public Property Container As Boolean
        Public Property ContainerControl As ExplorerBarContainerControl
        Public Property ContainerHeight As Integer = 100
        Public ReadOnly Property Items As ExplorerBarItemCollection
        Friend Property Bar As ExplorerBar

        Public Property Expanded As Boolean
            Get
                Return expandedValue
            End Get
            Set(ByVal value As Boolean)
                expandedValue = value
                Changed()
            End Set
        End Property

        Friend Sub Changed()
            If Bar IsNot Nothing Then Bar.LayoutGroups()
        End Sub
    End Class

    Public Class ExplorerBarGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of ExplorerBarGroup)

        Private ReadOnly owner As ExplorerBar

        Friend Sub New(ByVal owner As ExplorerBar)
            Me.owner = owner
        End Sub

        Public Sub AddRange(ByVal groups() As ExplorerBarGroup)
            For Each g As ExplorerBarGroup In groups
                Add(g)
            Next
        End Sub

        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As ExplorerBarGroup)
            item.Bar = owner
            MyBase.InsertItem(index, item)
            owner.LayoutGroups()
        End Sub

        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            MyBase.RemoveItem(index)
            owner.LayoutGroups()
        End Sub
    End Class

    ''' <summary>A bar of groups, each with a caption and its items or container control.</summary>
    Public Class ExplorerBar
        Inherits Panel
        Implements ISupportInitialize

        Private ReadOnly made As New List(Of Control)

        Public Event ItemClick As EventHandler(Of ItemEventArgs)

        Public Sub New()
            MyBase.New()
            Groups = New ExplorerBarGroupCollection(Me)
            AutoScroll = True
        End Sub

        Public ReadOnly Property Groups As ExplorerBarGroupCollection
        ''' <summary>
        ''' Columns, ImageList, BackgroundThemeStyle, BorderStyle, HoverItemFormatStyle and
        ''' WatermarkImage are only stored, and LayoutGroups reads none of them. The bar keeps one
        ''' column with no icons, theme, hover underline or watermark, and the shadowed BorderStyle
        ''' leaves the Panel's own border unchanged. In Janus these settings shape how the bar is
        ''' drawn.
        ''' </summary>
        Public Property Columns As Integer = 1
        Public Property ImageList As ImageList
        Public Property BackgroundThemeStyle As BackgroundThemeStyle
        Public Shadows Property BorderStyle As BorderStyle
        Public ReadOnly Property HoverItemFormatStyle As New FormatStyle()
        Public ReadOnly Property WatermarkImage As New WatermarkImage()

        ''' <summary>Raises ItemClick for the item, as a click on it does.</summary>
        Public Sub PerformItemClick(ByVal item As ExplorerBarItem)
            RaiseEvent ItemClick(Me, New ItemEventArgs(item))
        End Sub

        ''' <summary>Places the groups' captions, item links and container controls one below the other.</summary>
        Friend Sub LayoutGroups()
            SuspendLayout()
            For Each c As Control In made
                Controls.Remove(c)
                c.Dispose()
            Next
            made.Clear()
            Dim y As Integer = 4
            Dim w As Integer = Math.Max(40, ClientSize.Width - 8)
            For Each g As ExplorerBarGroup In Groups
                Dim grp As ExplorerBarGroup = g
                Dim header As New Label With {.Text = g.Text, .Font = New Font(Font, FontStyle.Bold), .Location = New Point(4, y), .Size = New Size(w, 22),
                    .TextAlign = ContentAlignment.MiddleLeft, .BackColor = SystemColors.ActiveCaption, .ForeColor = SystemColors.ActiveCaptionText, .Cursor = Cursors.Hand}
                AddHandler header.Click, Sub() grp.Expanded = Not grp.Expanded
                AddPart(header)
                y += header.Height + 2
                If g.Container AndAlso g.ContainerControl IsNot Nothing Then
                    Dim cc As ExplorerBarContainerControl = g.ContainerControl
                    cc.Visible = g.Expanded
                    If g.Expanded Then
                        If Not Controls.Contains(cc) Then Controls.Add(cc)
                        cc.SetBounds(4, y, w, g.ContainerHeight)
                        y += g.ContainerHeight + 6
                    End If
                ElseIf g.Expanded Then
                    For Each it As ExplorerBarItem In g.Items
                        Dim item As ExplorerBarItem = it
                        Dim link As New LinkLabel With {.Text = it.Text, .Location = New Point(14, y), .Size = New Size(Math.Max(20, w - 10), 18)}
                        AddHandler link.LinkClicked, Sub() PerformItemClick(item)
                        AddPart(link)
                        y += link.Height + 2
                    Next
                    y += 6
                End If
            Next
            ResumeLayout()
        End Sub

        Private Sub AddPart(ByVal c As Control)
            made.Add(c)
            Controls.Add(c)
        End Sub

        Protected Overrides Sub OnResize(ByVal eventargs As EventArgs)
            MyBase.OnResize(eventargs)
            If Groups IsNot Nothing AndAlso Groups.Count > 0 Then LayoutGroups()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            LayoutGroups()
        End Sub
    End Class

    ''' <summary>The control area of a container group.</summary>
    Public Class ExplorerBarContainerControl
        Inherits Panel
    End Class

End Namespace

Namespace Janus.Windows.EditControls

    ''' <summary>A GroupBox.</summary>
    Public Class UIGroupBox
        Inherits GroupBox
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
