''' <summary>
''' Demurrage waiver letter: the packages of a bill of lading and the shipping line asked to waive
''' the demurrage, handed to the report viewer.
''' </summary>
Public Class UIWaiver

    Private dsReports As New dsReports

    Private Sub loadShipLines()
        Dim cb As New loadsticombos
        cb.loadWaiverShipline(cboShipLine)
    End Sub

    ''' <summary>
    ''' One waiver row for each package of the bill of lading, from the packages the BL holds.
    ''' </summary>
    Private Sub fillWaiver()
        dsReports.dtWaiver.Clear()
        Dim pkg As New LansaVex.package
        Dim pkgs As ArrayList = pkg.selectpackagebyHouseBL(txtBillofLading.Text.Trim)
        If pkgs Is Nothing Then Exit Sub
        For Each p As LansaVex.package In pkgs
            Dim row As dsReports.dtWaiverRow = dsReports.dtWaiver.NewdtWaiverRow
            row.billoflading = txtBillofLading.Text.Trim.ToUpper
            row.description = p.description & ""
            row.noofpkgs = CStr(p.NoOfPkgs)
            row.packagetype = p.packagetype & ""
            If p.client IsNot Nothing Then
                row.clientname = p.client.name & ""
                row.clientcity = p.client.city & ""
            End If
            dsReports.dtWaiver.Rows.Add(row)
        Next
    End Sub

    ''' <summary>
    ''' The demurrage days asked to be waived, in the report's days table.
    ''' </summary>
    Private Sub fillDays()
        dsReports.dtDemurageDays.Clear()
        Dim row As DataRow = dsReports.dtDemurageDays.NewRow
        row("Days") = txtDays.Text
        dsReports.dtDemurageDays.Rows.Add(row)
    End Sub

    Private Sub fillShipLine()
        dsReports.dtWaiverShipLine.Clear()
        Dim row As DataRow = dsReports.dtWaiverShipLine.NewRow
        row("shippingLineName") = cboShipLine.Text
        dsReports.dtWaiverShipLine.Rows.Add(row)
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            If txtBillofLading.Text.Trim = "" Then
                MsgBox("Please enter the bill of lading", MsgBoxStyle.Exclamation)
                txtBillofLading.Focus()
                Exit Sub
            End If
            If cboShipLine.Text.Trim = "" Then
                MsgBox("Please select the shipping line", MsgBoxStyle.Exclamation)
                cboShipLine.Focus()
                Exit Sub
            End If
            fillWaiver()
            fillShipLine()
            fillDays()
            lblResults.Text = dsReports.dtWaiver.Rows.Count & " Package(s)"
            ReportViewer1.RefreshReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps a shipping line typed in the box for the next letters.
    ''' </summary>
    Private Sub btnAddLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddLine.Click
        Try
            If cboShipLine.Text.Trim = "" Then
                MsgBox("Please type the shipping line to add", MsgBoxStyle.Exclamation)
                cboShipLine.Focus()
                Exit Sub
            End If
            Dim line As String = cboShipLine.Text.Trim
            Dim wh As New LansaVex.warehouse
            If wh.addWaiverShipline(line) Then
                lblSaveResults.Text = "Shipping Line Added"
                loadShipLines()
                cboShipLine.Text = line
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub

    Private Sub UIWaiver_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' A shipping line not yet listed can be typed in and added.
            cboShipLine.DropDownStyle = ComboBoxStyle.DropDown
            loadShipLines()
            ReportViewer1.LocalReport.ReportEmbeddedResource = "FreightUI.rptWaiver.rdlc"
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsReports_dtWaiver", dsReports.dtWaiver))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsReports_dtWaiverShipLine", dsReports.dtWaiverShipLine))
            ReportViewer1.LocalReport.DataSources.Add(New Microsoft.Reporting.WinForms.ReportDataSource("dsReports_dtDemurageDays", dsReports.dtDemurageDays))
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
