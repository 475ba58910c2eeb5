''' <summary>
''' A search form that looks up a container's status on a shipping line's tracking web page in an
''' embedded browser. The constructor picks the line from a free-text name, and the search button
''' builds the tracking address from the selected line and container number. Every navigation goes
''' through Navigate, which normalises the address first. Browser events keep the progress bar and
''' address box in step with the page being shown.
''' </summary>
Public Class UIBrowser


    Dim cntNum As String

    Sub New()
        InitializeComponent()
    End Sub

    Sub New(ByVal cnt As String, ByVal shipline As String)
        InitializeComponent()
        cntNum = cnt
        txtContainerNo.Text = cnt
        ' Matching upper-cases the name and tests for substrings, so it ignores case, and the
        ' first branch that matches wins. A name that contains keywords from two branches gets the
        ' earlier label. shipline must not be Nothing, or ToUpper throws.
        If shipline.ToUpper.Contains("DELMAS") Or shipline.ToUpper.Contains("CMA-CGM") Then
            cboShippingLine.Text = "DELMAS"
        ElseIf shipline.ToUpper.Contains("MSC") Or shipline.ToUpper.Contains("MEDITERRANEAN") Then
            cboShippingLine.Text = "MSC"
        ElseIf shipline.ToUpper.Contains("MOL") Or shipline.ToUpper.Contains("MITSUI") Then
            cboShippingLine.Text = "MOL"
        ElseIf shipline.ToUpper.Contains("PIL") Or shipline.ToUpper.Contains("PACIFIC") Then
            cboShippingLine.Text = "PIL"
        ElseIf shipline.ToUpper.Contains("MAERSK") Or shipline.ToUpper.Contains("MAERSK") Then
            cboShippingLine.Text = "MAERSK"
        ElseIf shipline.ToUpper.Contains("INTERMOD") Or shipline.ToUpper.Contains("INTERMODAL") Then
            cboShippingLine.Text = "INTERMODAL"
        Else
            ' An unrecognised name leaves the line blank, so Search does nothing until the user
            ' picks one.
            cboShippingLine.Text = ""
        End If

        Me.Text = "Search for Container: " & cnt

    End Sub


    ''' <summary>
    ''' Silently ignores input it cannot browse to, so callers need no validation of their own.
    ''' </summary>
    Private Sub Navigate(ByVal address As String)
        If String.IsNullOrEmpty(address) Then Return
        If address.Equals("about:blank") Then Return
        If Not address.StartsWith("http://") And _
           Not address.StartsWith("https://") Then
            address = "http://" & address
        End If

        ' If the text still isn't a valid absolute URI, the Uri constructor throws and the request
        ' is dropped without a message.
        Try
            WebBrowser1.Navigate(New Uri(address))
        Catch ex As System.UriFormatException
            Return
        End Try

    End Sub

    Private Sub UIBrowser_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disposes the browser control as the form closes so its page resources are released with
        ' the form.
        WebBrowser1.Dispose()
    End Sub

    Private Sub btnGo_Click(sender As System.Object, e As System.EventArgs) Handles tsbtnGo.Click
    End Sub

    ''' <summary>
    ''' The container number is pasted into the query string as typed, with no escaping. A label
    ''' that matches no branch does nothing.
    ''' </summary>
    Private Sub btnSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnSearch.Click
        If cboShippingLine.Text = "MSC" Then
            Me.Navigate("http://www.mscgva.ch/php/MscTracking.php?edCtr=" & txtContainerNo.Text & "&btSearchCtr=Search")
        ElseIf cboShippingLine.Text = "DELMAS" Then
            Me.Navigate("http://www.cma-cgm.com/en/eBusiness/Tracking/Default.aspx?contnum=" & txtContainerNo.Text)
        ElseIf cboShippingLine.Text = "SAFMARINE" Then
            Me.Navigate("http://mysaf.safmarine.com/eTrack3Web/user/UnRegSimpleTrackingResults?searchType=Container&searchNumberString=" & txtContainerNo.Text & "#")
        ElseIf cboShippingLine.Text = "PIL" Then
            Me.Navigate("https://www.pilship.com/ecms-server/Public/dsp.jsp?id=2006000128&searchby=cn&tf1=" & txtContainerNo.Text)
        ElseIf cboShippingLine.Text = "MAERSK" Then
            ' This page and the next two don't take the container number in the address, so they
            ' only open the line's search page.
            Me.Navigate("http://www.maerskline.com/appmanager/maerskline/public?_nfpb=true&_nfls=false&_pageLabel=page_tracking3_trackSimple")
        ElseIf cboShippingLine.Text = "MOL" Then
            Me.Navigate("https://www.molpower.com/VLCWeb/UIINSTATrack/INSTATrackSearch.aspx")
        ElseIf cboShippingLine.Text = "INTERMODAL" Then
            Me.Navigate("http://www.motintermodal.com/en/tracking.shtml")
        End If
    End Sub

    ''' <summary>
    ''' Lines whose tracking page needs no container number load as soon as they are chosen, without
    ''' waiting for Search.
    ''' </summary>
    Private Sub cboShippingLine_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cboShippingLine.SelectedIndexChanged
        If cboShippingLine.Text = "MAERSK" Then
            Me.Navigate("http://www.maerskline.com/appmanager/maerskline/public?_nfpb=true&_nfls=false&_pageLabel=page_tracking3_trackSimple")
        ElseIf cboShippingLine.Text = "MOL" Then
            Me.Navigate("https://www.molpower.com/VLCWeb/UIINSTATrack/INSTATrackSearch.aspx")
        ElseIf cboShippingLine.Text = "INTERMODAL" Then
            Me.Navigate("http://www.motintermodal.com/en/tracking.shtml")
        End If
    End Sub

    Private Sub WebBrowser1_ProgressChanged(sender As Object, e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles WebBrowser1.ProgressChanged
        ProgressBar.Maximum = e.MaximumProgress
        ' Negative progress values are raised to Minimum so the assignment stays in the bar's
        ' range.
        ProgressBar.Value = Math.Max(ProgressBar.Minimum, e.CurrentProgress)
    End Sub

    Private Sub tsbtnBack_Click(sender As System.Object, e As System.EventArgs) Handles tsbtnBack.Click
        Me.WebBrowser1.GoBack()
    End Sub

    Private Sub tsbtnRefresh_Click(sender As System.Object, e As System.EventArgs) Handles tsbtnRefresh.Click
        Me.WebBrowser1.Refresh()
    End Sub

    Private Sub tstxtAddress_KeyUp(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles tstxtAddress.KeyUp
        If e.KeyCode = Keys.Enter Then
            ' Enter in the address box acts like clicking the Go button.
            tsbtnGo.PerformClick()
        End If
    End Sub


    Private Sub ToolStripLabel1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripLabel1.Click
        Navigate("http://www.track-trace.com/container")
    End Sub

    Private Sub webBrowser1_Navigated(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        ' Shows the URL the browser actually reached, including after redirects, Back and links
        ' clicked on the page.
        tstxtAddress.Text = WebBrowser1.Url.ToString()
    End Sub

    Private Sub btnGCNet_Click_1(sender As System.Object, e As System.EventArgs) Handles btnGCNet.Click
    End Sub

    Private Sub UIBrowser_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
    End Sub

End Class
