' Shows the stored holidays, each kept only as a day and month, in a list, and lets the user add,
' edit and delete them through the leavedays class. btnAdd's caption serves as the form's mode:
' Add opens the panel and becomes Save, selecting a row makes it Edit, Edit becomes Update, and
' Save or Update write the record and reset the captions. HolidayID, read from the selected row,
' carries that record into updateInfo and deleteInfo. After a save, update or delete, the worker
' timer is started, and its Tick clears the result labels once.
Imports LansaVex
Imports System.Globalization
Public Class UIAddHolidays

#Region "       Value Holders"
    ''' <summary>
    ''' Set only in GetLvObjects and never cleared, so update and delete act on whichever row was
    ''' last selected.
    ''' </summary>
    Private HolidayID As Integer

#End Region

#Region "       Buttons"
    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The Case strings must match the captions set elsewhere exactly, ampersand included, or a
        ' click falls through and does nothing.
        Select Case btnAdd.Text

            Case Is = "&Add"

                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
                lblSaveResults.Text = ""

            Case Is = "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtName.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False

            Case Is = "&Update"


                updateInfo()
            Case Is = "&Save"

                saveInfo()

            Case Else

        End Select

    End Sub

    Private Sub saveInfo()

        If txtName.Text = "" Then

            MessageBox.Show("Please enter value", "Value Required")
        Else

            ' The constructor arguments are placeholders that the next lines overwrite; the
            ' picker's year is dropped because only day and month are stored.
            Dim theHoliday As New leavedays(0, "", 0, 0)
            theHoliday.Name = txtName.Text
            theHoliday.Day = dtpDay.Value.Day
            theHoliday.Month = dtpDay.Value.Month

            If theHoliday.addHoliday = True Then

                lblSaveResults.Text = "Save Successful"
                fill_Listview()
            Else

                lblSaveResults.Text = "Save Unsuccessful"
            End If
            ' The label message stays visible until the worker timer first ticks.
            worker.Start()

            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            lvResults.Enabled = True
            btnDelete.Enabled = False
        End If

    End Sub

    Private Sub updateInfo()

        If txtName.Text = "" Then

            MessageBox.Show("Please enter value", "Value Required")
        Else
            Dim theHoliday As New leavedays(0, "", 0, 0)
            theHoliday.HolidayID = HolidayID
            theHoliday.Name = txtName.Text
            theHoliday.Day = dtpDay.Value.Day
            theHoliday.Month = dtpDay.Value.Month

            If theHoliday.editHoliday = True Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            ' Unlike saveInfo, this refills the list whether or not the update succeeded.
            lvResults.Enabled = True
            fill_Listview()
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False
        End If

    End Sub

    Private Sub fill_Listview()


        Dim count As Integer = 0
        Dim dr As ArrayList
        Dim sqlData As New leavedays(0, "", 0, 0)
        lvResults.Items.Clear()

        dr = sqlData.selectHolidays
        lvResults.SetObjects(dr)

    End Sub

    Private Sub deleteInfo()

        Dim theHoliday As New leavedays(0, "", 0, 0)

        theHoliday.HolidayID = HolidayID
        Dim res As Integer

        res = theHoliday.deleteHoliday

        ' Zero counts as failure and any other value as success; the list is refilled only on
        ' success.
        If res = 0 Then


            lblSaveResults.Text = "Delete Unsuccessful"

        Else


            lblSaveResults.Text = "Delete Successful"
            fill_Listview()

        End If

        lvResults.Enabled = True

        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False


    End Sub

    Private Sub cleaner()

        txtName.Text = ""

    End Sub

    ''' <summary>
    ''' Stopping here makes the timer fire once per Start.
    ''' </summary>
    Private Sub tmrWk_Tick(sender As Object, e As EventArgs) Handles worker.Tick

        lblSaveResults.Text = ""
        lblResults.Text = ""

        worker.Stop()

    End Sub

#End Region

#Region "   Form Control buttons"
    Private Sub UIAddHolidays_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        'if user is neither HR nor GM then hide the action controls
        If Hr = False And GM = False Then
            ' With the control panel hidden, the list still loads but cannot be changed from this
            ' form.
            pnlControl.Visible = False
        End If
        'and now we populate the listview
        fill_Listview()

    End Sub

    Private Sub btnExit_Click(sender As Object, e As EventArgs) Handles btnExit.Click
        Dim ans As String = btnExit.Text
        Select Case ans

            Case Is = "E&xit"

                Close()

            ' Any other caption means Cancel, which discards the input and returns to the idle
            ' state without saving.
            Case Else


                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False

        End Select


    End Sub

    Private Sub lvResults_KeyUp(sender As Object, e As KeyEventArgs) Handles lvResults.KeyUp
        ' Arrow keys move the selection without a click, so the click handler is reused to load
        ' the newly selected row into the fields.
        If e.KeyData = System.Windows.Forms.Keys.Up Or e.KeyData = System.Windows.Forms.Keys.Down Then

            lvResults_Click(sender, e)

        End If
        If e.KeyData = System.Windows.Forms.Keys.F5 Then

            fill_Listview()

        End If

    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click

        If MsgBox("Are you sure you want to delete the selected record", vbQuestion + vbYesNo, "Deletion Confirmation") = vbYes Then

            ' If deleteInfo throws, worker.Start is skipped and no message is shown.
            Try

                deleteInfo()

                worker.Start()
            Catch ex As Exception

            End Try

        End If

    End Sub


    Private Async Function GetLvObjects() As Task(Of String)
        ' The awaited delay yields control before SelectedObjects is read.
        Await Threading.Tasks.Task.Delay(10)
        ' With several rows selected, the fields and HolidayID keep the last one; with none, the
        ' loop is skipped but the captions still switch to Edit.
        For Each s As leavedays In lvResults.SelectedObjects
            Dim hd As leavedays
            hd = s
            HolidayID = s.HolidayID

            Dim loan As String

            ' The current year is added only so the picker can show a full date. For example,
            ' Month 3 and Day 7 give "3 - 7 - " followed by the current year. For 29 February
            ' the next leap year is used instead.
            Dim yr As Integer = Now.Year
            If s.Month = 2 AndAlso s.Day = 29 Then
                While Not Date.IsLeapYear(yr)
                    yr += 1
                End While
            End If
            loan = (s.Month & " - " & s.Day & " - " & yr)

            txtName.Text = s.Name
            ' The pattern matches the unpadded numbers built above, and InvariantCulture keeps the
            ' parse independent of the user's regional settings.
            dtpDay.Value = Date.ParseExact(loan, "M - d - yyyy", CultureInfo.InvariantCulture)

            hd = Nothing

        Next
        ' The next btnAdd click now enables the panel for changing this row instead of adding a
        ' new one.
        btnAdd.Text = "&Edit"
        btnExit.Text = "&Cancel"
        btnDelete.Enabled = True

        Return "OK"
    End Function

    Private Async Sub lvResults_Click(sender As Object, e As EventArgs) Handles lvResults.Click
        Await GetLvObjects()
    End Sub


#End Region

End Class
