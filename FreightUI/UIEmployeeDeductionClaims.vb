' Lets a user pick an employee, see each payroll deduction with its claimed and remaining amounts,
' and choose how a claim is paid. Picking an employee stores its id in empid and rebuilds the
' list. Clicking a row shows that row's balance, reads the employee id back from the row and
' enables the main panel. The pay mode switches between the cheque and cash-in-hand panels and
' checks the recorded cash balance.
Imports LansaVex
Public Class UIEmployeeDeductionClaims
    Dim empid As Integer
    Private Sub UIEmployeeDeductionClaims_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        loademployees()

    End Sub
    Private Sub loademployees()
        Dim mc As New loadsticombos
        mc.loademployees(cboMyemployee)
    End Sub
    ''' <summary>
    ''' Adds one row per claim balance for empid. The subitem order is name, deduction, claimed,
    ''' remaining, employee id, which lvResults_Click reads by index. Any exception ends the fill
    ''' silently.
    ''' </summary>
    Private Sub fillListview()
        Try

            Dim mydedemp As New employee(empid)

            Dim pd As New payrollemployeeclaim
            pd.myemployee = mydedemp


            Dim alddeduc As ArrayList = pd.selectPayrollClaimBalance()

            lvResults.Items.Clear()

            For Each mypd As payrollemployeeclaim In alddeduc
                Dim li As New ListViewItem(mypd.mydeduction.deduction.name)
                With li.SubItems

                    .Add(mypd.mydeduction.deductionamount)
                    .Add(mypd.claimamount)
                    ' Remaining balance: for example, a deduction of 500 with 200 claimed shows
                    ' 300.
                    .Add(mypd.mydeduction.deductionamount - mypd.claimamount)

                    .Add(mypd.myemployee.employeeid)

                End With
                lvResults.Items.Add(li)
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub cboMyemployee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMyemployee.SelectedIndexChanged
        empid = DirectCast(cboMyemployee.SelectedItem, employee).employeeid
        fillListview()
    End Sub

    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        ' Expects a selected row.
        With lvResults.SelectedItems(0)
            lblDeductionBalance.Text = .SubItems(3).Text
            empid = .SubItems(4).Text
        End With
        pnlMain.Enabled = True
    End Sub
    Private Sub cboPayMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPayMode.SelectedIndexChanged
        ' Any mode other than "Cheque" shows the cash panel.
        If cboPayMode.Text = "Cheque" Then
            pnlCheque.Visible = True
            pnlCashInHand.Visible = False
        Else
            pnlCheque.Visible = False
            pnlCashInHand.Visible = True
        End If
        If cboPayMode.Text = "Cash in hand" Then
            pnlCashInHand.Visible = True
            Dim ai As New accountItem
            ai = ai.selectcashbalance(1)
            lblCashInHand.Text = ai.AccountItemBalance
            ' A zero cash balance sends the mode back to "Cheque".
            If lblCashInHand.Text = 0.0 Then
                MsgBox("No cash in hand recorded", MsgBoxStyle.Information, "No cash in hand")
                cboPayMode.Text = "Cheque"
            End If
        End If
    End Sub


End Class
