' Shows a master shipment's deposit figures and records a new deposit payment against it. On load
' it reads expense and deposit rows for the master id passed to the constructor. It fills the
' previous deposit, total expenses and client expenses boxes, and derives the amount due from
' them. The add button builds a containerdeposit linked to that master and the current user, saves
' it, and closes the form on success. The text-change handler keeps the add button enabled only
' while an amount has been entered.
Imports LansaVex

Public Class frmContainerDeposit
    ''' <summary>
    ''' Set only by the two-argument constructor; with the parameterless one it stays 0, so load and
    ''' add both work against master id 0.
    ''' </summary>
    Private _masterid As Integer
    Private _new As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(contNo As String, masterid As Integer)
        InitializeComponent()
        Me.txtContainerNumber.Text = contNo
        _masterid = masterid
    End Sub
    Private Sub frmContainerDeposit_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Dim me_ As New masterexpenses(0, 0D, Nothing, Nothing, "", Nothing, "", Nothing, Nothing, Nothing, "", "", 0D, Nothing)
            Dim myinvoicedetail As New invoicedetail(0, 0D, 0D, 0D, Nothing, Nothing, 0D, "", 0D, 0D, Nothing)
            ' When this returns Nothing, the container deposit rows are read instead, with total
            ' expenses forced to 0.
            Dim masterexcol As Collections.ArrayList = me_.selectmasterexpensesdeposit(_masterid)
            myinvoicedetail = myinvoicedetail.selectclientexpensesinvoice(_masterid)
            If Not IsNothing(masterexcol) Then
                ' Each row overwrites the same boxes, so the last row's figures are the ones left
                ' shown.
                For Each myme As masterexpenses In masterexcol
                    Me.txtPrevDeposit.Text = myme.deposit.amountpaid
                    Me.txtTotalExpenses.Text = myme.masterinvoiceamount
                    Me.txtClientExpenses.Text = myinvoicedetail.chargeamount
                    ' Amount due is total minus previous deposit minus client expenses: 1000 - 300
                    ' - 200 gives 500 with lblCheck hidden, while 1000 - 900 - 200 gives -100 and
                    ' shows lblCheck.
                    Me.txtAmountDue.Text = CDec(Me.txtTotalExpenses.Text) - CDec(Me.txtPrevDeposit.Text) - CDec(Me.txtClientExpenses.Text)
                    If CDec(Me.txtAmountDue.Text) < 0 Then
                        Me.lblCheck.Visible = True
                    Else
                        Me.lblCheck.Visible = False
                    End If
                Next
            Else
                Dim cont_ As New containerdeposit(0, 0D, Nothing, Nothing, Nothing)
                Dim mecol As Collections.ArrayList = cont_.selectcontainerdeposit(_masterid)
                If mecol.Count > 0 Then
                    For Each contdep_ As containerdeposit In mecol
                        Me.txtPrevDeposit.Text = contdep_.amountpaid
                        ' With no expense total here, amount due is just the negative of previous
                        ' deposit plus client expenses, so any positive deposit shows lblCheck.
                        Me.txtTotalExpenses.Text = 0
                        Me.txtClientExpenses.Text = myinvoicedetail.chargeamount
                        Me.txtAmountDue.Text = CDec(Me.txtTotalExpenses.Text) - CDec(Me.txtPrevDeposit.Text) - CDec(Me.txtClientExpenses.Text)
                        If CDec(Me.txtAmountDue.Text) < 0 Then
                            Me.lblCheck.Visible = True
                        Else
                            Me.lblCheck.Visible = False
                        End If
                    Next
                End If
            End If

        Catch ex As Exception

        End Try
    End Sub


    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Try
            Dim contdeposit_ As New containerdeposit(0, Nothing, Nothing, Nothing, Nothing)
            ' The master is built from _masterid with default values for its other arguments and
            ' is attached to the deposit being saved.
            Dim mymaster As New OceanMaster(_masterid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Nothing, "", "", Nothing, "", Nothing, Nothing, Nothing, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            ' The user built from ModMain.myuserid is stored with the payment as the person who
            ' entered it.
            Dim myuser As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
            contdeposit_.master = mymaster
            ' .Date drops the time of day, so only the calendar date is saved.
            contdeposit_.datepaid = Me.dtpDatePaid.Value.Date
            ' Text that CDec cannot convert ends in the Catch, with nothing saved and the error shown.
            contdeposit_.amountpaid = CDec(Me.txtAmountPaid.Text)
            contdeposit_.userdetail = myuser
            ' The form closes only when the add returns True; a False result leaves it open with
            ' no message.
            If contdeposit_.add_depositPayment() = True Then
                MsgBox("Success", MsgBoxStyle.Information, "")
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub


    ''' <summary>
    ''' Five boxes raise this, but only txtAmountPaid's length decides the button state, so text of
    ''' spaces still enables it.
    ''' </summary>
    Private Sub txtAmountPaid_TextChanged(sender As Object, e As EventArgs) Handles txtAmountPaid.TextChanged, txtClientExpenses.TextChanged, txtTotalExpenses.TextChanged, txtPrevDeposit.TextChanged, txtAmountDue.TextChanged
        If Me.txtAmountPaid.Text.Length <> 0 Then
            Me.btnAdd.Enabled = True
        Else
            Me.btnAdd.Enabled = False
        End If
    End Sub
End Class
