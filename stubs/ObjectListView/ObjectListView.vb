' Stand-in for BrightIdeasSoftware ObjectListView (ObjectListView.dll), which no package registry serves.
' A ListView in Details view that keeps a list of model objects and shows each object's aspects
' (a property path such as "client.name", read by reflection, or an AspectGetter) in its OLVColumns.
' Only the members FreightUI uses are here.
Imports System.Reflection

Namespace BrightIdeasSoftware

    Public Delegate Function AspectGetterDelegate(ByVal rowObject As Object) As Object

    ''' <summary>A column that shows one aspect of the model objects.</summary>
    Public Class OLVColumn
        Inherits ColumnHeader

        Public Property AspectName As String
        Public Property AspectGetter As AspectGetterDelegate
        Public Property AspectToStringFormat As String
        Public Property IsEditable As Boolean = True
        ''' <summary>
        ''' IsVisible is stored but never read, so every column stays on screen in this stub, unlike
        ''' ObjectListView, where a column with IsVisible set to False is left out once the columns
        ''' are rebuilt.
        ''' </summary>
        Public Property IsVisible As Boolean = True
        Public Property Sortable As Boolean = True
        ''' <summary>
        ''' Column check boxes are only stored here and no cell ever shows one, unlike
        ''' ObjectListView, which draws a check box in each cell of a column with CheckBoxes set.
        ''' </summary>
        Public Property CheckBoxes As Boolean
        Public Property CellEditUseWholeCell As Boolean
        Public Property HeaderFont As Font
        Public Property HeaderForeColor As Color
        Public Property HeaderTextAlign As HorizontalAlignment
        Public Property ToolTipText As String

        Public Sub New()
            MyBase.New()
        End Sub

        Public Sub New(ByVal title As String, ByVal aspect As String)
            MyBase.New()
            Me.Text = title
            Me.AspectName = aspect
        End Sub

        ''' <summary>The aspect of the given model; Nothing when a step of the path is Nothing or missing.</summary>
        Public Function GetValue(ByVal rowObject As Object) As Object
            If rowObject Is Nothing Then Return Nothing
            If AspectGetter IsNot Nothing Then Return AspectGetter(rowObject)
            If String.IsNullOrEmpty(AspectName) Then Return Nothing
            Dim value As Object = rowObject
            For Each part As String In AspectName.Split("."c)
                If value Is Nothing Then Return Nothing
                value = ReadMember(value, part)
            Next
            Return value
        End Function

        Private Shared Function ReadMember(ByVal target As Object, ByVal name As String) As Object
            Dim flags As BindingFlags = BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase
            Dim t As Type = target.GetType()
            Try
                Dim p As PropertyInfo = t.GetProperty(name, flags, Nothing, Nothing, Type.EmptyTypes, Nothing)
                If p IsNot Nothing Then Return p.GetValue(target, Nothing)
            Catch ex As AmbiguousMatchException
                For Each p As PropertyInfo In t.GetProperties(flags)
                    If p.GetIndexParameters().Length = 0 AndAlso String.Equals(p.Name, name, StringComparison.Ordinal) Then Return p.GetValue(target, Nothing)
                Next
            End Try
            Dim f As FieldInfo = t.GetField(name, flags)
            If f IsNot Nothing Then Return f.GetValue(target)
            Dim m As MethodInfo = t.GetMethod(name, flags, Nothing, Type.EmptyTypes, Nothing)
            If m IsNot Nothing Then Return m.Invoke(target, Nothing)
            Return Nothing
        End Function

        ''' <summary>The aspect as the column shows it (AspectToStringFormat applied).</summary>
        Public Function GetStringValue(ByVal rowObject As Object) As String
            Dim value As Object = GetValue(rowObject)
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            If Not String.IsNullOrEmpty(AspectToStringFormat) Then
                Try
                    Return String.Format(AspectToStringFormat, value)
                Catch ex As FormatException
                End Try
            End If
            Return value.ToString()
        End Function

        ''' <summary>Writes a new value into the aspect (the last step of the property path).</summary>
        Public Sub PutValue(ByVal rowObject As Object, ByVal newValue As Object)
            If rowObject Is Nothing OrElse String.IsNullOrEmpty(AspectName) Then Return
            Dim parts() As String = AspectName.Split("."c)
            Dim target As Object = rowObject
            For i As Integer = 0 To parts.Length - 2
                target = ReadMember(target, parts(i))
                If target Is Nothing Then Return
            Next
            Dim name As String = parts(parts.Length - 1)
            Dim flags As BindingFlags = BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase
            Dim p As PropertyInfo = Nothing
            For Each cand As PropertyInfo In target.GetType().GetProperties(flags)
                If cand.CanWrite AndAlso cand.GetIndexParameters().Length = 0 AndAlso String.Equals(cand.Name, name, StringComparison.OrdinalIgnoreCase) Then
                    p = cand
                    If cand.Name = name Then Exit For
                End If
            Next
            If p IsNot Nothing Then
                p.SetValue(target, ConvertTo(newValue, p.PropertyType), Nothing)
                Return
            End If
            Dim f As FieldInfo = target.GetType().GetField(name, flags)
            If f IsNot Nothing Then f.SetValue(target, ConvertTo(newValue, f.FieldType))
        End Sub

        Friend Shared Function ConvertTo(ByVal value As Object, ByVal targetType As Type) As Object
            If value Is Nothing Then Return Nothing
            If targetType.IsInstanceOfType(value) Then Return value
            Dim underlying As Type = Nullable.GetUnderlyingType(targetType)
            If underlying IsNot Nothing Then
                If value.ToString() = "" Then Return Nothing
                targetType = underlying
            End If
            If targetType Is GetType(String) Then Return value.ToString()
            Try
                Return Convert.ChangeType(value, targetType)
            Catch ex As Exception
                Dim conv As TypeConverter = TypeDescriptor.GetConverter(targetType)
                If conv IsNot Nothing AndAlso conv.CanConvertFrom(value.GetType()) Then Return conv.ConvertFrom(value)
                Throw
            End Try
        End Function
    End Class

    ''' <summary>A row of an ObjectListView; RowObject is the model it shows.</summary>
    Public Class OLVListItem
        Inherits ListViewItem

        Public Sub New(ByVal model As Object)
            MyBase.New()
            Me.RowObject = model
        End Sub

        Public Property RowObject As Object
    End Class

    ''' <summary>A cell of an OLVListItem.</summary>
    Public Class OLVListSubItem
        Inherits ListViewItem.ListViewSubItem

        Public Sub New()
            MyBase.New()
        End Sub

        Public Property ModelValue As Object
    End Class

    ''' <summary>A group of rows, handed to AboutToCreateGroups before the groups are shown.</summary>
    Public Class OLVGroup
        Public Sub New(ByVal key As Object, ByVal header As String)
            Me.Key = key
            Me.Header = header
        End Sub

        Public Property Key As Object
        Public Property Header As String
        Public ReadOnly Property Items As New List(Of OLVListItem)
    End Class

    Public Class CreateGroupsEventArgs
        Inherits EventArgs

        Public Sub New(ByVal groups As IList(Of OLVGroup))
            Me.Groups = groups
        End Sub

        Public Property Groups As IList(Of OLVGroup)
        Public Property Canceled As Boolean
    End Class

    Public Class FormatRowEventArgs
        Inherits EventArgs

        Public Property ListView As ObjectListView
        Public Property Item As OLVListItem
        Public Property RowIndex As Integer
        Public Property UseCellFormatEvents As Boolean

        Public ReadOnly Property Model As Object
            Get
                If Item Is Nothing Then Return Nothing
                Return Item.RowObject
            End Get
        End Property
    End Class

    Public Class FormatCellEventArgs
        Inherits FormatRowEventArgs

        Public Property ColumnIndex As Integer
        Public Property Column As OLVColumn
        Public Property SubItem As OLVListSubItem

        Public ReadOnly Property CellValue As Object
            Get
                If SubItem Is Nothing Then Return Nothing
                Return SubItem.ModelValue
            End Get
        End Property
    End Class

    Public Class CellEditEventArgs
        Inherits EventArgs

        Public Sub New(ByVal column As OLVColumn, ByVal control As Control, ByVal cellBounds As Rectangle, ByVal item As OLVListItem, ByVal subItemIndex As Integer)
            Me.Column = column
            Me.Control = control
            Me.CellBounds = cellBounds
            Me.ListViewItem = item
            Me.SubItemIndex = subItemIndex
            Me.RowObject = item.RowObject
            Me.Value = column.GetValue(item.RowObject)
        End Sub

        Public Property Cancel As Boolean
        Public Property Control As Control
        Public Property Column As OLVColumn
        Public Property RowObject As Object
        Public Property ListViewItem As OLVListItem
        Public Property SubItemIndex As Integer
        Public Property Value As Object
        Public Property NewValue As Object
        Public Property CellBounds As Rectangle
    End Class

    ''' <summary>Decides which model objects the list shows.</summary>
    Public Interface IModelFilter
        Function Filter(ByVal modelObject As Object) As Boolean
    End Interface

    ''' <summary>Passes the objects where the text occurs (case-insensitive) in any column's shown text.</summary>
    Public Class TextMatchFilter
        Implements IModelFilter

        Private ReadOnly olv As ObjectListView
        Private ReadOnly text As String

        Public Sub New(ByVal olv As ObjectListView, ByVal text As String)
            Me.olv = olv
            Me.text = If(text, "")
        End Sub

        Public Function Filter(ByVal modelObject As Object) As Boolean Implements IModelFilter.Filter
            If text = "" Then Return True
            For Each col As ColumnHeader In olv.Columns
                Dim ocol As OLVColumn = TryCast(col, OLVColumn)
                If ocol IsNot Nothing AndAlso ocol.GetStringValue(modelObject).IndexOf(text, StringComparison.CurrentCultureIgnoreCase) >= 0 Then Return True
            Next
            Return False
        End Function
    End Class

    ''' <summary>Accepted as DefaultRenderer; the stand-in draws cells the plain ListView way.</summary>
    Public Class HighlightTextRenderer
        Public Sub New(ByVal filter As TextMatchFilter)
            Me.Filter = filter
        End Sub

        Public Property Filter As TextMatchFilter
    End Class

    ''' <summary>A ListView (Details view) that shows a list of model objects, one row each.</summary>
    Public Class ObjectListView
        Inherits ListView
        Implements ISupportInitialize

        Public Enum CellEditActivateMode
            None = 0
            SingleClick = 1
            DoubleClick = 2
            F2Only = 3
        End Enum

        Private ReadOnly objectList As New ArrayList
        Private sortColumn As OLVColumn
        Private sortOrder As SortOrder = SortOrder.None
        Private modelFilterValue As IModelFilter
        Private cellEditor As CellEditEventArgs
        Private ReadOnly checkedModels As New ArrayList   ' checked objects, also those a filter hides
        Private building As Boolean

        Public Event FormatRow As EventHandler(Of FormatRowEventArgs)
        Public Event FormatCell As EventHandler(Of FormatCellEventArgs)
        Public Event AboutToCreateGroups As EventHandler(Of CreateGroupsEventArgs)
        Public Event CellEditStarting As EventHandler(Of CellEditEventArgs)
        Public Event CellEditFinishing As EventHandler(Of CellEditEventArgs)
        Public Event CellEditFinished As EventHandler(Of CellEditEventArgs)

        Public Sub New()
            MyBase.New()
            MyBase.View = System.Windows.Forms.View.Details
            MyBase.ShowGroups = True
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        ''' <summary>
        ''' Nothing in this stub adds to or reads AllColumns, unlike ObjectListView, where it lists
        ''' the columns whether they are shown or hidden.
        ''' </summary>
        Public ReadOnly Property AllColumns As New List(Of OLVColumn)

        ''' <summary>Whether the rows are grouped by the sort column (the first column until a header is clicked).</summary>
        Public Shadows Property ShowGroups As Boolean
            Get
                Return MyBase.ShowGroups
            End Get
            Set(ByVal value As Boolean)
                If value = MyBase.ShowGroups Then Return
                MyBase.ShowGroups = value
                If objectList.Count > 0 Then BuildList()
            End Set
        End Property

        Public Property UseCellFormatEvents As Boolean
        Public Property CellEditActivation As CellEditActivateMode = CellEditActivateMode.None
        Public Property CellEditEnterChangesRows As Boolean
        Public Property CellEditTabChangesRows As Boolean
        Public Property CellEditUseWholeCell As Boolean
        Public Property UseAlternatingBackColors As Boolean
        Public Property AlternateRowBackColor As Color = Color.Empty
        ''' <summary>
        ''' The highlight and selection colours are only stored, so selected rows keep the plain
        ''' ListView colours here, unlike ObjectListView, which paints selected rows with them.
        ''' </summary>
        Public Property HighlightBackgroundColor As Color = Color.Empty
        Public Property HighlightForegroundColor As Color = Color.Empty
        Public Property SelectedBackColor As Color = Color.Empty
        Public Property SelectedForeColor As Color = Color.Empty
        Public Property UseHotControls As Boolean
        ''' <summary>
        ''' UseHotItem and UseHotControls are only stored and no row reacts to the mouse passing
        ''' over it, unlike ObjectListView, which highlights the row under the mouse when hot
        ''' tracking is on.
        ''' </summary>
        Public Property UseHotItem As Boolean
        Public Property TriggerCellOverEventsWhenOverHeader As Boolean
        Public Property GroupImageList As ImageList
        Public Property SpaceBetweenGroups As Integer
        Public Property SortGroupItemsByPrimaryColumn As Boolean = True
        Public Property ShowItemCountOnGroups As Boolean
        ''' <summary>
        ''' EmptyListMsg is only stored and an empty list shows nothing, unlike ObjectListView,
        ''' which draws this message over the list when it has no rows.
        ''' </summary>
        Public Property EmptyListMsg As String
        ''' <summary>
        ''' UseFiltering is never read, so ModelFilter is applied whether it is True or False,
        ''' unlike ObjectListView, where a model filter takes effect only while UseFiltering is
        ''' True.
        ''' </summary>
        Public Property UseFiltering As Boolean
        Public Property DefaultRenderer As Object
        ''' <summary>
        ''' RowHeight is only stored and rows keep the height the ListView gives them, unlike
        ''' ObjectListView, which uses any value other than -1 as the row height.
        ''' </summary>
        Public Property RowHeight As Integer = -1

        ''' <summary>The sort order; rows are sorted by the column last clicked, else by the first column.</summary>
        Public Shadows Property Sorting As SortOrder
            Get
                Return sortOrder
            End Get
            Set(ByVal value As SortOrder)
                sortOrder = value
            End Set
        End Property

        Public Property ModelFilter As IModelFilter
            Get
                Return modelFilterValue
            End Get
            Set(ByVal value As IModelFilter)
                modelFilterValue = value
                BuildList()
            End Set
        End Property

        ''' <summary>All model objects the list holds (filtered or not).</summary>
        Public Property Objects As IEnumerable
            Get
                Return New ArrayList(objectList)
            End Get
            Set(ByVal value As IEnumerable)
                SetObjects(value)
            End Set
        End Property

        Public Sub SetObjects(ByVal collection As IEnumerable)
            SetObjects(collection, False)
        End Sub

        Public Sub SetObjects(ByVal collection As IEnumerable, ByVal preserveState As Boolean)
            objectList.Clear()
            If collection IsNot Nothing Then
                For Each o As Object In collection
                    objectList.Add(o)
                Next
            End If
            BuildList(preserveState)
        End Sub

        Public Sub AddObject(ByVal modelObject As Object)
            AddObjects(New Object() {modelObject})
        End Sub

        Public Sub AddObjects(ByVal modelObjects As ICollection)
            If modelObjects Is Nothing Then Return
            For Each o As Object In modelObjects
                objectList.Add(o)
            Next
            BuildList()
        End Sub

        Public Sub RemoveObject(ByVal modelObject As Object)
            RemoveObjects(New Object() {modelObject})
        End Sub

        Public Sub RemoveObjects(ByVal modelObjects As ICollection)
            If modelObjects Is Nothing Then Return
            For Each o As Object In modelObjects
                objectList.Remove(o)
                checkedModels.Remove(o)
            Next
            BuildList()
        End Sub

        Public Sub ClearObjects()
            SetObjects(Nothing)
        End Sub

        Public Function GetItemCount() As Integer
            Return Items.Count
        End Function

        Public Function GetItem(ByVal index As Integer) As OLVListItem
            If index < 0 OrElse index >= Items.Count Then Return Nothing
            Return TryCast(Items(index), OLVListItem)
        End Function

        Public Function GetModelObject(ByVal index As Integer) As Object
            Dim it As OLVListItem = GetItem(index)
            If it Is Nothing Then Return Nothing
            Return it.RowObject
        End Function

        Public Function ModelToItem(ByVal modelObject As Object) As OLVListItem
            For Each it As ListViewItem In Items
                Dim oi As OLVListItem = TryCast(it, OLVListItem)
                If oi IsNot Nothing AndAlso Object.Equals(oi.RowObject, modelObject) Then Return oi
            Next
            Return Nothing
        End Function

        ''' <summary>The models of the selected rows.</summary>
        Public Property SelectedObjects As IList
            Get
                Dim list As New ArrayList
                For Each it As ListViewItem In SelectedItems
                    If TypeOf it Is OLVListItem Then list.Add(CType(it, OLVListItem).RowObject)
                Next
                Return list
            End Get
            Set(ByVal value As IList)
                SelectedItems.Clear()
                For Each it As ListViewItem In Items
                    it.Selected = False
                Next
                If value Is Nothing Then Return
                For Each o As Object In value
                    Dim it As OLVListItem = ModelToItem(o)
                    If it IsNot Nothing Then it.Selected = True
                Next
            End Set
        End Property

        Public Property SelectedObject As Object
            Get
                Dim list As IList = SelectedObjects
                If list.Count = 0 Then Return Nothing
                Return list(0)
            End Get
            Set(ByVal value As Object)
                SelectedObjects = New Object() {value}
            End Set
        End Property

        ''' <summary>The models of the checked rows.</summary>
        Public Property CheckedObjects As IList
            Get
                Dim list As New ArrayList
                For Each it As ListViewItem In Items
                    If it.Checked AndAlso TypeOf it Is OLVListItem Then list.Add(CType(it, OLVListItem).RowObject)
                Next
                Return list
            End Get
            Set(ByVal value As IList)
                For Each it As ListViewItem In Items
                    Dim oi As OLVListItem = TryCast(it, OLVListItem)
                    If oi IsNot Nothing Then oi.Checked = value IsNot Nothing AndAlso value.Contains(oi.RowObject)
                Next
            End Set
        End Property

        Public Sub SelectAll()
            For Each it As ListViewItem In Items
                it.Selected = True
            Next
        End Sub

        Public Sub CheckObject(ByVal modelObject As Object)
            Dim it As OLVListItem = ModelToItem(modelObject)
            If it IsNot Nothing Then it.Checked = True
        End Sub

        Public Sub UncheckObject(ByVal modelObject As Object)
            Dim it As OLVListItem = ModelToItem(modelObject)
            If it IsNot Nothing Then it.Checked = False
        End Sub

        Public Function IsChecked(ByVal modelObject As Object) As Boolean
            Dim it As OLVListItem = ModelToItem(modelObject)
            Return it IsNot Nothing AndAlso it.Checked
        End Function

        Public Sub CheckAll()
            For Each it As ListViewItem In Items
                it.Checked = True
            Next
        End Sub

        Public Sub UncheckAll()
            For Each it As ListViewItem In Items
                it.Checked = False
            Next
        End Sub

        ''' <summary>Shows the model's current aspects again.</summary>
        Public Sub RefreshObject(ByVal modelObject As Object)
            Dim it As OLVListItem = ModelToItem(modelObject)
            If it IsNot Nothing Then FillItem(it)
        End Sub

        Public Sub RefreshObjects(ByVal modelObjects As IEnumerable)
            If modelObjects Is Nothing Then Return
            For Each o As Object In modelObjects
                RefreshObject(o)
            Next
        End Sub

        ''' <summary>Rebuilds the rows (and groups) from the objects, keeping which objects are checked and selected.</summary>
        Public Sub BuildList()
            BuildList(True)
        End Sub

        Public Sub BuildList(ByVal shouldPreserveState As Boolean)
            FinishCellEdit(True)
            Dim wasSelected As IList = Nothing
            If shouldPreserveState Then
                wasSelected = SelectedObjects
            Else
                checkedModels.Clear()
            End If
            building = True
            Dim models As New List(Of Object)
            For Each o As Object In objectList
                If modelFilterValue Is Nothing OrElse modelFilterValue.Filter(o) Then models.Add(o)
            Next
            ' sorted by the clicked column, or as a plain ListView sorts: by the first column
            Dim col As OLVColumn = If(sortColumn, If(Columns.Count > 0, TryCast(Columns(0), OLVColumn), Nothing))
            If col IsNot Nothing AndAlso sortOrder <> SortOrder.None Then
                models = models.OrderBy(Function(m) col.GetValue(m), New ValueComparer()).ToList()
                If sortOrder = SortOrder.Descending Then models.Reverse()
            End If

            BeginUpdate()
            Try
                Items.Clear()
                Groups.Clear()
                Dim made As New List(Of OLVListItem)
                For Each m As Object In models
                    Dim it As New OLVListItem(m)
                    FillItem(it, made.Count, False)
                    made.Add(it)
                Next
                If ShowGroups AndAlso Columns.Count > 0 AndAlso made.Count > 0 Then
                    MakeGroups(made)
                Else
                    Items.AddRange(made.ToArray())
                End If
                For Each it As OLVListItem In made
                    RaiseFormatEvents(it)
                Next
                For Each it As OLVListItem In made
                    If checkedModels.Contains(it.RowObject) Then it.Checked = True
                    If shouldPreserveState AndAlso wasSelected.Contains(it.RowObject) Then it.Selected = True
                Next
            Finally
                building = False
                EndUpdate()
            End Try
        End Sub

        Private Sub MakeGroups(ByVal made As List(Of OLVListItem))
            Dim col As OLVColumn = If(sortColumn, TryCast(Columns(0), OLVColumn))
            Dim groups As New List(Of OLVGroup)
            Dim byKey As New Dictionary(Of String, OLVGroup)
            For Each it As OLVListItem In made
                Dim title As String = If(col Is Nothing, "", col.GetStringValue(it.RowObject))
                Dim g As OLVGroup = Nothing
                If Not byKey.TryGetValue(title, g) Then
                    g = New OLVGroup(If(col Is Nothing, Nothing, col.GetValue(it.RowObject)), title)
                    byKey(title) = g
                    groups.Add(g)
                End If
                g.Items.Add(it)
            Next
            Dim sorted As List(Of OLVGroup) = groups.OrderBy(Function(g) g.Key, New ValueComparer()).ToList()
            If sortOrder = SortOrder.Descending Then sorted.Reverse()
            Dim args As New CreateGroupsEventArgs(sorted)
            RaiseEvent AboutToCreateGroups(Me, args)
            If args.Canceled Then
                Items.AddRange(made.ToArray())
                Return
            End If
            For Each g As OLVGroup In args.Groups
                Dim header As String = g.Header
                If ShowItemCountOnGroups Then header = String.Format("{0} [{1} items]", header, g.Items.Count)
                Dim lvg As New ListViewGroup(header)
                lvg.Tag = g
                Me.Groups.Add(lvg)
                For Each it As OLVListItem In g.Items
                    it.Group = lvg
                    Items.Add(it)
                Next
            Next
        End Sub

        Private Sub FillItem(ByVal it As OLVListItem)
            FillItem(it, it.Index, True)
        End Sub

        ''' <summary>Puts one cell per column into the row, each showing the column's aspect.</summary>
        Private Sub FillItem(ByVal it As OLVListItem, ByVal rowIndex As Integer, ByVal format As Boolean)
            it.SubItems.Clear()
            it.ForeColor = ForeColor
            it.BackColor = BackColor
            Dim count As Integer = Math.Max(1, Columns.Count)
            For i As Integer = 0 To count - 1
                Dim cell As New OLVListSubItem()
                Dim col As OLVColumn = If(i < Columns.Count, TryCast(Columns(i), OLVColumn), Nothing)
                If col IsNot Nothing Then
                    cell.ModelValue = col.GetValue(it.RowObject)
                    cell.Text = col.GetStringValue(it.RowObject)
                End If
                If i = 0 AndAlso it.SubItems.Count > 0 Then
                    it.SubItems(0) = cell ' Mono keeps the item's own first cell through Clear
                Else
                    it.SubItems.Add(cell)
                End If
            Next
            If UseAlternatingBackColors AndAlso AlternateRowBackColor <> Color.Empty AndAlso rowIndex Mod 2 = 1 Then it.BackColor = AlternateRowBackColor
            If format Then RaiseFormatEvents(it)
        End Sub

        Private Sub RaiseFormatEvents(ByVal it As OLVListItem)
            Dim rowArgs As New FormatRowEventArgs With {.ListView = Me, .Item = it, .RowIndex = it.Index, .UseCellFormatEvents = Me.UseCellFormatEvents}
            RaiseEvent FormatRow(Me, rowArgs)
            If rowArgs.UseCellFormatEvents Then
                it.UseItemStyleForSubItems = False
                ' the row's formatting is where each cell's formatting starts
                For Each cell As ListViewItem.ListViewSubItem In it.SubItems
                    cell.ForeColor = it.ForeColor
                    cell.BackColor = it.BackColor
                    cell.Font = it.Font
                Next
                For i As Integer = 0 To Math.Min(Columns.Count, it.SubItems.Count) - 1
                    Dim cellArgs As New FormatCellEventArgs With {.ListView = Me, .Item = it, .RowIndex = it.Index, .UseCellFormatEvents = True,
                        .ColumnIndex = i, .Column = TryCast(Columns(i), OLVColumn), .SubItem = TryCast(it.SubItems(i), OLVListSubItem)}
                    RaiseEvent FormatCell(Me, cellArgs)
                Next
            End If
        End Sub

        Protected Overrides Sub OnItemChecked(ByVal e As ItemCheckedEventArgs)
            Dim oi As OLVListItem = TryCast(e.Item, OLVListItem)
            If Not building AndAlso oi IsNot Nothing Then
                If oi.Checked Then
                    If Not checkedModels.Contains(oi.RowObject) Then checkedModels.Add(oi.RowObject)
                Else
                    checkedModels.Remove(oi.RowObject)
                End If
            End If
            MyBase.OnItemChecked(e)
        End Sub

        ''' <summary>Clicking a column header sorts (and regroups) by that column.</summary>
        Protected Overrides Sub OnColumnClick(ByVal e As ColumnClickEventArgs)
            MyBase.OnColumnClick(e)
            Dim col As OLVColumn = TryCast(Columns(e.Column), OLVColumn)
            If col Is Nothing OrElse Not col.Sortable Then Return
            If col Is sortColumn AndAlso sortOrder = SortOrder.Ascending Then
                sortOrder = SortOrder.Descending
            Else
                sortOrder = SortOrder.Ascending
            End If
            sortColumn = col
            BuildList()
        End Sub

        ' ---- cell editing ----

        Private doubleClickItem As ListViewItem
        Private doubleClickChecked As Boolean

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            ' a double click toggles the row's check box; remember it to undo that when the click edits a cell
            doubleClickItem = If(e.Clicks >= 2 AndAlso CheckBoxes, GetItemAt(e.X, e.Y), Nothing)
            If doubleClickItem IsNot Nothing Then doubleClickChecked = doubleClickItem.Checked
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            If CellEditActivation = CellEditActivateMode.SingleClick Then StartCellEdit(e.Location)
        End Sub

        Protected Overrides Sub OnMouseDoubleClick(ByVal e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            If CellEditActivation = CellEditActivateMode.SingleClick OrElse CellEditActivation = CellEditActivateMode.DoubleClick Then StartCellEdit(e.Location)
        End Sub

        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If e.KeyCode = Keys.F2 AndAlso CellEditActivation <> CellEditActivateMode.None AndAlso FocusedItem IsNot Nothing Then
                Dim b As Rectangle = FocusedItem.Bounds
                StartCellEdit(New Point(b.X + 1, b.Y + 1))
            End If
        End Sub

        Private Sub StartCellEdit(ByVal pt As Point)
            Dim it As OLVListItem = TryCast(GetItemAt(pt.X, pt.Y), OLVListItem)
            If it Is Nothing Then Return
            Dim cellBounds As Rectangle
            Dim col As ColumnHeader = ColumnAt(it, pt.X, cellBounds)
            If col Is Nothing Then Return
            StartCellEdit(it, col.Index, cellBounds)
        End Sub

        ''' <summary>The column under x in the row, and the cell's bounds.</summary>
        Private Function ColumnAt(ByVal it As ListViewItem, ByVal x As Integer, ByRef cellBounds As Rectangle) As ColumnHeader
            Dim rowBounds As Rectangle = it.GetBounds(ItemBoundsPortion.Entire)
            Dim left As Integer = rowBounds.X
            For Each ch As ColumnHeader In Columns.Cast(Of ColumnHeader)().OrderBy(Function(c) c.DisplayIndex)
                If x >= left AndAlso x < left + ch.Width Then
                    cellBounds = New Rectangle(left, rowBounds.Y, ch.Width, rowBounds.Height)
                    Return ch
                End If
                left += ch.Width
            Next
            Return Nothing
        End Function

        Private Sub StartCellEdit(ByVal it As OLVListItem, ByVal colIndex As Integer, ByVal cellBounds As Rectangle)
            FinishCellEdit(False)
            Dim col As OLVColumn = TryCast(Columns(colIndex), OLVColumn)
            If col Is Nothing OrElse Not col.IsEditable Then Return
            If it Is doubleClickItem AndAlso it.Checked <> doubleClickChecked Then it.Checked = doubleClickChecked
            doubleClickItem = Nothing
            Dim args As New CellEditEventArgs(col, Nothing, cellBounds, it, colIndex)
            args.Control = MakeEditor(args.Value, cellBounds)
            Dim defaultEditor As Control = args.Control
            RaiseEvent CellEditStarting(Me, args)
            If args.Cancel OrElse args.Control Is Nothing Then Return
            If args.Control Is defaultEditor Then args.Control.Bounds = cellBounds
            cellEditor = args
            Controls.Add(args.Control)
            AddHandler args.Control.Leave, AddressOf Editor_Leave
            AddHandler args.Control.KeyDown, AddressOf Editor_KeyDown
            args.Control.Visible = True
            args.Control.BringToFront()
            args.Control.Focus()
        End Sub

        Private Function MakeEditor(ByVal value As Object, ByVal bounds As Rectangle) As Control
            If TypeOf value Is Boolean Then
                Return New CheckBox With {.Checked = CBool(value), .Bounds = bounds}
            ElseIf TypeOf value Is DateTime Then
                Return New DateTimePicker With {.Value = CDate(value), .Bounds = bounds, .Font = Me.Font}
            End If
            Return New TextBox With {.Text = If(value Is Nothing, "", value.ToString()), .Bounds = bounds, .Font = Me.Font}
        End Function

        Private Sub Editor_Leave(ByVal sender As Object, ByVal e As EventArgs)
            FinishCellEdit(False)
        End Sub

        Private Sub Editor_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            If e.KeyCode = Keys.Enter Then
                e.Handled = True
                FinishCellEdit(False)
            ElseIf e.KeyCode = Keys.Escape Then
                e.Handled = True
                FinishCellEdit(True)
            End If
        End Sub

        ''' <summary>Ends the running cell edit: raises CellEditFinishing, writes the new value unless cancelled, then CellEditFinished.</summary>
        Public Sub FinishCellEdit(ByVal cancel As Boolean)
            Dim args As CellEditEventArgs = cellEditor
            If args Is Nothing Then Return
            cellEditor = Nothing
            Dim ctl As Control = args.Control
            RemoveHandler ctl.Leave, AddressOf Editor_Leave
            RemoveHandler ctl.KeyDown, AddressOf Editor_KeyDown
            args.NewValue = EditorValue(ctl, args.Value)
            args.Cancel = cancel
            RaiseEvent CellEditFinishing(Me, args)
            If Not args.Cancel Then
                Try
                    args.Column.PutValue(args.RowObject, args.NewValue)
                Catch ex As Exception
                End Try
                If args.ListViewItem.ListView Is Me Then FillItem(args.ListViewItem)
            End If
            RaiseEvent CellEditFinished(Me, args)
            Controls.Remove(ctl)
            ctl.Dispose()
            Me.Focus()
        End Sub

        Private Shared Function EditorValue(ByVal ctl As Control, ByVal oldValue As Object) As Object
            Dim v As Object
            If TypeOf ctl Is CheckBox Then
                v = CType(ctl, CheckBox).Checked
            ElseIf TypeOf ctl Is DateTimePicker Then
                v = CType(ctl, DateTimePicker).Value
            Else
                v = ctl.Text
            End If
            If oldValue IsNot Nothing AndAlso TypeOf v Is String AndAlso Not TypeOf oldValue Is String Then
                Try
                    v = OLVColumn.ConvertTo(v, oldValue.GetType())
                Catch ex As Exception
                End Try
            End If
            Return v
        End Function

        ''' <summary>Orders aspect values: Nothing first, comparables by value, else by text.</summary>
        Private Class ValueComparer
            Implements IComparer(Of Object)

            Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer(Of Object).Compare
                If x Is Nothing OrElse x Is DBNull.Value Then Return If(y Is Nothing OrElse y Is DBNull.Value, 0, -1)
                If y Is Nothing OrElse y Is DBNull.Value Then Return 1
                If x.GetType() Is y.GetType() AndAlso TypeOf x Is IComparable Then Return CType(x, IComparable).CompareTo(y)
                Return String.Compare(x.ToString(), y.ToString(), StringComparison.CurrentCulture)
            End Function
        End Class
    End Class

    ''' <summary>A tree of model objects; the stand-in shows the roots as a flat list.</summary>
    Public Class TreeListView
        Inherits ObjectListView

        Public Shadows Property VirtualMode As Boolean
    End Class

End Namespace
