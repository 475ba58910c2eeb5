' Stand-in for ComponentFactory.Krypton.Toolkit: palette enums and the StateCommon/StateNormal/Values objects
' that the designer files set. Colours and fonts of text and back are applied to the control; the rest is kept only.
Imports System.Collections.ObjectModel

Namespace ComponentFactory.Krypton.Toolkit

    Public Enum PaletteMode
        [Global]
        ProfessionalSystem
        ProfessionalOffice2003
        Office2007Blue
        Office2007Silver
        Office2007Black
        Office2010Blue
        Office2010Silver
        Office2010Black
        SparkleBlue
        SparkleOrange
        SparklePurple
        Custom
    End Enum

    Public Enum LabelStyle
        NormalControl
        BoldControl
        ItalicControl
        TitleControl
        NormalPanel
        BoldPanel
        ItalicPanel
        TitlePanel
        GroupBoxCaption
        ToolTip
        SuperTip
        KeyTip
        AlternateControl
        AlternatePanel
        AlternateLarge
        AlertShortText
        Custom1
        Custom2
        Custom3
    End Enum

    Public Enum PaletteBackStyle
        ButtonStandalone
        ButtonAlternate
        ButtonLowProfile
        ButtonCustom1
        ContextMenuToolStripPanel
        ControlClient
        ControlGroupBox
        ControlToolBar
        ControlToolStrip
        FormMain
        FormMDI
        GridBackgroundList
        GridBackgroundSheet
        GridBackgroundCustom1
        GridBackgroundLowProfile
        GridBackgroundRibbon
        GridDataCellList
        GridHeaderColumnList
        GridHeaderColumnSheet
        GridHeaderColumnCustom1
        GroupBackgroundStandalone
        GroupPanelClient
        HeaderCustom2
        HeaderDockActive
        HeaderDockInactive
        HeaderForm
        HeaderSecondary
        InputControlStandalone
        PanelAlternate
        PanelClient
        PanelCustom1
        PanelCustom2
        PanelFormHeader
        PanelLabelPrimary
        PanelLilac
        PanelNavigator
        PanelNavigatorBreadCrumb
        PanelPrimaryStrong
        PanelProfessionalSystem
        PanelRibbonInactive
        PanelRibbonMonthCalendar
        PanelRibbonTabYellow
        PanelSeparator
        PanelStandalone
        PanelStandard
        PanelStandardGroup
    End Enum

    Public Enum PaletteBorderStyle
        ControlClient
        ControlGroupBox
        GroupStandalone
    End Enum

    Public Enum PaletteDrawBorders
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
        All = 15
    End Enum

    Public Enum PaletteRibbonShape
        Office2007
        Office2010
    End Enum

    Public Enum HeaderStyle
        Primary
        Secondary
        DockActive
        DockInactive
        Form
        Calendar
        Custom1
        Custom2
    End Enum

    Public Enum InputControlStyle
        Standalone
        Ribbon
        Custom1
    End Enum

    Public Enum KryptonLinkBehavior
        AlwaysUnderline
        HoverUnderline
        NeverUnderline
    End Enum

    Public Enum VisualOrientation
        Top
        Bottom
        Left
        Right
    End Enum

    Public Enum SeparatorStyle
        LowProfile
        HighProfile
    End Enum

    ''' <summary>Text colours and font (ShortText, LongText).</summary>
    Public Class PaletteContentText
        Private ReadOnly _changed As Action
        Private _color1 As Color = Color.Empty
        Private _color2 As Color = Color.Empty
        Private _font As Font
        Friend Sub New(changed As Action)
            _changed = changed
        End Sub
        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                If _changed IsNot Nothing Then _changed()
            End Set
        End Property
        ''' <summary>
        ''' Only stored in this stub, and setting it raises no change; Krypton uses Color2 as the
        ''' second colour of a gradient.
        ''' </summary>
        Public Property Color2 As Color
            Get
                Return _color2
            End Get
            Set(value As Color)
                _color2 = value
            End Set
        End Property
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If _changed IsNot Nothing Then _changed()
            End Set
        End Property
    End Class

    ''' <summary>Content of a state: ShortText is applied to the control, LongText is kept.</summary>
    Public Class PaletteContent
        Private ReadOnly _changed As Action
        Private _color1 As Color = Color.Empty
        Private _font As Font
        Private _shortText As PaletteContentText
        Private _longText As PaletteContentText
        Friend Sub New(changed As Action)
            _changed = changed
            _shortText = New PaletteContentText(changed)
            _longText = New PaletteContentText(Nothing)
        End Sub
        Public ReadOnly Property ShortText As PaletteContentText
            Get
                Return _shortText
            End Get
        End Property
        ''' <summary>
        ''' Built with no change callback, so LongText settings are kept but never shown in this
        ''' stub; Krypton draws long text, such as a label's extra text, with them.
        ''' </summary>
        Public ReadOnly Property LongText As PaletteContentText
            Get
                Return _longText
            End Get
        End Property
        ''' <summary>Text colour of an input control.</summary>
        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                If _changed IsNot Nothing Then _changed()
            End Set
        End Property
        ''' <summary>Font of an input control.</summary>
        Public Property Font As Font
            Get
                Return _font
            End Get
            Set(value As Font)
                _font = value
                If _changed IsNot Nothing Then _changed()
            End Set
        End Property
        ''' <summary>
        ''' Only stored in this stub; content is not padded by it.
        ''' </summary>
        Public Property Padding As Padding = New Padding(-1)

        ''' <summary>The colour to show: ShortText.Color1, else Color1.</summary>
        Friend ReadOnly Property TextColor As Color
            Get
                If Not _shortText.Color1.IsEmpty Then Return _shortText.Color1
                Return _color1
            End Get
        End Property
        Friend ReadOnly Property TextFont As Font
            Get
                If _shortText.Font IsNot Nothing Then Return _shortText.Font
                Return _font
            End Get
        End Property
    End Class

    ''' <summary>Back colours (Back of a state, or the state of a panel).</summary>
    Public Class PaletteBack
        Private ReadOnly _changed As Action
        Private _color1 As Color = Color.Empty
        Private _color2 As Color = Color.Empty
        Friend Sub New(changed As Action)
            _changed = changed
        End Sub
        Public Property Color1 As Color
            Get
                Return _color1
            End Get
            Set(value As Color)
                _color1 = value
                If _changed IsNot Nothing Then _changed()
            End Set
        End Property
        ''' <summary>
        ''' Only stored in this stub: backs are filled with Color1 alone, with no gradient to Color2
        ''' as Krypton draws.
        ''' </summary>
        Public Property Color2 As Color
            Get
                Return _color2
            End Get
            Set(value As Color)
                _color2 = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Only stored in this stub; no border is drawn from these values, while Krypton draws borders
    ''' by them.
    ''' </summary>
    Public Class PaletteBorder
        Public Property DrawBorders As PaletteDrawBorders = PaletteDrawBorders.All
        Public Property Rounding As Integer
        Public Property Width As Integer
        Public Property Color1 As Color = Color.Empty
    End Class

    ''' <summary>Back, Border and Content of a state.</summary>
    Public Class PaletteTriple
        Private ReadOnly _back As PaletteBack
        Private ReadOnly _border As New PaletteBorder()
        Private ReadOnly _content As PaletteContent
        Friend Sub New(changed As Action)
            _back = New PaletteBack(changed)
            _content = New PaletteContent(changed)
        End Sub
        Public ReadOnly Property Back As PaletteBack
            Get
                Return _back
            End Get
        End Property
        Public ReadOnly Property Border As PaletteBorder
            Get
                Return _border
            End Get
        End Property
        Public ReadOnly Property Content As PaletteContent
            Get
                Return _content
            End Get
        End Property
    End Class

    Friend Module PaletteApply
        ''' <summary>Applies the text colour and font of the given states (later ones win) to a control.</summary>
        Friend Sub ApplyText(ctrl As Control, ParamArray states As PaletteContent())
            For Each st As PaletteContent In states
                If st Is Nothing Then Continue For
                Dim c As Color = st.TextColor
                If Not c.IsEmpty Then
                    If TypeOf ctrl Is LinkLabel Then
                        CType(ctrl, LinkLabel).LinkColor = c
                    Else
                        ctrl.ForeColor = c
                    End If
                End If
                If st.TextFont IsNot Nothing Then ctrl.Font = st.TextFont
            Next
        End Sub

        ''' <summary>Applies a back colour to a control; a colour the control cannot show is left out.</summary>
        Friend Sub ApplyBack(ctrl As Control, ParamArray backs As PaletteBack())
            For Each b As PaletteBack In backs
                If b Is Nothing OrElse b.Color1.IsEmpty Then Continue For
                Try
                    ctrl.BackColor = b.Color1
                Catch ex As ArgumentException
                End Try
            Next
        End Sub
    End Module

    ''' <summary>
    ''' Only stored in this stub; a button shows only Values.Image, with no image per state as in
    ''' Krypton.
    ''' </summary>
    Public Class ImageStates
        Public Property ImageCheckedNormal As Image
        Public Property ImageCheckedPressed As Image
        Public Property ImageCheckedTracking As Image
        Public Property ImageDisabled As Image
        Public Property ImageNormal As Image
        Public Property ImagePressed As Image
        Public Property ImageTracking As Image
    End Class

    ''' <summary>Values of a label, check box, radio button or link label: Text is the control's Text.</summary>
    Public Class LabelValues
        Private ReadOnly _owner As Control
        Private _extraText As String = ""
        Friend Sub New(owner As Control)
            _owner = owner
        End Sub
        Public Property Text As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property
        ''' <summary>Shown after the text.</summary>
        Public Property ExtraText As String
            Get
                Return _extraText
            End Get
            Set(value As String)
                _extraText = If(value, "")
                _owner.Invalidate()
                If _owner.AutoSize AndAlso _owner.Parent IsNot Nothing Then _owner.Parent.PerformLayout()
            End Set
        End Property
        Public Property Image As Image
            Get
                Dim o As Object = _owner
                Return o.Image
            End Get
            Set(value As Image)
                Dim o As Object = _owner
                o.Image = value
            End Set
        End Property
        ''' <summary>
        ''' Only stored in this stub; no colour of the image is made transparent, unlike Krypton.
        ''' </summary>
        Public Property ImageTransparentColor As Color = Color.Empty
    End Class

    ''' <summary>Values of a button: Text and Image are the button's.</summary>
    Public Class ButtonValues
        Inherits LabelValues
        Private ReadOnly _imageStates As New ImageStates()
        Friend Sub New(owner As Control)
            MyBase.New(owner)
        End Sub
        Public ReadOnly Property ImageStates As ImageStates
            Get
                Return _imageStates
            End Get
        End Property
    End Class

    ''' <summary>Values of a header or group box: Heading is the control's Text.</summary>
    Public Class HeaderValues
        Private ReadOnly _owner As Control
        Private _description As String = ""
        Private _image As Image
        Friend Sub New(owner As Control)
            _owner = owner
        End Sub
        Public Property Heading As String
            Get
                Return _owner.Text
            End Get
            Set(value As String)
                _owner.Text = value
            End Set
        End Property
        Public Property Description As String
            Get
                Return _description
            End Get
            Set(value As String)
                _description = If(value, "")
                _owner.Invalidate()
            End Set
        End Property
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                _owner.Invalidate()
            End Set
        End Property
        Public Property ImageTransparentColor As Color = Color.Empty
    End Class

    ''' <summary>A list that the designer fills with AddRange and that tells its owner of every change.</summary>
    Public Class KryptonList(Of T)
        Inherits Collection(Of T)
        Friend Changed As Action
        Public Sub AddRange(range As T())
            If range Is Nothing Then Return
            For Each it As T In range
                Items.Add(it)
                OnAdded(it)
            Next
            Notify()
        End Sub
        Friend Overridable Sub OnAdded(item As T)
        End Sub
        Friend Overridable Sub OnRemoved(item As T)
        End Sub
        Protected Sub Notify()
            If Changed IsNot Nothing Then Changed()
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            OnAdded(item)
            Notify()
        End Sub
        Protected Overrides Sub RemoveItem(index As Integer)
            Dim it As T = Items(index)
            MyBase.RemoveItem(index)
            OnRemoved(it)
            Notify()
        End Sub
        Protected Overrides Sub SetItem(index As Integer, item As T)
            Dim old As T = Items(index)
            MyBase.SetItem(index, item)
            OnRemoved(old)
            OnAdded(item)
            Notify()
        End Sub
        Protected Overrides Sub ClearItems()
            Dim old As New List(Of T)(Items)
            MyBase.ClearItems()
            For Each it As T In old
                OnRemoved(it)
            Next
            Notify()
        End Sub
    End Class

End Namespace
