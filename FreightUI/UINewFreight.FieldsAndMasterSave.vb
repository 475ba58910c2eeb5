' Builds an ocean freight master record from the form's inputs, saves it, and then reloads it for
' display. saveInfo first checks the required fields. It then fills the master using only the ids
' of the selected combo items, with fixed ids for the agents, terminals and transit port. It saves
' through addoceanmaster, and on success stores the new id in omid, runs saveHouse, reloads the
' master by bill of lading and refills the list view. Each status message written to lblResults is
' followed by Worker.Start().
Imports Stimulsoft.Report
Imports System.Data.OleDb
Imports LansaVex
Imports System.Globalization
Imports MaskedTextBox
Partial Public Class UINewFreight
    Inherits System.Windows.Forms.Form

    Dim direction As String = "Import"
    ''' <summary>
    ''' Fixed en-US date format, so it does not depend on the machine's culture.
    ''' </summary>
    Dim pdate As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
    Dim noHouse As Boolean = False
    Dim vtransit As Boolean = False
    Dim clientID As Integer = 0
    ''' <summary>
    ''' Shared instance that is used after a save to look up the master by bill of lading.
    ''' </summary>
    Dim cat As LansaVex.OceanMaster = New LansaVex.OceanMaster
    Dim tempNumber As String = ""
    Dim _cons As client = New client

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub saveInfo()

        ' ErrorMessages runs before the required-field check, whatever the check's outcome.
        ErrorMessages()

        ' Uses Or rather than OrElse, so every field is evaluated. Gross weight, volume and port
        ' of discharge are not checked here; bad or empty values there fail later and land in the
        ' Catch.
        If txtBillLading.Text = "" Or txtBookNo.Text = "" Or txtContainerNo.Text = "" Or dtpETA.Text = "" Or cboVessel.Text = "" _
                        Or cboLoadingForwarder.Text = "" Or cboContainerType.Text = "" Or cboShippingLine.Text = "" Or cboPortOfLoading.Text = "" _
                        Or cboConsignee.Text = "" Or txtDescription.Text = "" Then
            lblResults.Text = " Value(s) Required"
            Worker.Start()
        Else

            Try

                Dim mastr As New LansaVex.OceanMaster
                ' Only the id is taken from each selected item, and the other arguments are empty
                ' placeholders. If a combo has no selection, the property access on Nothing throws
                ' and the Catch handles it.
                Dim line As New LansaVex.shippingline(CType(Me.cboShippingLine.SelectedItem, shippingline).shippinglineid, [String].Empty, [String].Empty, [String].Empty, [String].Empty, _
                               [String].Empty, [String].Empty, [String].Empty, [String].Empty, [String].Empty, Nothing, 12, 0)
                Dim Lport As New LansaVex.port(CType(Me.cboPortOfLoading.SelectedItem, port).portid, [String].Empty, [String].Empty, [String].Empty, [String].Empty)
                Dim Dport As New LansaVex.port(CType(Me.cboPortOfDischarge.SelectedItem, port).portid, [String].Empty, [String].Empty, [String].Empty, [String].Empty)
                Dim ves As New LansaVex.vessel(CType(Me.cboVessel.SelectedItem, vessel).vesselid, "", Nothing, "", "", "", "", "")
                Dim frwrder As New LansaVex.shippingagent(CType(Me.cboLoadingForwarder.SelectedItem, shippingagent).shippingagentid, "", "", "", "", "", "", "", "")
                ' The destination agent and the bound-for agent are always built with id 1.
                Dim desagent As New ShippingAgent(1, "", "", "", "", "", "", "", "")
                Dim BoundForAgent As New ShippingAgent(1, "", "", "", "", "", "", "", "")
                ' The user carries ModMain.myuserid, with permission flags passed as fixed
                ' literals.
                Dim user As New User(ModMain.myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, _
                                                    False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
                Dim [ctype] As New LansaVex.containertype(CType(Me.cboContainerType.SelectedItem, LansaVex.containertype).containertypeid, "", "", "")

                ' Direction comes from the checkbox, not from the form-level direction field.
                If chkboxImport.Checked Then
                    mastr.direction = "Import"
                Else
                    mastr.direction = "Export"
                End If
                mastr.billoflading = txtBillLading.Text.ToUpper.Trim
                mastr.bookingnumber = txtBookNo.Text.ToUpper.Trim
                mastr.noofunits = 1
                mastr.sailingdate = Now.Date
                mastr.eta = dtpETA.Value.Date
                ' CDec parses with the current culture, and an empty string throws.
                mastr.grossweight = CDec(txtGrossWeight.Text.Trim)
                mastr.volume = CDec(txtVolume.Text.Trim)
                mastr.stamp = dtpDateReceived.Value.Date
                mastr.containernumber = txtContainerNo.Text.Trim
                mastr.shippingline = line
                mastr.portofloading = Lport
                mastr.loadingterminal = New terminal(1, "", Nothing, "")
                mastr.portofdischarge = Dport
                mastr.mastervessel = ves
                mastr.voyage = 1
                mastr.forwardingagent = frwrder
                mastr.destinationagent = desagent
                mastr.destshipsagent = BoundForAgent
                mastr.user = user
                ' The seal number is the raw bill of lading text, not trimmed or upper-cased.
                mastr.sealnumber = txtBillLading.Text
                mastr.mycontainertype = [ctype]
                mastr.CEPSRotation = 1
                mastr.rotationDate = Now.Date

                ' The id 0 instance is immediately replaced, so the discharge terminal is always
                ' id 1.
                Dim dis As New terminal(0, "", Nothing, "")
                dis = New terminal(1, "", Nothing, "")
                mastr.dischargeterminal = dis

                ' The transit port ends up as id 1, the same way.
                Dim port As New port(0, "", "", "", "")
                port = New port(1, "", "", "", "")
                mastr.portoftransit = port

                mastr.JobType = "FREIGHT"
                mastr.BoxFileNo = txtBoxFileNo.Text
                mastr.Dept = New dept(0, "", Nothing)

                Dim bill As New OceanMaster
                ' A Nothing result means the save failed; the check below stops before any house
                ' save.
                bill = mastr.addoceanmaster

                If bill Is Nothing Then
                    Me.lblResults.Text = "Master Save Unsuccessful"
                    Worker.Start()
                    Exit Sub
                End If

                Me.lblResults.Text = "Master Save Successful"
                Worker.Start()
                ' omid is set before saveHouse runs, and set again further down.
                omid = bill.oceanmasterid
                saveHouse()


                ' Refetches the saved master by bill of lading into _ar so that fill_Listview
                ' shows the stored data.
                _ar = cat.selectmasterbybillofladingfreight(bill.billoflading)
                fill_Listview()

                ' Exactly one matching row switches the buttons to Edit/Cancel; any other count
                ' restores Add/Exit.
                If lvResults.Items.Count = 1 Then
                    btnAdd.Text = "&Edit"
                    btnAdd.ImageIndex = 6
                    btnExit.Text = "&Cancel"
                    btnExit.ImageIndex = 3
                Else
                    btnAdd.Text = "&Add"
                    btnAdd.ImageIndex = 0
                    btnExit.Text = "E&xit"
                    btnExit.ImageIndex = 8
                End If

                omid = bill.oceanmasterid
                ' After a successful save the entry panel and Delete are disabled.
                pnlMain.Enabled = False
                btnDelete.Enabled = False
            Catch ex As Exception
                ' Any exception, including conversion failures, shows only a message box, and
                ' lblResults is not updated.
                MsgBox(ex.Message.ToString, MsgBoxStyle.Information, "Save Master")
            End Try
        End If
    End Sub

End Class
