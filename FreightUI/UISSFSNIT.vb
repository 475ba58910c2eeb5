' A payroll report form that loads rows for a chosen salary date and tier from MySQL into the
' dsPayRollStuff DataSet, then refreshes three report viewers. On load the tier combo is filled.
' Picking a tier, closing the date picker or clicking Button1 runs report(). report() clears and
' refills each table in turn and then refreshes the viewers. The combo handler stores the tier
' percent and name in fields that SalaryDetails, SSFPercent and SSFTierName later read. Every
' query loader shares MySqlDataAdapter1 and swaps in its own SelectCommand, so the loaders run one
' after another.
Imports MySql.Data.MySqlClient
Imports LansaVex

Public Class UISSFSNIT
    ''' <summary>
    ''' Each loader uses _cn only after connect() returns True, and closes it in its Finally block.
    ''' </summary>
    Private mycon As New conn
    ''' <summary>
    ''' Stays 0.00 until a tier is chosen, so a report run from the button before any selection
    ''' sends pPercent = 0 and writes 0 into dtSSFPercent1.
    ''' </summary>
    Private tierPcnt As Decimal = 0.00
    ''' <summary>
    ''' Empty until a tier is chosen; SSFTierName copies it into the report as is.
    ''' </summary>
    Private tierName As String = ""

    Private Sub UISSF_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        loadTiers()
    End Sub

    Private Sub loadTiers()
        Dim loader As New loadsticombos
        loader.loadTierPercent(CboTierAccount)
    End Sub
    ''' <summary>
    ''' Builds a one-row table holding the selected tier percent for the viewers. Any error is
    ''' swallowed, which leaves the table cleared.
    ''' </summary>
    Public Sub SSFPercent()

        Try
            ' Clearing first keeps the table at exactly one row however many times report() runs.
            Me.dsPayRollStuff.dtSSFPercent1.Clear()

            Dim Col1 As DataColumn = Me.dsPayRollStuff.Tables("dtSSFPercent1").Columns.Item(0)
            Dim NewRow As DataRow = Me.dsPayRollStuff.Tables("dtSSFPercent1").NewRow()

            NewRow.Item("socialsecuritypercent") = tierPcnt

            Me.dsPayRollStuff.dtSSFPercent1.Rows.Add(NewRow)


        Catch ex As Exception

        Finally

        End Try
    End Sub
    Public Sub SSFTierName()

        Try
            ' dtBank is reused here as a carrier: its bankname column receives the tier name.
            Me.dsPayRollStuff.dtBank.Clear()

            Dim Col1 As DataColumn = Me.dsPayRollStuff.Tables("dtBank").Columns.Item(0)
            Dim NewRow As DataRow = Me.dsPayRollStuff.Tables("dtBank").NewRow()

            NewRow.Item("bankname") = tierName

            Me.dsPayRollStuff.dtBank.Rows.Add(NewRow)


        Catch ex As Exception

        Finally

        End Try
    End Sub


    Public Sub SalaryDetails()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            ' Clearing happens before the connect check, so a failed connection leaves the table
            ' empty instead of showing the previous date's rows.
            Me.dsPayRollStuff.dtSSF1.Clear()


            If mycon.connect() = True Then
                With mycom

                    .Connection = mycon._cn
                    .CommandText = "payrollrptSSFSSNIT"
                    .CommandType = CommandType.StoredProcedure
                    ' .Date drops the time part, so the procedure receives midnight of the picked
                    ' day.
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date)
                    ' Passing the current tier percent makes this result depend on the combo
                    ' selection. For example, choosing a tier with percent 5.5 sends 5.5.
                    .Parameters.AddWithValue("pPercent", tierPcnt)
                End With
                ' The shared adapter is repointed on every call. Whichever loader ran last owns
                ' SelectCommand.
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtSSF1)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Connection is set only when connect() succeeded. Otherwise it is Nothing and the
            ' close is skipped.
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same pattern as SalaryDetails, but its procedure takes only the date and its
    ''' rows go to dtSSF1old.
    ''' </summary>
    Public Sub SalaryDetailsold()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsPayRollStuff.dtSSF1old.Clear()


            If mycon.connect() = True Then
                With mycom

                    .Connection = mycon._cn
                    .CommandText = "payrollrptSSFSSNITold"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtSSF1old)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    Public Sub SSFPercentold()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsPayRollStuff.dtSSFPercentold.Clear()


            If mycon.connect() = True Then
                With mycom

                    .Connection = mycon._cn
                    ' Loads the whole table with no date or tier filter.
                    .CommandText = "select * from payrollsocialsecuritypercentold"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtSSFPercentold)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    Public Sub Dates()

        Try
            Dim Col1 As DataColumn = Me.dsPayRollStuff.Tables("dtSalaryDate").Columns.Item(0)
            ' Holds a single row with the picked date, which the viewers bind as the report date.
            Me.dsPayRollStuff.dtSalaryDate.Clear()
            Dim NewRow As DataRow = Me.dsPayRollStuff.Tables("dtSalaryDate").NewRow()

            NewRow.Item("SalaryDate") = dtpSalaryDate.Value.Date

            Me.dsPayRollStuff.dtSalaryDate.Rows.Add(NewRow)


        Catch ex As Exception

        Finally

        End Try
    End Sub
    Private Sub companydetails()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try


            Me.dsPayRollStuff.dtCompany.Clear()
            If mycon.connect() = True Then
                With mycom

                    .Connection = mycon._cn
                    .CommandText = "select * from companydetails"
                    .CommandType = CommandType.Text
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtCompany)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Reacts when the calendar dropdown closes rather than on ValueChanged, so scrolling through
    ''' dates does not rerun every query. Typed date edits are picked up through Button1.
    ''' </summary>
    Private Sub dtpSalaryDate_CloseUp(sender As Object, e As EventArgs) Handles dtpSalaryDate.CloseUp
        report()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        report()
    End Sub

    Private Sub CboTierAccount_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboTierAccount.SelectedIndexChanged
        Try
            ' CType fails if the item is not a payrollSSTiers, and .tierPercent fails if
            ' SelectedItem is Nothing. In either case Exit Sub skips report() and keeps the
            ' previous tier values.
            tierPcnt = CType(CboTierAccount.SelectedItem, LansaVex.payrollSSTiers).tierPercent
            tierName = CType(CboTierAccount.SelectedItem, LansaVex.payrollSSTiers).tierName

        Catch ex As Exception
            Exit Sub
        End Try
        report()
    End Sub
    ''' <summary>
    ''' Fills dtSSFTier2 by date only, so the tier selection does not affect it.
    ''' </summary>
    Public Sub SSFTier2()
        Dim mycom As New MySql.Data.MySqlClient.MySqlCommand
        Try
            Me.dsPayRollStuff.dtSSFTier2.Clear()


            If mycon.connect() = True Then
                With mycom

                    .Connection = mycon._cn
                    .CommandText = "payrollrptSSF2ndTier"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.AddWithValue("psalarydate", dtpSalaryDate.Value.Date)
                End With
                MySqlDataAdapter1.SelectCommand = mycom
                MySqlDataAdapter1.Fill(Me.dsPayRollStuff.dtSSFTier2)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If mycom.Connection IsNot Nothing Then mycom.Connection.Close()
            mycom.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Every table is loaded before any viewer refreshes, because all three viewers bind
    ''' dtSSFPercent1 and dtSalaryDate. Each loader shows its own errors, so a failed query
    ''' leaves its table unfilled and the reports still render.
    ''' </summary>
    Private Sub report()
        companydetails()
        Dates()
        SalaryDetails()
        SSFTier2()
        SSFPercent()
        SSFTierName()
        ReportViewer1.RefreshReport()
        ReportViewer2.RefreshReport()
        ReportViewer3.RefreshReport()
    End Sub

    Private Sub dtpSalaryDate_ValueChanged(sender As Object, e As EventArgs) Handles dtpSalaryDate.ValueChanged

    End Sub
End Class
