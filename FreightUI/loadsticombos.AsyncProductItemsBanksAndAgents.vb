' Fills Stimulsoft combo boxes with product charges, banks and shipping agents that are fetched
' asynchronously. Each method builds a blank domain object only to call its select method, then
' binds the results by their display and value property names.
Imports LansaVex
Imports Stimulsoft.Controls

Partial Public Class loadsticombos

    ''' <summary>
    ''' An Async Sub cannot be awaited, and the empty catch swallows any failure, leaving the box
    ''' empty or only partly filled.
    ''' </summary>
    Public Async Sub loadProductItems(cbo As StiComboBox)
        Try
            Dim prodItem As New productItem(0, "", "", Nothing, Decimal.Zero, Nothing, Decimal.Zero, Nothing, Nothing, Nothing, "", Nothing, False, Nothing, "", Nothing)
            Dim chargeslist As New ArrayList()
            cbo.Items.Clear()
            chargeslist = Await prodItem.selectProductCharges()

            For Each pcharge As productItem In chargeslist
                cbo.Items.Add(pcharge)
            Next
            cbo.DisplayMember = "chargename"
            cbo.ValueMember = "ProductItemId"
        Catch ex As Exception
        End Try
    End Sub

    Public Async Function loadbanksByCurrencyAsync(cbo As StiComboBox, curId As Integer) As Threading.Tasks.Task
            ' Unlike the product loader, errors here reach the caller through the returned task.
            cbo.Items.Clear()
            ' Only curId carries meaning here; it travels inside the nested freightcurrency, and
            ' the other arguments are blanks.
            Dim bankItem As New bank(0, "", "", Decimal.Zero, Nothing, "", New freightcurrency(curId, "", Decimal.Zero, "", Nothing, DateTime.MinValue, "", ""), "", "", False, "", "")

            Dim bankList As ArrayList = Await bankItem.selectbankByCurrencyAsync()
            For Each bk As bank In bankList
                cbo.Items.Add(bk)
            Next
            cbo.DisplayMember = "name"
            cbo.ValueMember = "bankid"
    End Function

    Public Async Function loadagentsList(ByVal cbo As StiComboBox) As Threading.Tasks.Task
            Dim agent As New shippingagent(0, "", "", "", "", "", "", "", "")
            Dim agentList As List(Of shippingagent) = Await agent.selectshippingagentListAsync()

            UpdateComboBox(Of shippingagent)(cbo, agentList, "name", "shippingagentid")
    End Function

End Class
