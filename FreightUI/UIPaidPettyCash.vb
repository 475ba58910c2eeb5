' Shows one day's petty cash expenses for one currency in a list view, with their total and a
' record count, and opens a daily summary form for printing. Only the two-argument constructor
' sets the currency and fills the list at once. After that, closing the date picker reloads the
' list through the same fill_Listview routine.
Imports LansaVex

Public Class UIPaidPettyCash
    Dim auser As New User(myuserid)
    ''' <summary>
    ''' Sum of expenseamount over the listed rows; reset to zero on each reload.
    ''' </summary>
    Dim totalexpenses As Decimal = 0
    Dim CurrencyId As Integer
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub New(ByVal vdate As Date, ByVal vCurrencyId As Integer)
        InitializeComponent()
        ' Must be set before fill_Listview, because the query object takes its currency from this
        ' value.
        CurrencyId = vCurrencyId
        Me.dtpDate.Value = vdate
        Call fill_Listview()
    End Sub


    Private Sub UIPaidPettyCash_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub dtpDate_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpDate.CloseUp

        Try

            ' A failed reload is shown as an error message and the form stays open.
            fill_Listview()
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Paid Petty Cash", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub
    Private Sub fill_Listview()
        Dim counter As Integer = 0
        Dim records As ArrayList
        Dim ptcobj As New pettycashtransaction() With {.Currency = New freightcurrency(CurrencyId)}
        totalexpenses = 0
        Me.lvResults.Items.Clear()
        ' The same date is passed as both bounds, and .Date drops the time, so only that day's
        ' expenses are returned.
        records = ptcobj.selectexpenseList(Me.dtpDate.Value.Date, Me.dtpDate.Value.Date)
        For Each rec As pettycashtransaction In records
            Dim lvitem As ListViewItem

            lvitem = New ListViewItem(rec.myexpensedescription.chargename + "  |  " + rec.myexpensedescription.type)
            lvitem.SubItems.Add(rec.expenseamount)
            lvitem.SubItems.Add(rec.recipient.Name)
            lvitem.SubItems.Add(rec.myexpensedescription.Account.accountName)
            lvitem.SubItems.Add(rec.expenseuser.name)
            lvitem.SubItems.Add(rec.expenseuser.userid)
            lvitem.SubItems.Add(rec.myoceanmaster.oceanmasterid)
            lvitem.SubItems.Add(rec.customer.clientid)
            lvitem.SubItems.Add(rec.pettycashtransid)
            lvitem.SubItems.Add(rec.myoceanmaster.billoflading)
            lvitem.SubItems.Add(rec.PettyCashDescription)
            ' The whole record stays on the row for later use.
            lvitem.Tag = rec
            Me.lvResults.Items.Add(lvitem)
            counter = counter + 1
            ' For example, amounts of 10.50 and 4.25 give a total of 14.75, and the label reads "2
            ' Records Found".
            totalexpenses = totalexpenses + rec.expenseamount
        Next

        lblTotalExpenses.Text = totalexpenses
        ' The singular wording is used only for exactly one row; an empty day shows "0 Records
        ' Found".
        If counter = 1 Then
            lblResults.Text = 1 & " Record Found"

        Else
            lblResults.Text = counter & " Records Found"
        End If

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' The summary form receives only the date, not the currency.
        Dim frmdailypettycash As New UINewDailySummary(Me.dtpDate.Value.Date)
        frmdailypettycash.MdiParent = MainForm1
        frmdailypettycash.Show()

    End Sub
End Class
