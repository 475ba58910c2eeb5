''' <summary>
''' Maintains freight currency records. A list view shows every record returned by the
''' freightcurrency object, and a panel of text boxes lets the user add, edit or delete one. The
''' caption of btnAdd holds the form's mode: Add and Edit open the panel, while Save and Update
''' validate the input and write it through saveInfo or updateInfo. btnExit in Cancel mode returns
''' the form to Add mode. Clicking a row copies its values and its id into the panel and lblId,
''' which updates and deletes then use, and status messages in lblSaveResults are cleared once by
''' the Worker timer. A separate combo box with an OK button renames the currency chosen in it.
''' </summary>
Public Class UICurrency1
    ''' <summary>
    ''' Id of the currency last committed in cboCurrency, set by its SelectionChangeCommitted
    ''' handler and read by updating(). If the user types a name without picking an item, it keeps
    ''' its previous value, which is 0 at first.
    ''' </summary>
    Dim curID As Integer
    Dim rate As String = ""

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If IsInvalidCharacter(cboCurrency.Text) = True Then
            lblMessage.Text = "Invalid Character Input"
            Exit Sub
        Else
            updating()
        End If
    End Sub

    ''' <summary>
    ''' Renames the combo's currency: the typed text is upper-cased and paired with curID, and
    ''' editcurrency's Boolean result picks the message.
    ''' </summary>
    Private Sub updating()
        Dim c As New LansaVex.currency(0, "")
        c.currencyname = cboCurrency.Text.ToUpper
        c.currencyid = curID
        If c.editcurrency = True Then
            lblMessage.Text = "Currency set"
        Else
            lblMessage.Text = "Not Set"
        End If
    End Sub

    ''' <summary>
    ''' The button caption is the state: Add leads to Save and Edit leads to Update. Save creates a
    ''' record, while Update writes over the record whose id is in lblId. The list is disabled while
    ''' the panel is open, so the selected row cannot change mid-edit.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtCurrencyName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                lblSaveResults.Text = ""
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtCurrencyName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                If IsInvalidCharacter(txtCurrencyName.Text) = True Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                Else
                    updateInfo()
                End If

            Case "&Save"
                If IsInvalidCharacter(txtCurrencyName.Text) = True Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                Else
                    saveInfo()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' One-shot timer: each status message starts Worker, and the first tick clears the label and
    ''' stops the timer, so messages disappear after one interval.
    ''' </summary>
    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Worker.Tick
        lblSaveResults.Text = ""
        Worker.Stop()
    End Sub

    ''' <summary>
    ''' In any mode other than Exit, the button acts as Cancel. It discards the panel's text and
    ''' restores Add mode, the enabled list and a disabled Delete button.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Empty fields are rejected before any object is built. A non-numeric rate makes CDec throw,
    ''' and the Catch then shows the exception text while leaving the form in Save mode with the
    ''' panel open so the user can correct it.
    ''' </summary>
    Private Sub saveInfo()
        Try
            If txtCurrencyName.Text = "" Or txtExchangeRate.Text = "" Or txtSymbol.Text = "" Then
                lblSaveResults.Text = "Value required"
                Worker.Start()
                Exit Sub
            End If

            Dim currency As New LansaVex.freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")

            currency.freightcurrency = txtCurrencyName.Text
            currency.exchangerate = CDec(txtExchangeRate.Text)
            currency.currencysymbol = txtSymbol.Text
            ' Stamps the record with the current user id; the other constructor arguments are
            ' fixed values.
            currency.freightcurrencyuser = New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

            If currency.addfreightcurrency = True Then
                lblSaveResults.Text = "Save Successful"
                cleaner()
            Else
                lblSaveResults.Text = "Save Unsuccessfull"
            End If
            ' The form is reset to Add mode whether or not the add succeeded, but the fields are
            ' cleared only on success.
            Worker.Start()
            Call fill_Listview()

            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            lvResults.Enabled = True
            btnDelete.Enabled = False
        Catch ex As Exception
            lblSaveResults.Text = "Save Unsuccessfull: " & ex.Message
            Worker.Start()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike saveInfo, the rate is checked with IsNumeric up front. On any rejection or failed
    ''' edit the method exits early, so the form stays in Update mode with the typed values intact.
    ''' </summary>
    Private Sub updateInfo()
        If txtCurrencyName.Text = "" Or txtExchangeRate.Text = "" Or txtSymbol.Text = "" Then
            lblSaveResults.Text = "Value required"
            Worker.Start()
            Exit Sub
        End If

        If Not IsNumeric(txtExchangeRate.Text) Then
            lblSaveResults.Text = "Invalid exchange rate"
            Worker.Start()
            Exit Sub
        End If

        Dim currency As New LansaVex.freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
        currency.freightcurrencyid = lblId.Text
        currency.freightcurrency = txtCurrencyName.Text
        currency.exchangerate = txtExchangeRate.Text
        currency.currencysymbol = txtSymbol.Text
        currency.freightcurrencyuser = New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)

        If currency.editfreightcurrency = True Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
            Worker.Start()
            Exit Sub
        End If
        lvResults.Enabled = True
        Call fill_Listview()
        Worker.Start()

        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
    End Sub

    ''' <summary>
    ''' Column order must match lvResults_Click: 0 name, 1 rate, 2 symbol, 3 user name, 4 stamp, 5
    ''' id. Any exception is swallowed, leaving the list empty or partly filled.
    ''' </summary>
    Private Sub fill_Listview()
        Try
            Dim i As Integer = 0
            Dim currency As New LansaVex.freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
            lvResults.Items.Clear()
            Dim currencylist As ArrayList = currency.seelectfreightcurrency
            For Each cur As LansaVex.freightcurrency In currencylist
                Dim Item As New ListViewItem(cur.freightcurrency.ToString)
                Item.SubItems.Add(cur.exchangerate)
                Item.SubItems.Add(cur.currencysymbol)
                Item.SubItems.Add(cur.freightcurrencyuser.name)
                Item.SubItems.Add(cur.currencystamp)
                Item.SubItems.Add(cur.freightcurrencyid)
                ' Keeps the whole record on the row alongside its displayed columns.
                Item.Tag = cur
                lvResults.Items.Add(Item)
                i += 1
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Deletes the record whose id is in lblId. A return of 0 counts as failure and any other value
    ''' as success, and the list is then reloaded either way.
    ''' </summary>
    Private Sub deleteInfo()
        Dim currency As New LansaVex.freightcurrency(0, "", 0, "", Nothing, Nothing, "", "")
        currency.freightcurrencyid = lblId.Text

        If currency.deletefreightcurrency = 0 Then
            lblSaveResults.Text = "Delete Unsuccessful"
        Else
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        Call fill_Listview()
        Worker.Start()
    End Sub

    Private Sub cleaner()
        txtCurrencyName.Text = ""
        txtExchangeRate.Text = ""
        txtSymbol.Text = ""
    End Sub

    ''' <summary>
    ''' With no row selected, SelectedItems(0) throws and the empty Catch leaves the form unchanged.
    ''' Deleting is enabled only for the four accounting groups listed, and the Add button switches
    ''' to Edit.
    ''' </summary>
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            With lvResults.SelectedItems(0)
                txtCurrencyName.Text = .Text
                txtExchangeRate.Text = .SubItems(1).Text
                txtSymbol.Text = .SubItems(2).Text
                ' Column 5 holds the id that updateInfo and deleteInfo read from lblId.
                lblId.Text = .SubItems(5).Text
            End With
            If UserGroup = "Accounting" Or UserGroup = "Accounts-Limited-Freight" Or UserGroup = "Accounts-Limited" Or UserGroup = "Accounts" Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Arrow keys change the selection without a click, so the click handler is re-run to keep the
    ''' panel in step with the highlighted row.
    ''' </summary>
    Private Sub lvResults_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            lvResults_Click(sender, e)
        End If
    End Sub

    Private Sub UICurrency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If rate = "ExRate" Then
        End If
        Call loadcurrencies()
        Call fill_Listview()
    End Sub

    Private Sub loadcurrencies()
        Dim loadsticombos As New loadsticombos
        loadsticombos.loadfreightcurrencies(Me.cboCurrency)
    End Sub

    Private Sub cboCurrency_SelectionChangeCommitted(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboCurrency.SelectionChangeCommitted
        ' The combo items are freightcurrency objects, so the cast gives the id that updating()
        ' later sends.
        curID = CType(cboCurrency.SelectedItem, LansaVex.freightcurrency).freightcurrencyid
    End Sub

    ''' <summary>
    ''' Reloads both the combo items and the list on every click of the combo.
    ''' </summary>
    Private Sub cboCurrency_Click(sender As Object, e As EventArgs) Handles cboCurrency.Click
        Call loadcurrencies()
        Call fill_Listview()
    End Sub
End Class
