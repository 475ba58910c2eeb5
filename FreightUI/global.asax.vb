' Pairs one row from a table in this dataset with the DataRowAction that describes what happened
' to it, packaged as an EventArgs object that event handlers receive. The nested classes follow
' one shape, each typed to its own row class. Most have a constructor that stores the row and
' action in two private fields, and read-only Row and Action properties that return those same
' values unchanged. No class shares state with another or with the outer dataset. Nothing is
' validated, so a Nothing row or any action value passes through exactly as given.
Partial Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtDeclarationCompanyRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Stores both arguments as given, with no checks. A Nothing row is accepted here and only
        ''' shows up when a handler reads Row and dereferences it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtDeclarationCompanyRow, ByVal action As Global.System.Data.DataRowAction)
            ' Runs the parameterless EventArgs constructor first. EventArgs carries no data of its
            ' own, so this object's whole state is the row and action assigned on the next two
            ' lines.
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' Returns the stored row reference, not a snapshot. A handler that edits columns through
        ''' it is editing the live row, and it sees the row's values as they are at read time rather
        ''' than at construction time.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtDeclarationCompanyRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' DataRowAction is a flags enumeration, so the stored value may combine members. For
        ''' example, Change Or Commit is 2 Or 8 = 10 and comes back here as 10. A handler testing
        ''' Action = DataRowAction.Change would not match it, but a test with HasFlag would.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument for changes to a dtManifest1Row. Once constructed, its members offer no way
    ''' to alter the row or action it holds.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtManifest1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This field is private, and the constructor is the only code in this class that writes
        ''' it, so Row keeps returning the constructor's argument for the life of the object.
        ''' </summary>
        Private eventRow As dtManifest1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: with an existing dtManifest1Row r and DataRowAction.Add, the new object's Row
        ''' returns r and Action returns Add, whose value is 16.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtManifest1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        ''' <summary>
        ''' DebuggerNonUserCodeAttribute marks this getter as non-user code, so a debugger set to
        ''' Just My Code steps over it instead of into it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtManifest1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as the dtManifest1Row argument class, but typed to dtManifest2Row, so a handler
    ''' reads a dtManifest2Row from Row with no cast.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtManifest2RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtManifest2Row
        
        ''' <summary>
        ''' Holds the enumeration value itself. An undefined value such as CType(128, DataRowAction)
        ''' is stored unchanged, because nothing here compares it against the named members.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Declaring this two-argument constructor means Visual Basic adds no parameterless one. An
        ''' instance therefore cannot be created without supplying both a row and an action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtManifest2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtManifest2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Action has no setter, so a handler cannot relabel the event. Reporting a different
        ''' action means building a new instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument carrying a dtManifest3Row and the action applied to it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtManifest3RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Declared without an initializer, but the constructor sets it before any caller holds the
        ''' object, so Row never exposes the field's default.
        ''' </summary>
        Private eventRow As dtManifest3Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: passing row r with DataRowAction.Delete gives Row = r and Action = Delete,
        ''' value 1. The reference to r is kept even though the action describes its removal, so
        ''' code reading its columns must allow for that state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtManifest3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtManifest3Row
            Get
                ' Two reads of Row on the same instance return the same object, since the getter
                ' only hands back the field.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument for a dtForwardingAgent1Row. The class is not sealed, so a subclass could
    ''' extend it. Its fields are private, so a subclass would read them through Row and Action.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtForwardingAgent1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtForwardingAgent1Row
        
        ''' <summary>
        ''' Because only the constructor writes this private field, Action reports the constructor's
        ''' argument on every read.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' DataRowAction.Nothing, value 0, is accepted. Action then returns Nothing, which is the
        ''' enumeration member meaning no action, not a Visual Basic null.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtForwardingAgent1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtForwardingAgent1Row
            Get
                ' The getter does no computation or lookup. It returns the field directly, so
                ' calling it repeatedly costs the same and yields the same result.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument for a dtForwardingAgent2Row together with the DataRowAction that accompanied
    ''' it.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtForwardingAgent2RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The row is passed ByVal, but it is a reference, so this field points at the caller's row
        ''' object rather than holding a copy of it.
        ''' </summary>
        Private eventRow As dtForwardingAgent2Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Rollback, value 4, yields Row = r and Action =
        ''' Rollback. Any column values r shows afterwards are whatever the row currently holds.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtForwardingAgent2Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtForwardingAgent2Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Since DataRowAction is a value type, the constructor copied it into the field, and later
        ''' changes to the caller's variable do not reach this property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument for a dtForwardingAgent3Row.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtForwardingAgent3RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtForwardingAgent3Row
        
        ''' <summary>
        ''' Private, so code outside this class reaches the action only through the read-only Action
        ''' property and cannot overwrite it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Commit, value 8, gives Row = r and Action = Commit.
        ''' The constructor stores both in the two fields without looking at the row's state.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtForwardingAgent3Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtForwardingAgent3Row
            Get
                ' Returns Nothing if the constructor was given Nothing, so a handler that accepts
                ' such instances must check before using the row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtManifestGwt2BLsRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtManifestGwt2BLsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds the single row this event concerns. One instance never refers to more than one
        ''' row.
        ''' </summary>
        Private eventRow As dtManifestGwt2BLsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.ChangeOriginal, value 32, produces Row = r and Action
        ''' = ChangeOriginal. This is distinct from Change (2), so handlers filtering on Change
        ''' alone skip it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtManifestGwt2BLsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtManifestGwt2BLsRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Only the value stored at construction is returned. The property does not read the row's
        ''' current RowState, so the two can disagree if the row changes later.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtDeliveryOrderTerminalRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtDeliveryOrderTerminalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtDeliveryOrderTerminalRow
        
        ''' <summary>
        ''' This class does not override Equals, so two instances holding the same row and action
        ''' still compare unequal under the default reference equality.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.ChangeCurrentAndOriginal, value 64, gives Action =
        ''' ChangeCurrentAndOriginal and Row = r.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtDeliveryOrderTerminalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtDeliveryOrderTerminalRow
            Get
                ' The getter cannot fail. It never throws, even when the stored row is Nothing.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtShipperReceiptRow. Being an EventArgs subclass, it fits as the
    ''' argument type of an EventHandler(Of T) delegate.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtShipperReceiptRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Set once in the constructor and never reassigned within this class, so every read of Row
        ''' on an instance returns the same reference.
        ''' </summary>
        Private eventRow As dtShipperReceiptRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: a row r with DataRowAction.Change, value 2, results in Row returning r and
        ''' Action returning Change.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtShipperReceiptRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtShipperReceiptRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The returned value is a copy of the stored enumeration, so a handler altering its local
        ''' variable leaves the event object unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtContainerTypeRow. It holds exactly two values and no other state.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtContainerTypeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtContainerTypeRow
        
        ''' <summary>
        ''' Starts as the enumeration's zero value only until the constructor's assignment, which
        ''' runs before the object is returned to the caller.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The same row may be passed to several instances. Each instance keeps its own action, so
        ''' one row can appear with Add in one object and Change in another.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtContainerTypeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtContainerTypeRow
            Get
                ' The getter returns the shared row object. Edits made through one event object
                ' are visible through any other object holding that row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtTransitPortRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtTransitPortRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The field's declared type is dtTransitPortRow, so only that row type, or Nothing, can be
        ''' stored here.
        ''' </summary>
        Private eventRow As dtTransitPortRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with Delete Or Commit, which is 1 Or 8 = 9, stores 9. Action then returns
        ''' 9, and a test with HasFlag(DataRowAction.Commit) is True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtTransitPortRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtTransitPortRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Reads the private field with no side effects, so inspecting it in a debugger watch does
        ''' not change anything.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtBLJobSummaryRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtBLJobSummaryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtBLJobSummaryRow
        
        ''' <summary>
        ''' Only one action is kept per instance. If a row has several things happen to it, each one
        ''' needs its own instance.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The constructor does not raise anything or notify anyone. It only fills the two fields,
        ''' and delivering the object to handlers is left to whoever created it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtBLJobSummaryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtBLJobSummaryRow
            Get
                ' Exposes the stored dtBLJobSummaryRow reference directly for handlers to inspect
                ' or modify.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtBLInvoiceRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtBLInvoiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Holds a reference to the row, so keeping this event object alive also keeps that row
        ''' object reachable.
        ''' </summary>
        Private eventRow As dtBLInvoiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Add, value 16, yields Row = r and Action = Add,
        ''' whichever table r belongs to.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtBLInvoiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtBLInvoiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' Both properties are plain getters with no Overridable modifier, so a subclass cannot
        ''' change what Action returns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtFreightRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtFreightRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private to this class, so code in the outer dsFreight reads it only through the Row
        ''' property.
        ''' </summary>
        Private eventRow As dtFreightRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: passing Nothing with DataRowAction.Change stores Nothing and 2. Construction
        ''' succeeds, and a later r.Row access on a column fails in the handler.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtFreightRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtFreightRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        ''' <summary>
        ''' The value is fixed from construction, so handlers called one after another all see the
        ''' same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtFreightPaymentsRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtFreightPaymentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtFreightPaymentsRow
        
        ''' <summary>
        ''' The action field is independent of the row field. Setting one never adjusts the other.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Rollback, value 4, stores both values, and the
        ''' properties return r and Rollback.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtFreightPaymentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtFreightPaymentsRow
            Get
                ' Returns the same reference on every call, so comparing Row with Is against a
                ' known row tells a handler which row the event is about.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtFreightPayments1Row, distinct from the dtFreightPaymentsRow
    ''' argument class even though the shape is the same.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtFreightPayments1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Typed to dtFreightPayments1Row, so a dtFreightPaymentsRow cannot be stored here.
        ''' </summary>
        Private eventRow As dtFreightPayments1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Commit, value 8, results in Row = r and Action =
        ''' Commit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtFreightPayments1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtFreightPayments1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' A handler switching on this value needs an Else branch for combined or undefined
                ' values, because the enumeration permits them.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtPendingDocumentsRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtPendingDocumentsRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' The only link from this object to the row. No table or dataset reference is kept
        ''' alongside it.
        ''' </summary>
        Private eventRow As dtPendingDocumentsRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Delete, value 1, gives Row = r and Action = Delete.
        ''' Reading deleted-row columns may need a row version other than the default.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtPendingDocumentsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtPendingDocumentsRow
            Get
                ' A direct field read, so it reflects the constructor's argument even after the
                ' row is removed from its table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtFreight1Row, a separate row type from dtFreightRow with its own
    ''' argument class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtFreight1RowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Can hold only a dtFreight1Row, or Nothing.
        ''' </summary>
        Private eventRow As dtFreight1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Nothing, value 0, gives Action = Nothing, which
        ''' handlers can treat as no action taken.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtFreight1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtFreight1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the stored value with no conversion, so numeric comparisons against the
                ' member values, such as 0 or 16, behave as expected.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtOutStandingDepositsRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtOutStandingDepositsRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtOutStandingDepositsRow
        
        ''' <summary>
        ''' Declared without an initializer. It is the zero member, Nothing, only until the
        ''' constructor assigns it.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Add, value 16, stores both values. Row returns r, and
        ''' Action returns Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtOutStandingDepositsRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtOutStandingDepositsRow
            Get
                ' Returns a live reference. Reading column values through it after further edits
                ' shows those edits.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtFreightExpensesRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtFreightExpensesRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Private storage read only by the Row property within this class.
        ''' </summary>
        Private eventRow As dtFreightExpensesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Change Or DataRowAction.ChangeOriginal, that is 2 Or
        ''' 32 = 34, stores 34. Action then returns 34 and matches neither member on its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtFreightExpensesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtFreightExpensesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' The property has no setter, so the value given to the constructor cannot be
                ' altered from outside the class.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtMonthlyCommisionRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtMonthlyCommisionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtMonthlyCommisionRow
        
        ''' <summary>
        ''' A single enumeration value per instance, copied in at construction.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.ChangeCurrentAndOriginal, value 64, stores 64, and
        ''' Action returns it unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtMonthlyCommisionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtMonthlyCommisionRow
            Get
                ' Returns the dtMonthlyCommisionRow reference the constructor received, which is
                ' Nothing if Nothing was passed.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtMonthlyDocFeeRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtMonthlyDocFeeRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Written once in the constructor. No other member of this class assigns it.
        ''' </summary>
        Private eventRow As dtMonthlyDocFeeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Rollback, value 4, gives Row = r and Action =
        ''' Rollback, stored without any inspection of r.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtMonthlyDocFeeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtMonthlyDocFeeRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' A handler that needs to know whether values were undone can test this against
                ' Rollback, value 4.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtFreightDocRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtFreightDocRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As dtFreightDocRow
        
        ''' <summary>
        ''' Kept separate from the row, so the action describes the event even if the row's own
        ''' state changes afterwards.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Add, value 16, results in Row = r and Action = Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtFreightDocRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtFreightDocRow
            Get
                ' Gives handlers the typed dtFreightDocRow, so its typed members can be used
                ' without a conversion.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Event argument typed to dtFreightCurrencyRateRow.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Class dtFreightCurrencyRateRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' References the row rather than duplicating its values, so a rate read through it
        ''' reflects the row's current contents.
        ''' </summary>
        Private eventRow As dtFreightCurrencyRateRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' Example: row r with DataRowAction.Change, value 2, stores r and 2, and the properties
        ''' return them unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New(ByVal row As dtFreightCurrencyRateRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Row() As dtFreightCurrencyRateRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Returns the action stored at construction, which a handler can combine with Row
                ' to decide how to react.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Partial Public Class dtBLJobSummaryInitialRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' Declared without an initializer and not assigned anywhere within this class declaration,
        ''' so it holds Nothing until some code sets it.
        ''' </summary>
        Private eventRow As dtBLJobSummaryInitialRow
        
        ''' <summary>
        ''' Until assigned, this holds DataRowAction's zero value, the member Nothing, which code
        ''' reading it cannot tell apart from an explicit Nothing action.
        ''' </summary>
        Private eventAction As Global.System.Data.DataRowAction
        
    End Class
    
End Class
