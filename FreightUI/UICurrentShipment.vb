' Shows a list of current customer shipments and lets the user pick one. On load it fills the list
' either for the employee in myEmployeeID or, when a job type was passed to the constructor, for
' that job type. A single click copies the selected item's details into the labels and into
' NewBillofLading and MasterBillOfLading. A double-click closes the form.
Imports System.Threading.Tasks
Imports ComponentFactory.Krypton.Toolkit
Imports BrightIdeasSoftware
Imports LansaVex
Imports System.Windows.Forms

Public Class UICurrentShipment

    ''' <summary>
    ''' An empty string means no job-type filter, so Load lists customers by employee instead.
    ''' </summary>
    Private JType As String = ""

    Public Sub New()
        InitializeComponent()
    End Sub

    Public Sub New(ByVal jobt As String)
        InitializeComponent()
        JType = jobt
    End Sub

    Private Sub UICurrentShipment_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed

    End Sub

    Private Sub UICurrentShipment_Load(sender As Object, e As EventArgs) Handles Me.Load
        If JType = "" Then
            loadCurCustomers()
        Else
            loadCurCustomersByJobType()
        End If
    End Sub

    Private Sub loadCurCustomers()
        Try
            Dim oc As New norrarix
            Dim ar As ArrayList
            ' On any exception the list view keeps its previous contents and no error is shown.
            ar = oc.selectCurrentCustomers(myEmployeeID)
            lvCurCustomers.SetObjects(ar)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub loadCurCustomersByJobType()
        Try
            Dim oc As New norrarix
            Dim ar As ArrayList
            ar = oc.selectCurrentCustomersByJobType(JType)
            lvCurCustomers.SetObjects(ar)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lvCustomers_DoubleClick(sender As Object, e As System.EventArgs)

    End Sub

    Private Sub lvCurCustomers_DoubleClick(sender As Object, e As EventArgs) Handles lvCurCustomers.DoubleClick
        Me.Close()
    End Sub

    Private Async Function GetLvCampaignObjects() As Task(Of String)
        Dim lvitm As norrarix
        Dim ar As norrarix
        Try
            Await Threading.Tasks.Task.Delay(10)
            ' With several items selected, each one overwrites the labels, so the last one wins;
            ' with none selected, nothing changes.
            For Each lvitm In lvCurCustomers.SelectedObjects
                ar = lvitm
                lblDateEntered.Text = ar.oceanmaster.stamp
                lblHseBLNo.Text = ar.billoflading
                NewBillofLading = ar.billoflading
                lblJobNumber.Text = ar.oceanmaster.JobNumber
                MasterBillOfLading = ar.oceanmaster.billoflading
            Next
            ' The result is "OK" on success and an empty string on any exception; the click
            ' handler awaits it but ignores the value.
            Return "OK"
        Catch ex As Exception
            Return ""
        End Try
    End Function

    Private Async Sub lvCurCustomers_Click(sender As Object, e As EventArgs) Handles lvCurCustomers.Click
        Await GetLvCampaignObjects()
    End Sub
End Class
