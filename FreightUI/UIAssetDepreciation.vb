' Shows the depreciation history of one fixed asset and records a new depreciation for it. The
' form is opened with an asset ID, a currency and a description. On Load it fills the currency
' list, rebuilds the history list view from selectAssetDepreciations, and reads the asset's
' depreciation percent and acquisition date. Picking a year enables Process, which confirms the
' percent, calls Depreciate and then reloads the history. Each reload starts the timer, whose
' first tick clears the status labels and stops it.
Imports LansaVex
Public Class UIAssetDepreciation
    Dim auser As New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    Dim assetID As Integer
    Dim lastDepYear, todayDate As DateTime
    Dim Curr As freightcurrency = Nothing
    Dim AssetDescription As String
    Dim faType As String
    Dim asset As New fixedasset(0, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
    Dim lb As New loadsticombos
    Dim depPercent As Decimal
    Dim dateAcquired As Date
    Dim CurrencyId As Integer
    Dim noOfMonths As Integer

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub
    ''' <summary>
    ''' Load reads Curr.currencysymbol and Process reads Curr.freightcurrencyid, so this overload
    ''' supplies the values both need.
    ''' </summary>
    Public Sub New(ByVal assID As Integer, cur As freightcurrency, AssDescr As String)
        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        Me.assetID = assID
        Me.Curr = cur
        Me.AssetDescription = AssDescr
    End Sub
    Private Sub LoadAccountPeriods()
        Try
            Dim lb As New loadsticombos

            lb.loadActiveAccountPeriod(cboYear)
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' The combo is filled first, then CurrencyId and the combo text are set from the currency
    ''' returned by selectcurrency; Load later replaces that text with Curr's symbol.
    ''' </summary>
    Private Sub loadcurrencies()
        lb.loadfreightcurrencies(cboCurrency)

        Dim cur As New currency(0, "")
        Dim account As New client(0, "", "", "", "", "", "", "", "", "", 0.0, 1, "", New User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), "", 0, False, "", "", Nothing, 0)
        cur = cur.selectcurrency()
        Me.CurrencyId = cur.currencyid
        cboCurrency.Text = cur.currencyname

    End Sub
    ''' <summary>
    ''' selectDepPercent runs before any click can reach Process, so the confirmation shows the
    ''' asset's stored percent.
    ''' </summary>
    Private Sub UIAssetDepreciation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadcurrencies()
        select_Depreciations()
        todayDate = Now.Date
        selectDepPercent()
        cboCurrency.Text = Curr.currencysymbol

        lblAssetDescription.Text = Me.AssetDescription
    End Sub
    ''' <summary>
    ''' Rows are rebuilt from scratch, with columns in the order year, amount, net book value, ID;
    ''' lastDepYear ends holding the last row's year, or the starting date when no rows come back.
    ''' </summary>
    Private Sub select_Depreciations()
        Try
            Dim i As Integer
            Dim arr As ArrayList
            lastDepYear = "2001-01-01"
            i = 0
            Dim dep As New depreciation(0, Nothing, 0, Nothing, 0, 0, 0)
            lvDepreciation.Items.Clear()
            dep.asset = New fixedasset(assetID, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)

            arr = dep.selectAssetDepreciations()

            For Each dp As depreciation In arr
                Dim lvItem As New ListViewItem(CStr(dp.year))
                lvItem.SubItems.Add(dp.depreciationAmount)
                lvItem.SubItems.Add(dp.netBookValue)
                lvItem.SubItems.Add(dp.DepreciationID)
                lvDepreciation.Items.Add(lvItem)
                lastDepYear = dp.year
                i = i + 1
            Next
            ' Picks singular or plural wording, e.g. 0 rows gives "0 Records Found" and 1 gives "1
            ' Record Found".
            If i = 1 Then
                lblResults.Text = 1 & " Record Found"
            Else
                lblResults.Text = i & " Records Found"
            End If

            ' Every reload restarts the timer, so the count shown above is cleared on its next
            ' tick.
            worker.Start()


        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Any failure here is swallowed, leaving depPercent, dateAcquired and noOfMonths at their
    ''' previous values.
    ''' </summary>
    Private Sub selectDepPercent()
        Try
            Dim asset As New fixedasset(assetID, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)
            asset = asset.SelectFixedAssetByID()
            depPercent = asset.DepreciationPercent
            dateAcquired = asset.dateAcquired
            ' DateDiff with Month counts calendar month boundaries crossed, so an asset acquired
            ' on 31 January gives 1 on 1 February.
            noOfMonths = CInt(DateDiff(Microsoft.VisualBasic.DateInterval.Month, dateAcquired, Date.Now))
        Catch ex As Exception

        End Try
    End Sub
    Private Sub worker_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        worker.Stop()
    End Sub


    ''' <summary>
    ''' Handles cboYear despite its name; any year selection enables Process.
    ''' </summary>
    Private Sub cboDepartment_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboYear.SelectedIndexChanged
        btnProcess.Enabled = True
    End Sub
    Private Sub btnProcess_Click(sender As Object, e As EventArgs) Handles btnProcess.Click
        Try
            ' depPercent holds a fraction, so 0.15 is shown as "15 %"; Cancel skips the whole
            ' recording step.
            If MsgBox("Asset will be depreciated by " & depPercent * 100 & " % ", MsgBoxStyle.OkCancel, "Depreciation") = MsgBoxResult.Ok Then
                Dim dep As New depreciation(0, Nothing, 0, Nothing, 0, 0, 0)
                dep.asset = New fixedasset(assetID, "", "", Nothing, Nothing, 0, 0, Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, "", "", "", Nothing, 0, 0, 0, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, False, Nothing)

                ' The currency ID comes from Curr; only the rate is read from the screen. An empty
                ' or non-numeric rate makes CDec throw, the Catch shows it, and nothing is
                ' recorded.
                If dep.Depreciate(auser.userid, dtpdepDate.Value.Date, New freightcurrency(Curr.freightcurrencyid, "", CDec(txtBillCurRate.Text), "", Nothing, Nothing, "", "")) Then
                    lblResults.Text = "Depreciated"
                    ' Reloading adds the new row to the list and replaces this label with the
                    ' record count.
                    select_Depreciations()
                Else
                    lblResults.Text = "Error"
                End If
            End If

        Catch ex As Exception
            ' Errors from the rate parse or from Depreciate are shown to the user here, unlike the
            ' load routines, which ignore them.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Depreciation")
        End Try
    End Sub

    Private Sub cboCurrency_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboCurrency.SelectedIndexChanged
        ' The cast requires the selected item to be a freightcurrency; the rate is written as text
        ' so that Process can parse it back with CDec.
        txtBillCurRate.Text = CType(cboCurrency.SelectedItem, freightcurrency).exchangerate
        CurrencyId = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
    End Sub

    ''' <summary>
    ''' Changing the asset type overrides the percent loaded by selectDepPercent for the next
    ''' Process confirmation.
    ''' </summary>
    Private Sub cboFixedAssetType_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFixedAssetType.SelectedIndexChanged
        ' Rounds to a whole percent with halves to even, so 0.125 gives 0.12.
        depPercent = Math.Round(CType(cboFixedAssetType.SelectedItem, assettype).DeprPercent * 100, 0) / 100
    End Sub
End Class
