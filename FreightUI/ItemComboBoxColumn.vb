Imports System.ComponentModel
''' <summary>
''' A grid drop-down column whose cells show the column's DisplayMember of each item and keep the
''' ValueMember of the item a user picks, as the DataGridViewComboBoxColumn of .NET does. Under Mono
''' that column gives its drop-down no DisplayMember when its items are added to Items (it lists
''' "LansaVex.productItem"), and a cell keeps the text picked, not the item's value, so the ids the
''' screens read from these cells were never stored.
''' </summary>
Public Class ItemComboBoxColumn
    Inherits DataGridViewComboBoxColumn

    Public Sub New()
        CellTemplate = New ItemComboBoxCell
    End Sub
End Class

Public Class ItemComboBoxCell
    Inherits DataGridViewComboBoxCell

    ''' <summary>
    ''' For a picked text, the ValueMember of the column's item showing it; for a kept value, the
    ''' DisplayMember of the item holding it. A text or value that no item has is given back as it is.
    ''' </summary>
    Private Function Member(value As Object, picked As Boolean) As Object
        Dim col As DataGridViewComboBoxColumn = OwningColumn
        If value Is Nothing OrElse col Is Nothing OrElse col.DisplayMember = "" OrElse col.ValueMember = "" Then Return value
        Dim from As String = If(picked, col.DisplayMember, col.ValueMember)
        For Each item As Object In If(TryCast(col.DataSource, IEnumerable), col.Items)
            If Convert.ToString(CallByName(item, from, CallType.Get)) = Convert.ToString(value) Then Return CallByName(item, If(picked, col.ValueMember, col.DisplayMember), CallType.Get)
        Next
        Return value
    End Function

    Public Overrides Sub InitializeEditingControl(rowIndex As Integer, initialFormattedValue As Object, dataGridViewCellStyle As DataGridViewCellStyle)
        MyBase.InitializeEditingControl(rowIndex, initialFormattedValue, dataGridViewCellStyle)
        Dim cbo As ComboBox = DataGridView.EditingControl
        cbo.DisplayMember = CType(OwningColumn, DataGridViewComboBoxColumn).DisplayMember
        ' The items were sorted by their text before it was the DisplayMember.
        If cbo.Sorted AndAlso cbo.DataSource Is Nothing Then cbo.Sorted = False : cbo.Sorted = True
        cbo.SelectedIndex = cbo.FindStringExact(Convert.ToString(initialFormattedValue))
    End Sub

    Public Overrides Function ParseFormattedValue(formattedValue As Object, cellStyle As DataGridViewCellStyle, formattedValueTypeConverter As TypeConverter, valueTypeConverter As TypeConverter) As Object
        Return Member(formattedValue, True)
    End Function

    Protected Overrides Function GetFormattedValue(value As Object, rowIndex As Integer, ByRef cellStyle As DataGridViewCellStyle, valueTypeConverter As TypeConverter, formattedValueTypeConverter As TypeConverter, context As DataGridViewDataErrorContexts) As Object
        Return MyBase.GetFormattedValue(Member(value, False), rowIndex, cellStyle, valueTypeConverter, formattedValueTypeConverter, context)
    End Function
End Class
