' Prints salary and allowance bank letters for a chosen salary date, bank, allowance and two
' signatories. On load it fills the bank, allowance and both signatory combos, and each combo
' choice stores its id in a form field. The letter button saves the two signatories against the
' salary date, then Process refills every table of dsPayRollStuff, and only then are the two
' report viewers refreshed. All loaders share mycon and MySqlDataAdapter1, each pointing the
' adapter's SelectCommand at its own command before Fill, so they must run one after another.
Imports LansaVex
Imports MySql
Imports MySql.Data.MySqlClient
Public Class UIBankLetters
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Stays 0 until a bank is picked, and BankDetails then queries with bank id 0.
    ''' </summary>
    Dim myBankid As Integer = 0
    Dim ybankid As Integer

    Dim mycon As New conn
    Dim Signed As String = ""
    ''' <summary>
    ''' Defaults to 0, so AllowanceDetails queries allowance 0 until the user commits a choice.
    ''' </summary>
    Dim allowID As Integer
    Private Sub UIBankLetters_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadEmpBanks()
        loadAllowances()
        loadSignatories()
    End Sub
    Private Sub loadEmpBanks()
        cb.loadbanks(cboEmpBank)
    End Sub
    Private Sub loadAllowances()
        cb.loadallowances(cboAllowance)
    End Sub
    Private Sub loadSignatories()
        cb.loadSeniorManagers(cboSignature1)
        cb.loadSeniorManagers(cboSignature2)
    End Sub
    ''' <summary>
    ''' Each step clears and refills its own table. Apart from Dates, which reads dtpDate, every
    ''' step that takes a date reads dtpSalaryDate.
    ''' </summary>
    Private Sub Process()
        Dates()
        currency()
        companydetails()
        SalaryDetails()
        AllowanceDetails()
        BankDetails()
        GeneralManager()
        FinanceManager()

    End Sub
    ''' <summary>
    ''' Empties both date tables, but adds a row only to dtDates, holding just the date part of
    ''' dtpDate, so dtSalaryDate stays empty. Any exception is swallowed.
    ''' </summary>
    Sub Dates()
        Try
            Me.dsPayRollStuff.dtSalaryDate.Clear()
            Me.dsPayRollStuff.dtDates.Clear()
            Dim cola As DataColumn = dsPayRollStuff.Tables("dtDates").Columns(0)
            Dim row1 As DataRow

            row1 = dsPayRollStuff.Tables("dtDates").NewRow()


            row1("datefrom") = dtpDate.Value.Date

            dsPayRollStuff.dtDates.Rows.Add(row1)

        Catch ex As Exception

        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Clears the table before connecting, so a failed query leaves it empty for the report rather
    ''' than holding the previous letter's rows.
    ''' </summary>
    Private Sub AllowanceDetails()
        Dim mcmd As New MySql.Data.MySqlClient.MySqlCommand
        Me.dsPayRollStuff.dtAllowanceLetter.Clear()

        Try

            If (mycon.connect) Then
                With mcmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSelectLetterAllowancedetail"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pAllowanceID", allowID)
                    .Parameters.AddWithValue("pDate", dtpSalaryDate.Value.Date)

                    Me.MySqlDataAdapter1.SelectCommand = mcmd
                End With
            End If
            ' Fill sits outside the If, and any exception it raises is caught and ignored.
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtAllowanceLetter)

        Catch ex As Exception
        Finally
            ' Closes the connection shared through mycon._cn after each query, so the next loader
            ' opens it again with mycon.connect.
            If mcmd.Connection IsNot Nothing Then mcmd.Connection.Close()
            mcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the salary procedure with only the salary date, so it is not narrowed by bank,
    ''' allowance or signatory.
    ''' </summary>
    Private Sub SalaryDetails()
        Dim mcmd As New MySql.Data.MySqlClient.MySqlCommand

        Me.dsPayRollStuff.dtSalaryLetter.Clear()

        Try

            If (mycon.connect) Then
                With mcmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSelectEmployeeMonthSalaryDetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pSalaryDate", dtpSalaryDate.Value.Date)
                    Me.MySqlDataAdapter1.SelectCommand = mcmd


                End With
            End If
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtSalaryLetter)

        Catch ex As Exception
        Finally
            If mcmd.Connection IsNot Nothing Then mcmd.Connection.Close()
            mcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Fills dtGeneralManager from selectSignatoryManager2, while FinanceManager uses
    ''' selectSignatoryManager1. Both pass only the salary date.
    ''' </summary>
    Private Sub GeneralManager()
        Dim mcmd As New MySql.Data.MySqlClient.MySqlCommand

        Me.dsPayRollStuff.dtGeneralManager.Clear()

        Try

            If (mycon.connect) Then
                With mcmd
                    .Connection = mycon._cn
                    .CommandText = "selectSignatoryManager2"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpSalaryDate.Value.Date)
                    Me.MySqlDataAdapter1.SelectCommand = mcmd


                End With
            End If
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtGeneralManager)

        Catch ex As Exception
        Finally
            If mcmd.Connection IsNot Nothing Then mcmd.Connection.Close()
            mcmd.Dispose()
        End Try
    End Sub


    Private Sub FinanceManager()
        Dim mcmd As New MySql.Data.MySqlClient.MySqlCommand

        Me.dsPayRollStuff.dtFinanceManager.Clear()

        Try

            If (mycon.connect) Then
                With mcmd
                    .Connection = mycon._cn
                    .CommandText = "selectSignatoryManager1"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pdate", dtpSalaryDate.Value.Date)
                    Me.MySqlDataAdapter1.SelectCommand = mcmd


                End With
            End If
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtFinanceManager)

        Catch ex As Exception
        Finally
            If mcmd.Connection IsNot Nothing Then mcmd.Connection.Close()
            mcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' The bank id comes from the cboEmpBank selection handler.
    ''' </summary>
    Private Sub BankDetails()
        Dim mcmd As New MySql.Data.MySqlClient.MySqlCommand

        Me.dsPayRollStuff.dtBankDetails.Clear()

        Try

            If (mycon.connect) Then
                With mcmd
                    .Connection = mycon._cn
                    .CommandText = "payrollrptSelectCompanyBankDetails"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("pBankID", myBankid)

                    Me.MySqlDataAdapter1.SelectCommand = mcmd


                End With
            End If
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtBankDetails)

        Catch ex As Exception
        Finally
            If mcmd.Connection IsNot Nothing Then mcmd.Connection.Close()
            mcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' A plain SQL text query with no parameters. Unlike the other loaders, it clears its table
    ''' only after the connection attempt.
    ''' </summary>
    Private Sub companydetails()
        Dim mcmd As New MySql.Data.MySqlClient.MySqlCommand

        Try

            If (mycon.connect) Then

                With mcmd
                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text

                    Me.MySqlDataAdapter1.SelectCommand = mcmd
                End With
            End If
            Me.dsPayRollStuff.dtCompany.Clear()
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCompany)

        Catch ex As Exception
        Finally
            If mcmd.Connection IsNot Nothing Then mcmd.Connection.Close()
            mcmd.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Takes no parameters, so the currency rows do not depend on any selection on the form.
    ''' </summary>
    Sub currency()
        Dim mcmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            Me.dsPayRollStuff.dtCurrency.Clear()

            If (mycon.connect) Then
                With mcmd
                    .Connection = mycon._cn
                    .CommandText = "PayrollrptSelectCurrency"
                    .CommandType = CommandType.StoredProcedure
                    Me.MySqlDataAdapter1.SelectCommand = mcmd
                End With
            End If
            MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCurrency)

        Catch ex As Exception
        Finally
            If mcmd.Connection IsNot Nothing Then mcmd.Connection.Close()
            mcmd.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' AddSignatory runs first, so the signatory queries in Process, which take the same salary
    ''' date, run after the save.
    ''' </summary>
    Private Sub report()

        AddSignatory()

        Process()
        ' Refreshing after Process lets both viewers render the freshly filled tables.
        rptVwAllowance.RefreshReport()
        rptVwSalary.RefreshReport()
    End Sub
    Private Sub btnLetter_Click(sender As Object, e As EventArgs) Handles btnLetter.Click
        report()
    End Sub

    Private Sub cboEmpBank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboEmpBank.SelectedIndexChanged
        ' Fires on every index change, including ones made in code, and casts the item to bank
        ' without a guard.
        myBankid = (CType(cboEmpBank.SelectedItem, bank)).bankid
    End Sub

    ''' <summary>
    ''' SelectionChangeCommitted fires only on a user's choice, so refilling the combo in code does
    ''' not change allowID.
    ''' </summary>
    Private Sub cboAllowance_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboAllowance.SelectionChangeCommitted
        allowID = (CType(cboAllowance.SelectedItem, allowance)).allowanceid
    End Sub
    ''' <summary>
    ''' Both stay 0 until a signatory is chosen, and zeros are passed to AddPayrollSignatories when
    ''' none is picked.
    ''' </summary>
    Dim sigEmp1 As Integer = 0, sigEmp2 As Integer = 0
    Dim cb As New loadsticombos
    Private Sub cboSignature1_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboSignature1.SelectionChangeCommitted
        Try
            ' If the cast fails, the exception is ignored and sigEmp1 keeps its previous value.
            sigEmp1 = (CType(cboSignature1.SelectedItem, employee)).employeeid
        Catch ex As Exception
        End Try
    End Sub
    Private Sub cboSignature2_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboSignature2.SelectionChangeCommitted
        Try
            sigEmp2 = (CType(cboSignature2.SelectedItem, employee)).employeeid
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' A failure while saving is ignored, and report still goes on to build the letters.
    ''' </summary>
    Private Sub AddSignatory()
        Try
            Dim aemp As New employee
            aemp.AddPayrollSignatories(dtpSalaryDate.Value.Date, sigEmp1, sigEmp2)
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Reloading the list drops the committed choice, so sigEmp2 is reset to 0 to match the
    ''' unselected combo.
    ''' </summary>
    Private Sub lnkRefreshSignature2_LinkClicked(sender As Object, e As EventArgs) Handles lnkRefreshSignature2.LinkClicked
        cb.loadSeniorManagers(cboSignature2)
        sigEmp2 = 0
    End Sub
End Class
