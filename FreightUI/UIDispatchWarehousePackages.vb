''' <summary>
''' Records the dispatch of one outgoing item. The IDs passed to the constructor identify the
''' outgoing record and its item, and the load handler fills the employee list. Committing a
''' selection stores that employee's ID. The print button sends the date, employee, item and ID to
''' DispatchOutgoingItem and then closes the form.
''' </summary>
Public Class UIDispatchWarehousePackages
    Private OutgoingID As Integer
    Private ItemID As Integer = 0
    Private dispatchedByID As Integer = 0
    Private EmpID As Integer = 0
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Public Sub New(pOutGoingID As Integer, pItemID As Short)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        OutgoingID = pOutGoingID
        ItemID = pItemID
    End Sub

    Private Sub UIDispatchWarehousePackages_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dim loaddrops As New loadsticombos
        loaddrops.loademployees(cboEmployees)
    End Sub

    Private Sub btnPrint_Click(sender As System.Object, e As System.EventArgs) Handles btnPrint.Click
        Try

            ' Only the combo's text is checked, and EmpID stays 0 until a selection is committed.
            If cboEmployees.Text = "" Then
                MsgBox("Select employee doing the dispatching")
                Exit Sub
            End If
            Dim outgoingmanager As New LansaVex.outgoingitem

            With outgoingmanager
                .DispatchedDate = dtpDate.Value.Date
                .DispatchedBy = New LansaVex.employee(EmpID)
                .myitem = New LansaVex.item(ItemID)
                .outgoingitemID = OutgoingID
            End With
            ' The form closes whether this returns True or False, and only True shows a message.
            If outgoingmanager.DispatchOutgoingItem Then
                MsgBox("Dispatched")
            End If
            Me.Close()
        Catch ex As Exception

        End Try


    End Sub

    Private Sub cboEmployees_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboEmployees.SelectionChangeCommitted
        Dim C As LansaVex.employee = cboEmployees.SelectedItem
        ' The chosen item is used directly as an employee to read its ID.
        EmpID = C.employeeid
    End Sub
End Class
