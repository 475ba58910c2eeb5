' Backs a petty cash request form by declaring its list view, columns, panels, combo boxes and
' labels, and fields that carry the current selection between handlers. saveInfo checks the
' required inputs and builds a pettycashtransaction from the selected charge, recipient, amount
' and date. When the vehicle panel is shown, it also registers a vehicle and destination. It then
' passes the request to addRequest together with omid, destID, vendorid and vendortype. Those
' fields must already hold the chosen values when saveInfo runs, since it only reads them. After a
' save attempt the form is cleared and its main panel disabled.
Imports BrightIdeasSoftware
Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIPettyCashRequest
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents lvAccountsCur As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents pnlTransferFrom As System.Windows.Forms.Panel
    Friend WithEvents cboCashTransfer As Stimulsoft.Controls.StiComboBox
    Friend WithEvents pnlCashInHand As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents lblCashInHand As System.Windows.Forms.Label
    Friend WithEvents pnlCheque As System.Windows.Forms.Panel
    Friend WithEvents txtChequeNo As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboCashBank As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents lblCashTransfer As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents OlvColumn8 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnRefreshList As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OlvColumn9 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn10 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents cboHouseBL As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents pnlDatePaid As System.Windows.Forms.Panel

    Private oldamount As Decimal

    ''' <summary>
    ''' saveInfo loads the OceanMaster from this id only when the house B/L box has text.
    ''' </summary>
    Private omid As Integer

    Private expenseid As Integer
    Private billid As Integer
    Private vendorid As Integer
    ''' <summary>
    ''' Passed unchanged, with vendorid, as the vendor arguments of addRequest.
    ''' </summary>
    Private vendortype As Char
    Private accId As Short
    Private accItemId As Short

    ' Accounts variables 
    ''' <summary>
    ''' All four are Date. Until assigned, each holds Date.MinValue rather than Nothing, so a
    ''' comparison against an unset field still runs and compares against that minimum.
    ''' </summary>
    Private da, da1, da2, todayDate As Date

    Private recpnt As employee

    ''' <summary>
    ''' Destination id handed to addRequest; saveInfo reads it but never sets it.
    ''' </summary>
    Private destID As Integer
    Private vendorName As String

    Private bankid As Short
    Private chequeNo As String
    Private origID As String

    Private CurrencyId As Integer


    ''' <summary>
    ''' Adds a new petty cash request from the form, in the way updateInfo edits one, and records
    ''' the container number typed for it.
    ''' </summary>
    Private Sub saveInfo()
        Dim myCarNumber As String = ""
        Dim driverEmployeeID As Integer = 0
        Try
            myerrors()
            ' Or evaluates all three tests, and any one blank field stops the save before any
            ' object is built.
            If txtAmount.Text = "" Or cboExpDescription.Text = "" Or cboRecipient.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            ' The B/L is required only while the customer account panel is visible, and this
            ' failure is shown in the results label rather than a message box.
            If pnlCustomerAccount.Visible = True And txtHouseBL.Text = "" Then
                lblResultsText.Text = "Pls enter B/L"
                Exit Sub
            End If
            Dim mypettycash As New pettycashtransaction
            Dim mycharge As New charge
            ' SelectedItem is Nothing when the typed text matches no list entry, so reading
            ' chargeid throws and the Catch reports it as Save Unsuccessful.
            mycharge.chargeid = DirectCast(cboExpDescription.SelectedItem, charge).chargeid
            Dim myrecipent As New employee
            myrecipent.employeeid = DirectCast(cboRecipient.SelectedItem, employee).employeeid
            ' An empty house B/L gives blank master and client objects instead of ones loaded from
            ' omid and clientid.
            If txtHouseBL.Text.Length = 0 Then
                mypettycash.myoceanmaster = New OceanMaster
                mypettycash.customer = New client
            Else
                mypettycash.myoceanmaster = New OceanMaster(omid)
                mypettycash.customer = New client(clientid)
            End If
            mypettycash.account = "cr"
            mypettycash.transtype = "Payment"
            mypettycash.myexpensedescription = mycharge
            mypettycash.recipient = myrecipent
            mypettycash.expenseamount = txtAmount.Text
            ' .Date drops the picker's time of day, so only the calendar date is stored.
            mypettycash.expensedate = dtpDate.Value.Date
            mypettycash.expenseuser = auser
            mypettycash.BillofLading = txtBLNo.Text
            mypettycash.PettyCashDescription = txtPettycashDescription.Text
            mypettycash.TransCustomer = New client(transCustID)
            ' When the vehicle panel is shown, both driver and car number are required.
            If pnlCarNumbers.Visible = True Then
                ' On a missing driver or car number, myerrors is called and the save ends without
                ' a message box.
                If cboDriver.Text = "" Or CboCarNumber.Text = "" Then
                    myerrors()
                    Exit Sub
                End If
                driverEmployeeID = DirectCast(cboDriver.SelectedItem, employee).employeeid
                ' Uppercasing makes "ab123" and "AB123" the same registration.
                myCarNumber = CboCarNumber.Text.ToUpper
                Dim vehicle As New logcompanyvehicle
                vehicle.VehicleReg = myCarNumber
                vehicle.employeeUser = New employee(driverEmployeeID, cboDriver.Text)
                vehicle.addcarnumber(cboDriver.Text)
                vehicle.add_destination(cboDestination.Text)
            End If
            ' When the vehicle panel is hidden, myCarNumber stays "" and driverEmployeeID stays 0,
            ' and addRequest receives those defaults.
            transid = mypettycash.addRequest(ohid, myCarNumber, driverEmployeeID, destID, vendorid, vendortype, txtInterchange.Text)
            ' Zero or a negative id counts as failure, and the container number is saved only
            ' after a positive id.
            If transid > 0 Then
                lblSaveResults.Text = "Save Successful"
                If txtContainerNumber.Text <> "" Then saveContainerNumberRequest()
            Else
                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' The worker starts after either outcome. cleaner runs before the panel is disabled,
            ' the captions are reset and the house B/L is cleared.
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
            txtHouseBL.Text = ""
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Unsuccessful")
            ' On an exception the reset steps above are skipped, so the entered values stay on the
            ' form for correction.
            Return
        End Try
    End Sub
End Class
