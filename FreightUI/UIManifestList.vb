' Lists ocean master manifests in a ListView. The list loads by a date range at form load, on
' refresh or from a preset period picked in cboDate, or by a single bill of lading typed in or
' chosen through UICurrentShipment. Each row keeps its OceanMaster in Tag. Selecting a row stores
' its bill, container and master id in fields and shows a tooltip of the consignees and notify
' parties of its norrarix records. The toolbar handlers then open a maximized MDI child of
' MainForm1 built from those stored fields, so a row should be selected, or a bill typed, before
' they are used.
Imports LansaVex
Public Class UIManifestList
    Private _billofLading As String
    ''' <summary>
    ''' Container of the last selected row, passed with the bill to the manifest forms; reset to
    ''' empty whenever the bill text box changes.
    ''' </summary>
    Private _container As String = ""
    Private _billofLading1 As String
    Private _billofLading2 As String
    ''' <summary>
    ''' The fill methods declare a local ar that hides this field, so it holds only the bills
    ''' gathered by tsMoreBLs_Click and is cleared at the start of each run.
    ''' </summary>
    Dim ar As New ArrayList
    ''' <summary>
    ''' Master id of the selected row, read from its seventh column and used to look up that
    ''' master's norrarix records.
    ''' </summary>
    Dim vmasterid As String
    ''' <summary>
    ''' Lists masters for a month and year in four columns: bill, ETA, container and voyage. The row
    ''' count goes to the status label, singular only at exactly one, so zero rows give "0 Records
    ''' Found".
    ''' </summary>
    Private Sub fill_Listview(ByVal month As String, ByVal year As String)
        Dim i As Integer = 0
        ' This instance exists only to call selectmasterManifest; the For Each below reassigns om
        ' to each returned record.
        Dim om As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        Dim ar As ArrayList
        lvManifest.Items.Clear()
        ar = om.selectmasterManifest(month, year)
        For Each om In ar
            Dim l As ListViewItem
            l = New ListViewItem(om.billoflading.ToString)
            l.SubItems.Add(om.eta)
            l.SubItems.Add(om.containernumber)
            l.SubItems.Add(om.voyage.ToString)
            ' Keeping the whole record in Tag lets later handlers reach it from the selected row.
            l.Tag = om
            lvManifest.Items.Add(l)
            i = i + 1
        Next
        If i = 1 Then
            stLblNumber.Text = 1 & " Record Found"
        Else
            stLblNumber.Text = i & " Records Found"
        End If
    End Sub
    ''' <summary>
    ''' Lists masters between two dates in seven columns. The selection handler reads the container
    ''' from subitem index 5 and the master id from index 6, so the order of these Add calls must
    ''' stay as it is.
    ''' </summary>
    Private Sub fill_Listview_interval(ByVal fromdate As Date, ByVal todate As Date)
        Dim i As Integer = 0
        Dim om As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        Dim ar As ArrayList
        lvManifest.Items.Clear()
        ar = om.selectmasterManifest_interval(fromdate, todate)
        ' A Nothing result leaves the list empty and the status label showing its previous count.
        If ar Is Nothing Then Exit Sub
        For Each om In ar
            Dim l As ListViewItem
            l = New ListViewItem(om.billoflading.ToString)
            l.SubItems.Add(om.eta)
            l.SubItems.Add(om.portofloading.name)
            l.SubItems.Add(om.shippingline.name)
            l.SubItems.Add(om.voyage.ToString)
            l.SubItems.Add(om.containernumber)
            l.SubItems.Add(om.oceanmasterid)
            l.Tag = om
            lvManifest.Items.Add(l)
            i = i + 1
        Next
        If i = 1 Then
            stLblNumber.Text = 1 & " Record Found"
        Else
            stLblNumber.Text = i & " Records Found"
        End If
    End Sub

    ''' <summary>
    ''' Same seven columns as the interval listing, filtered by the bill in txtHseBillofLading; it
    ''' runs only from btnOK, which is enabled only while that box holds text.
    ''' </summary>
    Private Sub fill_Listview_ByBL()
        Dim i As Integer = 0
        Dim om As New OceanMaster(0, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
        Dim ar As ArrayList
        lvManifest.Items.Clear()
        ar = om.selectmasterManifestByBL(txtHseBillofLading.Text)
        For Each om In ar
            Dim l As ListViewItem
            l = New ListViewItem(om.billoflading.ToString)
            l.SubItems.Add(om.eta)
            l.SubItems.Add(om.portofloading.name)
            l.SubItems.Add(om.shippingline.name)
            l.SubItems.Add(om.voyage.ToString)
            l.SubItems.Add(om.containernumber)
            l.SubItems.Add(om.oceanmasterid)
            l.Tag = om
            lvManifest.Items.Add(l)
            i = i + 1
        Next
        If i = 1 Then
            stLblNumber.Text = 1 & " Record Found"
        Else
            stLblNumber.Text = i & " Records Found"
        End If
    End Sub
    ''' <summary>
    ''' Loads the range the two date pickers hold when the form opens; a load error is shown as a
    ''' message rather than stopping the form.
    ''' </summary>
    Private Sub UIMainfestList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            fill_Listview_interval(dtpFrom.Value.Date, dtpTo.Value.Date)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Manifest List")
        End Try
    End Sub
    ''' <summary>
    ''' Runs on both selection change and click. The print buttons are enabled before the Try, so
    ''' they stay enabled even when nothing is selected and SelectedItems.Item(0) throws; that
    ''' exception, like any other here, is dropped without a message.
    ''' </summary>
    Private Sub lvManifest_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvManifest.SelectedIndexChanged, lvManifest.Click
        tsPrintManifest.Enabled = True
        tsManifestLess.Enabled = True
        Try
            Dim l As ListViewItem
            l = lvManifest.SelectedItems.Item(0)
            _billofLading = l.Text
            _container = l.SubItems(5).Text
            vmasterid = l.SubItems(6).Text
            l = Nothing
            ' This house object only carries the master id into selectnorrarixs. The loop below
            ' replaces it with each returned house.
            Dim oh As New norrarix(0, Nothing, "", New OceanMaster(vmasterid, Date.MinValue, "", 0, "", "", Date.MinValue, Nothing, Nothing, Nothing, Nothing, 0D, 0D, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, Date.MinValue, "", "", Nothing, "", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7), "", 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing)
            Dim str0 As String = ""
            Dim oharray As ArrayList = oh.selectnorrarixs
            ' With no houses for the master the tooltip says so. Otherwise each house adds one
            ' line of consignee name, "  Notify: " and notify, so two houses give a blank first
            ' line followed by two lines.
            If oharray.Count = 0 Then
                ToolTip2.SetToolTip(lvManifest, "No consignee entered")
            Else
                For Each oh In oharray
                    str0 = str0 & vbNewLine & oh.consignee.name & "  Notify: " & oh.notify
                Next
                ToolTip2.SetToolTip(lvManifest, str0 & vbNewLine)
            End If
        Catch ex As Exception

        End Try
    End Sub
    'print manifest
    Private Sub PrintDetailedInvoiceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintDetailedInvoiceToolStripMenuItem.Click, tsPrintManifest.Click
        ' Uses the bill and container stored by the last selection or typed bill; after typing a
        ' bill the container is empty.
        Dim frm As New UIManifest(_billofLading, _container)
        frm.MdiParent = MainForm1
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
    End Sub

    Private Sub btnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRefresh.Click
        Try
            fill_Listview_interval(dtpFrom.Value.Date, dtpTo.Value.Date)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Manifest List")
        End Try
    End Sub

    ''' <summary>
    ''' Each preset sets both pickers and then clicks btnRefresh, which reloads through
    ''' fill_Listview_interval. Text that matches no preset changes nothing, and any error here is
    ''' dropped without a message.
    ''' </summary>
    Private Sub cboDate_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboDate.SelectionChangeCommitted
        Try
            If cboDate.Text = "Today" Then
                dtpFrom.Value = Now.Date
                dtpTo.Value = Now.Date
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month" Then
                Dim day1, lastday As Integer
                day1 = 1
                ' DaysInMonth gives the real month end, for example 29 for February in a leap
                ' year, so the New Date call is never given a day the month lacks.
                lastday = Date.DaysInMonth(Now.Year, Now.Month)
                Dim firstDate As New Date(Now.Year, Now.Month, day1)
                Dim secondDate As New Date(Now.Year, Now.Month, lastday)
                dtpFrom.Value = firstDate
                dtpTo.Value = secondDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This month to date" Then
                ' Starts on the first of the month and ends today; lastday is computed, but the
                ' end date comes from Date.Today.
                Dim day1, lastday As Integer
                day1 = 1
                lastday = Date.DaysInMonth(Now.Year, Now.Month)
                Dim firstDate As New Date(Now.Year, Now.Month, day1)
                Dim secondDate As Date = Date.Today
                dtpFrom.Value = firstDate
                dtpTo.Value = secondDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Yesterday" Then
                Dim duration As System.TimeSpan = New System.TimeSpan(1)
                Dim firstDate As Date = Now.Date.Subtract(duration)
                dtpFrom.Value = firstDate
                dtpTo.Value = firstDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last month" Then
                ' In January month1 becomes 0, so it wraps to 12 and the year drops by one;
                ' DaysInMonth then returns 31 for that December.
                Dim day1, lastday, month1, year1 As Integer
                day1 = 1
                month1 = Now.Month - 1
                If month1 = 0 Then
                    month1 = 12
                    year1 = Now.Year - 1
                Else
                    year1 = Now.Year
                End If
                Dim firstDate As New Date(year1, month1, day1)
                lastday = Date.DaysInMonth(year1, month1)
                Dim secondDate As New Date(year1, month1, lastday)
                dtpFrom.Value = firstDate
                dtpTo.Value = secondDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year" Then
                Dim firstDate As New Date(Now.Year, 1, 1)
                Dim secondDate As New Date(Now.Year, 12, 31)
                dtpFrom.Value = firstDate
                dtpTo.Value = secondDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year" Then
                Dim firstDate As New Date(Now.Year - 1, 1, 1)
                Dim secondDate As New Date(Now.Year - 1, 12, 31)
                dtpFrom.Value = firstDate
                dtpTo.Value = secondDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "This year to date" Then
                Dim firstDate As New Date(Now.Year, 1, 1)
                Dim secondDate As Date = Date.Today
                dtpFrom.Value = firstDate
                dtpTo.Value = secondDate
                btnRefresh.PerformClick()
            ElseIf cboDate.Text = "Last year to date" Then
                Dim firstDate As New Date(Now.Year - 1, 1, 1)
                ' AddYears keeps the same month and day one year back; from February 29 it lands
                ' on February 28.
                Dim secondDate As Date = Date.Today.AddYears(-1)
                dtpFrom.Value = firstDate
                dtpTo.Value = secondDate
                btnRefresh.PerformClick()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsManifestShippers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsManifestShippers.Click
        Dim frm As New UIManifestShipper(_billofLading, _container)
        frm.MdiParent = MainForm1
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
    End Sub

    ''' <summary>
    ''' After the To picker closes, a To date earlier than From pulls From back to it, so this edit
    ''' never leaves an inverted range; changing From alone is not checked here.
    ''' </summary>
    Private Sub dtpTo_CloseUp(ByVal sender As Object, ByVal e As System.EventArgs) Handles dtpTo.CloseUp
        Try
            If dtpTo.Value < dtpFrom.Value Then
                dtpFrom.Value = dtpTo.Value
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub tsManifestWt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsManifestWt.Click
        ' This form is built from the bill alone, without the container.
        Dim frm As New UIManifestTorranex(_billofLading)
        frm.MdiParent = MainForm1
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
    End Sub

    ''' <summary>
    ''' Collects the text of every selected row into ar; _container ends as the container of the
    ''' last selected row.
    ''' </summary>
    Private Sub tsMoreBLs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsMoreBLs.Click
        Try
            Dim i As Integer = 0
            ar.Clear()
            For i = 0 To lvManifest.SelectedItems.Count - 1
                Dim l As ListViewItem
                l = lvManifest.SelectedItems.Item(i)
                ar.Add(l.Text)
                _container = l.SubItems(5).Text
                l = Nothing
            Next
            Dim arr As ArrayList = ar
            ' Only exactly two bills reach the combined form. Any other count is refused with a
            ' message.
            If ar.Count <> 2 Then
                MsgBox("Can only comine 2 BLs", MsgBoxStyle.Information, "No. of BLs")
                Exit Sub
            End If
            ' The two bills go in selection order, with an empty third argument.
            Dim frMore As New UIManifestMoreBLs(ar(0), ar(1), "")
            frMore.MdiParent = MainForm1
            frMore.WindowState = FormWindowState.Maximized
            frMore.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsManifestLess.Click
        Dim frm As New UIManifestLess(_billofLading, _container)
        frm.MdiParent = MainForm1
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
    End Sub

    Private Sub ToolStripButton1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsPlainManifest.Click
        Dim frm As New UIManifestDravavik(_billofLading, _container)
        frm.MdiParent = MainForm1
        frm.WindowState = FormWindowState.Maximized
        frm.Show()
    End Sub

    Private Sub btnSelectBL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectBL.Click
        Try
            ' The dialog is modal, so MasterBillOfLading is read only after it closes. Resetting
            ' it to empty means a later click fills the box only if the value is set again.
            UICurrentShipment.ShowDialog()
            If MasterBillOfLading = "" Then Exit Sub
            txtHseBillofLading.Text = MasterBillOfLading
            MasterBillOfLading = ""
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Setting the text, by typing or from btnSelectBL, overrides any bill taken from a selected
    ''' row and clears its container, so the print forms then get this bill with an empty container.
    ''' </summary>
    Private Sub txtHseBillofLading_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHseBillofLading.TextChanged
        _billofLading = txtHseBillofLading.Text
        _container = ""
        If txtHseBillofLading.TextLength > 0 Then
            btnOK.Enabled = True
        Else
            btnOK.Enabled = False
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        fill_Listview_ByBL()
    End Sub
End Class
