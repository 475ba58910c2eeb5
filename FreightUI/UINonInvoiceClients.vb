' Shows every client in one list view and the clients returned by SelectClientsNotInInvoice in
' another; both load when the form opens and reload from the link label. Clicking a row in either
' list stores that row's client id in the shared ClientID field. The two context menu items build
' a client from that id, call its not-in-invoice update or delete, then reload the second list.
' ClientID keeps its last value, zero at first, until a row is clicked.
Imports System.Data.SqlClient
Imports ComponentFactory.Krypton.Toolkit
Imports BrightIdeasSoftware
Public Class UINonInvoiceClients
    ''' <summary>
    ''' Written only by the click handlers and read by UpdateClient and DeleteClient.
    ''' </summary>
    Private ClientID As Integer
    Private Sub UINonInvoiceClients_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadClients()
        LoadClientsNotInInvoice()
    End Sub
    Private Sub LoadClients()
        ' Only the user id from ModMain.myuserid comes from application state; every other
        ' argument is a fixed literal.
        Dim cl As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0.00, 1, "", New LansaVex.User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0.00, False, "", "", Nothing, 0.00)
        Dim cls As ArrayList = cl.selectclient()
        lvAllClients.SetObjects(cls)
    End Sub
    Private Sub LoadClientsNotInInvoice()
        Dim cl As New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0.00, 1, "", Nothing, "", 0.00, False, "", "", Nothing, 0.00)
        Dim cn As ArrayList = cl.SelectClientsNotInInvoice()
        lvNotInInvoice.SetObjects(cn)
    End Sub
    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        LoadClients()
        LoadClientsNotInInvoice()
    End Sub

    Private Sub lvAllEmployees_CellEditFinishing(sender As Object, e As CellEditEventArgs) Handles lvAllClients.CellEditFinishing

    End Sub
    Private Sub UpdateClient()
        Dim cl As New LansaVex.client(ClientID, "", "", "", "", "", "", "", "", "", 0.00, 1, "", Nothing, "", 0.00, False, "", "", Nothing, 0.00)
        cl.updateClientNotInInvoice()
        LoadClientsNotInInvoice()
    End Sub
    ''' <summary>
    ''' Unlike UpdateClient, this does not reload the list itself; its menu handler does.
    ''' </summary>
    Private Sub DeleteClient()
        Dim cl As New LansaVex.client(ClientID, "", "", "", "", "", "", "", "", "", 0.00, 1, "", Nothing, "", 0.00, False, "", "", Nothing, 0.00)
        cl.DeleteClientNotInInvoice()
    End Sub
    Private Sub AddToListToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddToListToolStripMenuItem.Click
        UpdateClient()
        LoadClientsNotInInvoice()
    End Sub
    Private Sub ToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem1.Click
        DeleteClient()
        LoadClientsNotInInvoice()
    End Sub
    Private Async Function GetLVAllClients() As Task(Of String)
        Try
            Await Task.Delay(10)
            ' With several rows selected, ClientID ends on the last one in SelectedObjects order;
            ' with none it stays unchanged. Errors are swallowed and "OK" is returned in every
            ' case.
            For Each currentrow As LansaVex.client In Me.lvAllClients.SelectedObjects
                With currentrow
                    ClientID = .clientid
                End With
            Next
        Catch ex As Exception

        End Try
        Return "OK"
    End Function
    Private Async Function GetLVClientsNotInInvoice() As Task(Of String)
        Try
            Await Task.Delay(10)
            ' Same rule as GetLVAllClients, applied to the not-in-invoice list.
            For Each currentrow As LansaVex.client In Me.lvNotInInvoice.SelectedObjects
                With currentrow
                    ClientID = .clientid
                End With
            Next
        Catch ex As Exception

        End Try
        Return "OK"
    End Function
    ''' <summary>
    ''' Async Sub lets the click handler await the short delay without blocking the form.
    ''' </summary>
    Private Async Sub lvNotInInvoice_Click(sender As Object, e As EventArgs) Handles lvNotInInvoice.Click
        Await GetLVClientsNotInInvoice()
    End Sub

    Private Async Sub lvAllClients_Click(sender As Object, e As EventArgs) Handles lvAllClients.Click
        Await GetLVAllClients()
    End Sub
End Class
