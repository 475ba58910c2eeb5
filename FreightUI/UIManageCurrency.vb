' Lets the user browse, add, edit and delete freight currencies in a list view, and separately
' rename a currency picked from a combo box. The Add and Exit button captions hold the form's
' mode: Add switches to Save, a list click switches to Edit and then Update, and any Exit caption
' other than Exit cancels back to browsing. A list click copies the row into the text boxes and
' stores its id in CurrencyID, which the update and delete paths then use. Each save, update or
' delete reloads the list, and the worker timer clears the lblSaveResults message on its next
' tick.
Imports LansaVex

Public Class UIManageCurrency
    ''' <summary>
    ''' Id of the currency last committed in cboCurrency. It stays 0 until a selection is committed,
    ''' and it is the id that updating sends to editcurrency.
    ''' </summary>
    Dim curID As Integer
    Dim rate As String = ""
    ''' <summary>
    ''' Id of the row last clicked in lvResults, read from its sixth column. updateInfo and
    ''' deleteInfo act on this id, and cancelling does not reset it.
    ''' </summary>
    Dim CurrencyID As Integer = 0

    Private Sub btnOK_Click(sender As Object, e As EventArgs) Handles btnOK.Click
        'updating currency value
        If IsInvalidCharacter(cboCurrency.Text) Then
            lblMessage.Text = "Invalid Character Input"

            Exit Sub
        Else
            updating()
        End If
    End Sub
    ''' <summary>
    ''' Renames the currency whose id is in curID to the combo text in upper case. Typing a name
    ''' without committing a selection therefore edits whichever id was last committed, or id 0.
    ''' </summary>
    Private Sub updating()
        Dim curr As New currency(0, "")
        curr.currencyname = cboCurrency.Text.ToUpper
        curr.currencyid = curID
        If curr.editcurrency() Then
            lblMessage.Text = "Currency set"
        Else
            lblMessage.Text = "Not Set"
        End If

    End Sub

    ''' <summary>
    ''' The button caption, including its &amp; access-key marker, is the current mode, so each Case
    ''' string must match exactly the captions set elsewhere.
    ''' </summary>
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtCurrencyName.Focus()
                btnExit.Text = "&Cancel"
                ' The list is disabled while editing, so a click cannot overwrite the fields or
                ' CurrencyID mid-edit.
                lvResults.Enabled = False
                lblSaveResults.Text = ""
                Exit Select
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtCurrencyName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                Exit Select
            Case "&Update"
                'update the records for basis
                If IsInvalidCharacter(txtCurrencyName.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                Else
                    updateInfo()
                End If
                Exit Select
            Case "&Save"
                ''We will save the new Basis
                If IsInvalidCharacter(txtCurrencyName.Text) Then
                    MsgBox("Invalid Character Input", MsgBoxStyle.Information, "Invalid Character")
                    Exit Sub
                Else
                    saveInfo()
                End If

                Exit Select
        End Select
    End Sub
    ''' <summary>
    ''' The timer runs once per Start: the result message stays visible for one interval, then this
    ''' tick clears it and stops the timer.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        worker.Stop()
    End Sub
    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        ' Exit closes the form. Any other caption (Cancel in Add, Save, Edit or Update mode)
        ' clears the main fields and returns to browse mode.
        Select Case btnExit.Text
            Case "E&xit"
                Me.Close()
                Exit Select
            Case Else
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
                Exit Select
        End Select
    End Sub

    Private Sub saveInfo()
        Try
            ' Name, rate and symbol are required. The unit and unit multiple fields may be left
            ' empty.
            If txtCurrencyName.Text = "" Or txtExchangeRate.Text = "" Or txtSymbol.Text = "" Then

                lblSaveResults.Text = "Value required"
                worker.Start()
                Exit Sub
            End If
            Dim clsFreightCurrency As New freightcurrency(0, "", 0, "")
            clsFreightCurrency.freightcurrency = txtCurrencyName.Text
            ' A non-numeric rate makes CDec throw. The Catch then ends the save with a
            ' message and the form stays in Save mode.
            clsFreightCurrency.exchangerate = CDec(txtExchangeRate.Text)
            clsFreightCurrency.currencysymbol = txtSymbol.Text
            clsFreightCurrency.freightcurrencyuser = New User(myuserid)
            clsFreightCurrency.CurrencyUnit = txtCurrencyUnit.Text
            clsFreightCurrency.CurrencyUnitMultiple = txtCurrencyUnitMultiple.Text

            If clsFreightCurrency.addfreightcurrency() Then
                lblSaveResults.Text = "Save Successful"
                ' The fields are cleared only on success, but the form returns to browse mode
                ' either way. A failed save therefore leaves its values in the now disabled panel.
                cleaner()
            Else
                lblSaveResults.Text = "Save Unsuccessfull"
            End If

            worker.Start()
            fill_Listview()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            lvResults.Enabled = True
            btnDelete.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Save Unsuccessful")
        End Try
    End Sub

    Private Sub updateInfo()
        ' Uses the same required fields as saveInfo. The message disappears on the next timer
        ' tick.
        If txtCurrencyName.Text = "" Or txtExchangeRate.Text = "" Or txtSymbol.Text = "" Then

            lblSaveResults.Text = "Value required"
            worker.Start()
            Exit Sub
        End If
        Dim clsFreightCurrency As New freightcurrency(0, "", 0, "")

        clsFreightCurrency.freightcurrencyid = CurrencyID
        clsFreightCurrency.freightcurrency = txtCurrencyName.Text
        ' A bad rate is caught here, so the form stays in Update mode with the fields intact for
        ' correction.
        Try
            clsFreightCurrency.exchangerate = CDec(txtExchangeRate.Text)
        Catch ex As Exception
            lblSaveResults.Text = "Invalid exchange rate"
            worker.Start()
            Exit Sub
        End Try
        clsFreightCurrency.currencysymbol = txtSymbol.Text
        clsFreightCurrency.freightcurrencyuser = New User(myuserid)
        clsFreightCurrency.CurrencyUnit = txtCurrencyUnit.Text
        clsFreightCurrency.CurrencyUnitMultiple = txtCurrencyUnitMultiple.Text
        If clsFreightCurrency.editfreightcurrency Then
            lblSaveResults.Text = "Update Successful"
        Else
            lblSaveResults.Text = "Update Unsuccessful"
            worker.Start()
            Exit Sub
        End If
        lvResults.Enabled = True
        fill_Listview()
        worker.Start()
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"

        btnDelete.Enabled = False

    End Sub

    Private Sub fill_Listview()
        Try
            Dim counter As Integer = 0
            Dim mpCurrency As New freightcurrency(0, "", 0, "")

            Dim mpItem As ListViewItem

            lvResults.Items.Clear()

            ' If the select call returns Nothing, it falls back to an empty ArrayList, so the list
            ' ends up empty.
            For Each mCurrency As freightcurrency In If(mpCurrency.seelectfreightcurrency, New ArrayList)
                mpItem = New ListViewItem(mCurrency.freightcurrency.ToString)
                mpItem.SubItems.Add(mCurrency.exchangerate)
                mpItem.SubItems.Add(mCurrency.currencysymbol)
                mpItem.SubItems.Add(mCurrency.freightcurrencyuser.name)
                mpItem.SubItems.Add(mCurrency.currencystamp)
                ' The column order here fixes the SubItems indexes read in lvResults_Click: 1
                ' rate, 2 symbol, 5 id, 6 unit, 7 unit multiple.
                mpItem.SubItems.Add(mCurrency.freightcurrencyid)
                mpItem.SubItems.Add(mCurrency.CurrencyUnit)
                mpItem.SubItems.Add(mCurrency.CurrencyUnitMultiple)
                mpItem.Tag = mCurrency
                lvResults.Items.Add(mpItem)
                counter += 1

            Next
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "Load Error")
        End Try
    End Sub
    Private Sub deleteInfo()
        Dim clsFreightCurrency As New freightcurrency(0, "", 0, "")
        clsFreightCurrency.freightcurrencyid = CurrencyID
        ' A return of 0 counts as failure and any other value as success. Either way the form
        ' returns to browse mode and the list is reloaded.
        If clsFreightCurrency.deletefreightcurrency = 0 Then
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
        fill_Listview()

    End Sub
    ''' <summary>
    ''' Clears only name, rate and symbol. The unit and unit multiple boxes keep their text.
    ''' </summary>
    Private Sub cleaner()
        txtCurrencyName.Text = ""
        txtExchangeRate.Text = ""
        txtSymbol.Text = ""

    End Sub
    Private Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Try
            ' With nothing selected, SelectedItems(0) throws and the empty Catch ends the handler
            ' without changing any field or mode.
            Dim data As ListViewItem = lvResults.SelectedItems(0)
            txtCurrencyName.Text = data.Text
            txtExchangeRate.Text = data.SubItems(1).Text
            txtSymbol.Text = data.SubItems(2).Text
            ' The id column's text is converted implicitly to Integer.
            CurrencyID = data.SubItems(5).Text
            txtCurrencyUnit.Text = data.SubItems(6).Text
            txtCurrencyUnitMultiple.Text = data.SubItems(7).Text
            data = Nothing
            ' Delete is offered only to these user groups, while other users can still edit.
            If UserGroup = "Accounting" Or UserGroup = "Accounts-Limited-Freight" Or UserGroup = "Accounts-Limited" Or UserGroup = "Accounts" Then
                btnDelete.Enabled = True
            End If
            btnAdd.Text = "&Edit"

            btnExit.Text = "&Cancel"
        Catch ex As Exception

        End Try
    End Sub
    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        If e.KeyCode = Keys.Up Or e.KeyCode = Keys.Down Then
            ' Up and Down move the selection, so the click handler is rerun to load the newly
            ' selected row.
            lvResults_Click(sender, e)
        End If
    End Sub
    Private Sub UICurrency_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If rate = "ExRate" Then

        End If
        ' The combo is filled before the list.
        loadcurrencies()
        fill_Listview()
    End Sub
    Private Sub loadcurrencies()
        Dim curr As New loadsticombos
        curr.loadfreightcurrencies(cboCurrency)
    End Sub
    Private Sub cboCurrency_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cboCurrency.SelectionChangeCommitted
        curID = CType(cboCurrency.SelectedItem, freightcurrency).freightcurrencyid
    End Sub
    Private Sub cboCurrency_Click(sender As Object, e As EventArgs) Handles cboCurrency.Click
        ' Every click on the combo refills both the combo and the list.
        loadcurrencies()
        fill_Listview()
    End Sub


End Class
