' Maintains a list of house document type records in a Windows Forms screen, with add, edit and
' delete. select_Housedocumenttype fills lvResults from Housedocumenttype.selectHousedocumenttype,
' putting the name in the first column and the id in subitem 1. The caption of btnAdd holds the
' form's mode, and the handlers branch on its exact text. Clicking a row copies its name and id
' into txtHouseDocumentType and lblId, and updateInfo and deleteInfo read the id back from lblId.
' Starting the worker timer clears both status labels on its next tick.
Imports LansaVex
Public Class AddHouseDocumentType

#Region "Error Sumary"

    ''' <summary>
    ''' Only sets or clears the ErrorProvider mark. Exit Sub does not stop the caller, so each
    ''' caller checks the text box again itself.
    ''' </summary>
    Private Sub myerrors()


        If txtHouseDocumentType.Text = "" Then
            ErrorProvider1.SetError(Me.txtHouseDocumentType, "Please enter container type")
            Exit Sub
        Else
            ErrorProvider1.SetError(Me.txtHouseDocumentType, "")
        End If
    End Sub

#End Region

#Region "Save"

    ''' <summary>
    ''' The record is built with id 0 and its name is taken from the text box. Whatever the result,
    ''' the form then clears the text and returns to Add/Exit mode. An exception anywhere in this
    ''' block is caught and discarded, and the buttons then stay in Save mode.
    ''' </summary>
    Private Sub saveInfo()
        Try
            myerrors()
            If txtHouseDocumentType.Text = "" Then
                lblSaveResults.Text = "Please Enter Container Type"
            Else
                Dim b As New Housedocumenttype(0, "")
                b.name = txtHouseDocumentType.Text

                If b.addHousedocumenttype() = True Then
                    lblSaveResults.Text = "Save Successful"

                Else
                    lblSaveResults.Text = "Save Unsuccessful"
                End If
                ' The status message stays visible until tmrWk_Tick fires once.
                worker.Start()
                cleaner()
                pnlMain.Enabled = False
                lvResults.Enabled = True
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "selection"

    ''' <summary>
    ''' nor counts the rows added, so 1 row gives "1 Record Found" and 0 rows give "0 Records
    ''' Found". Every row uses image index 173.
    ''' </summary>
    Private Sub select_Housedocumenttype()
        Dim lv As System.Windows.Forms.ListViewItem
        Dim nor As Integer = 0
        Dim d As New Housedocumenttype(0, "")
        lvResults.Items.Clear()
        Dim sv As ArrayList
        sv = d.selectHousedocumenttype()
        For Each doc As Housedocumenttype In sv
            lv = New System.Windows.Forms.ListViewItem(doc.name.ToString(), 173)

            ' lvResults_Click reads this subitem back into lblId.
            lv.SubItems.Add(doc.Housedocumenttypeid.ToString())

            lvResults.Items.Add(lv)
            nor += 1
        Next
        If nor = 1 Then
            lblResults.Text = CStr(1) + " Record Found"
        Else
            lblResults.Text = CStr(nor) + " Records Found"
        End If
        worker.Start()
    End Sub

#End Region

#Region "Update"

    ''' <summary>
    ''' CInt needs lblId to hold a number set by an earlier row click. Unlike saveInfo, this method
    ''' has no Try, so a bad id throws to btnAdd_Click.
    ''' </summary>
    Private Sub updateInfo()
        myerrors()
        If txtHouseDocumentType.Text = "" Then
            lblSaveResults.Text = "Please Enter Container Type"

        Else

            Dim b As New Housedocumenttype(0, "")
            b.Housedocumenttypeid = CInt(lblId.Text)
            b.name = txtHouseDocumentType.Text

            If b.editHousedocumenttype() = True Then
                lblSaveResults.Text = "Update Successful"
            Else
                lblSaveResults.Text = "Update Unsuccessful"
            End If
            lvResults.Enabled = True
            worker.Start()
            cleaner()
            pnlMain.Enabled = False
            btnAdd.Text = "&Add"
            btnExit.Text = "E&xit"
            btnDelete.Enabled = False

        End If
    End Sub

#End Region

#Region "Deletion"

    Private Sub deleteInfo()
        Dim docType As New Housedocumenttype(0, "")
        docType.Housedocumenttypeid = CInt(lblId.Text)
        ' Success is reported only for a return value of 1. The form is reset and the list
        ' reloaded for any return value. The worker is not started here, so the message stays
        ' until some later call starts it.
        If docType.deleteHousedocumenttype() = 1 Then
            lblSaveResults.Text = "Delete Successful"
        End If
        lvResults.Enabled = True
        cleaner()
        pnlMain.Enabled = False
        btnAdd.Text = "&Add"
        btnExit.Text = "E&xit"
        btnDelete.Enabled = False
        select_Housedocumenttype()
    End Sub

#End Region

#Region "cleaner"

    Private Sub cleaner()
        txtHouseDocumentType.Text = ""
    End Sub

#End Region


    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' "&Add" and "&Edit" only unlock the panel and change the caption. The write happens on
        ' the next click, as "&Save" or "&Update".
        Select Case btnAdd.Text
            Case "&Add"
                pnlMain.Enabled = True
                btnAdd.Text = "&Save"
                txtHouseDocumentType.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Edit"
                pnlMain.Enabled = True
                btnAdd.Text = "&Update"
                txtHouseDocumentType.Focus()
                btnExit.Text = "&Cancel"
                lvResults.Enabled = False
            Case "&Update"
                updateInfo()
            Case "&Save"
                saveInfo()
        End Select
        ' Runs after every branch, so even entering a mode reloads the list and starts the worker.
        select_Housedocumenttype()
    End Sub

    Private Sub tmrWk_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles worker.Tick
        lblSaveResults.Text = ""
        lblResults.Text = ""
        ' Stopping here means each Start gives exactly one clear.
        worker.Stop()
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        ' In Add/Exit mode the button closes the form. In any other mode it works as Cancel and
        ' resets the form to Add/Exit mode.
        Select Case btnExit.Text = "E&xit"
            Case True
                Me.Close()
            Case False
                cleaner()
                pnlMain.Enabled = False
                btnAdd.Text = "&Add"
                btnExit.Text = "E&xit"
                lvResults.Enabled = True
                btnDelete.Enabled = False
        End Select
    End Sub

    Private Sub tmrSearcher_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSearcher.Tick
        tmrSearcher.Stop()
    End Sub
    Private Sub lvResults_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.Click
        Try
            Dim itm As System.Windows.Forms.ListViewItem
            ' With no selection, SelectedItems(0) throws. The empty Catch then leaves the form
            ' unchanged.
            itm = lvResults.SelectedItems(0)
            txtHouseDocumentType.Text = itm.Text
            lblId.Text = itm.SubItems(1).Text
            itm = Nothing
            btnDelete.Enabled = True
            btnAdd.Text = "&Edit"
            btnExit.Text = "&Cancel"

        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If MsgBox("Are you sure you want to delete the selected record", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Deleteion Confirmation") = MsgBoxResult.Yes Then
            deleteInfo()
        End If
    End Sub

    Private Sub lvResults_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvResults.DoubleClick
        Try
            ' Does not load the row's fields itself. Update uses whatever text and lblId the form
            ' already holds.
            pnlMain.Enabled = True
            btnAdd.Text = "&Update"
            txtHouseDocumentType.Focus()
            btnExit.Text = "&Cancel"
            lvResults.Enabled = False
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UIHousedocumenttype_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' Errors from the first load are discarded, which leaves the list empty.
            select_Housedocumenttype()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub lnkLoadAll_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLoadAll.LinkClicked
        Try
            select_Housedocumenttype()
        Catch ex As Exception
        End Try
    End Sub
End Class
