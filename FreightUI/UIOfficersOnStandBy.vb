' Shows field employees in an ObjectListView and lets the user change each one's location status
' in the grid. The list is loaded when the form loads and again when the link label is clicked,
' each time read again from the employee class. Editing the LocationStatus column puts a combo box
' of fixed status choices over the cell. When the edit ends, the chosen text is written to the row
' and, unless it is empty, saved for that employee's id through UpdateStandByEmployees.
' SaveLocation goes through every listed row and calls the same update with LocationStatus set to
' True.
Imports BrightIdeasSoftware

Public Class UIOfficersOnStandBy

    Private Sub UIOfficersOnStandBy_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        LoadEmployees()
    End Sub
    Private Sub LoadEmployees()
        Dim objEmployee As New LansaVex.employee
        Dim listem As ArrayList = objEmployee.SelectFieldEmployees

        ' SetObjects replaces the list's contents, so reloading shows the new set rather than
        ' adding to the old rows.
        lvEmployees.SetObjects(listem)
    End Sub
    Private Sub SaveLocation()
        Dim objEmployee As New LansaVex.employee
        Try
            ' One employee object is reused, and its id and status are overwritten before each
            ' update call.
            For Each item As LansaVex.employee In lvEmployees.Objects
                objEmployee.employeeid = item.employeeid
                objEmployee.LocationStatus = True
                objEmployee.UpdateStandByEmployees()
            Next
        Catch ex As Exception

        End Try
    End Sub
    Private Sub KryptonLinkLabel1_LinkClicked(sender As Object, e As EventArgs) Handles KryptonLinkLabel1.LinkClicked
        LoadEmployees()
    End Sub

    Private Sub lvEmployees_CellEditStarting(sender As Object, e As CellEditEventArgs) Handles lvEmployees.CellEditStarting
        Dim comboBoxLocation As New Stimulsoft.Controls.StiComboBox
        Try
            comboBoxLocation = New Stimulsoft.Controls.StiComboBox
            ' Only the LocationStatus column gets this combo editor; other columns keep the list
            ' view's own editor.
            Select Case e.Column.AspectName

                Case "LocationStatus"
                    With comboBoxLocation
                        .SetBounds(e.CellBounds.X, e.CellBounds.Y, e.CellBounds.Width, e.CellBounds.Height)
                        .Font = CType(sender, ObjectListView).Font
                        .DropDownStyle = ComboBoxStyle.DropDown
                        ' SuggestAppend with ListItems completes typed text from the six statuses
                        ' below, while the DropDown style still allows free text.
                        .AutoCompleteMode = AutoCompleteMode.SuggestAppend
                        .AutoCompleteSource = AutoCompleteSource.ListItems

                    End With

                    comboBoxLocation.Items.Add("ON DUTY")
                    comboBoxLocation.Items.Add("ON OFFICIAL ASSIGNMENT")
                    comboBoxLocation.Items.Add("CEPS HEAD OFFICE")
                    comboBoxLocation.Items.Add("ON STANDBY")
                    comboBoxLocation.Items.Add("ON LEAVE")
                    comboBoxLocation.Items.Add("SICK")
                    comboBoxLocation.Text = e.Value
                    ' Handing the combo to e.Control makes the list view use it as the cell editor
                    ' instead of its default.
                    e.Control = comboBoxLocation

            End Select

        Catch ex As Exception

        End Try

    End Sub
    Private Sub lvEmployees_CellEditFinishing(sender As Object, e As CellEditEventArgs) Handles lvEmployees.CellEditFinishing
        Dim employeeid As Integer = 0
        ' The edit is committed only when it was not cancelled and the editor is the combo from
        ' CellEditStarting.
        If Not e.Cancel AndAlso TypeOf e.Control Is Stimulsoft.Controls.StiComboBox Then
            e.NewValue = CType(e.Control, Stimulsoft.Controls.StiComboBox).Text
            ' The placeholder text counts as empty, which later skips the update.
            If e.NewValue = "--SELECT--" Then e.NewValue = ""
            e.Column.PutValue(e.RowObject, CType(e.Control, Stimulsoft.Controls.StiComboBox).Text)
            ' The row object is an employee because LoadEmployees filled the list with them, so
            ' its id identifies whom to update.
            employeeid = CType(e.RowObject, LansaVex.employee).employeeid
            Select Case e.Column.AspectName

                Case "LocationStatus"
                    Dim objEmployees As New LansaVex.employee(employeeid)
                    objEmployees.LocationStatus = e.NewValue
                    ' An empty value leaves without saving, although the row already shows the
                    ' text put there above.
                    If e.NewValue = "" Then
                        Exit Sub
                    End If

                    objEmployees.UpdateStandByEmployees()

            End Select
        End If

    End Sub
End Class
