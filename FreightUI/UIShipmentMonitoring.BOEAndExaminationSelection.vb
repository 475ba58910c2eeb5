' Handles clicks on the BOE, compliance and examination list views of the shipment monitoring
' form, and moves checked BOE rows to a new house status. Each click handler calls a cleaner
' routine and then awaits a loader. The loader copies the selected package's IDs, bill of lading,
' email subject and client details into form-level fields and into that tab's controls. Follow-up
' routines then run against those fields. Because the fields are overwritten on each pass of the
' loop, the last selected row wins when several are selected.
Imports LansaVex
Imports System.Net.Mail
Imports Spire.Barcode
Imports System.Drawing.Imaging
Imports System.Drawing.Printing

Imports System.Net.NetworkInformation
Imports System.Net.Sockets
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Controls


Partial Public Class UIShipmentMonitoring
    Inherits System.Windows.Forms.Form

    Private Async Function GetLVBOEObjects() As Task(Of String)
        ' Allow UI to update while processing
        Await Threading.Tasks.Task.Delay(10)

        For Each objpackage As package In lvBOEStatus.SelectedObjects
            With objpackage
                norrarixID_BOE = .norrarix.norrarixid
                NorrarixID_Common = .norrarix.norrarixid
                BillOfLadingNo_Common = .norrarix.billoflading
                oceanmasterID_All = .norrarix.oceanmaster.oceanmasterid
                _clientEmail = .client.email
                ' For example, a package described as "Container" whose port of loading is named
                ' "Port A" gives the subject "Your Container from Port A".
                _emailSubject = "Your " & .description & " from " & .norrarix.oceanmaster.portofloading.name


                _clientEmail = .client.email

                txtBOEConsigneeEmail.Text = .client.email

                OceaanMasterBL = .norrarix.oceanmaster.billoflading
                oceanmasterID_All = .norrarix.oceanmaster.oceanmasterid

                jbType = .norrarix.oceanmaster.JobType
                '&Update Directions
                DIR = .norrarix.oceanmaster.direction

                _clientID = .client.clientid
                ' Runs once for each selected row, after that row's shared IDs and client ID have
                ' been assigned.
                Call LoadVehicleDetails()
                ' Any exception here, such as a missing fcvr or boe object, is swallowed. If the
                ' date read fails, the duty personnel text is not set for that row.
                Try

                    CCVRDate = .norrarix.fcvr.datereceived

                    cboDutyPersonnel.Text = .norrarix.boe.DutyPaidBy.CompleteName
                Catch ex As Exception

                End Try

            End With
        Next

        ' Runs once after the loop, so it sees only the fields of the last selected row.
        Call LoadPostEntries()

        Return "OK"
    End Function

    Private Async Function MoveLVBOEObjects() As Task(Of String)
        ' Allow UI to update while processing
        Await Threading.Tasks.Task.Delay(10)

        ' One norrarix instance is reused for every checked row. Only its ID changes between
        ' MoveHouse calls.
        Dim objHouse As New norrarix

        ' Uses checked rows rather than selected rows, so one call can move several packages to
        ' housestatus under myuserid.
        For Each objpackage As package In lvBOEStatus.CheckedObjects
            With objpackage
                objHouse.norrarixid = .norrarix.norrarixid

                Call objHouse.MoveHouse(housestatus,
                                        "BOE", myuserid)

            End With
        Next
        ' The list is reloaded only after every move, so it shows the new statuses in one refresh.
        Call Me.loadShipmentBOE()

        Return "OK"
    End Function

    Private Async Sub lvBOEStatus_Click(sender As Object, e As EventArgs) Handles lvBOEStatus.Click
        Try
            ' BOEcleaner runs before the loader, and fillBOE runs after it, so fillBOE works from
            ' the fields just set.
            Call BOEcleaner()

            Await GetLVBOEObjects()

            Call fillBOE()

        Catch ex As Exception
            ' This handler is an Async Sub, so exceptions from the awaited loader must be caught
            ' here to reach the user as a message.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Async Sub lvCompliancePending_Click(sender As Object, e As EventArgs) Handles lvCompliancePending.Click
        Try

            Call compliancecleaner()

            ' Unlike the other two handlers, no fill step follows the loader.
            Await GetLvComplianceObjects()


        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Async Function GetLvExaminationeObjects() As Task(Of String)
        ' Called before the loop, so the employee list is loaded before
        ' cboExaminationEmployee.Text is assigned.
        Call LoadDeptEmployees()

        ' Allow UI to update while processing
        Await Threading.Tasks.Task.Delay(10)

        For Each objpackage As package In lvExaminationPending.SelectedObjects
            With objpackage
                NorrarixID_Exam = .norrarix.norrarixid
                NorrarixID_Common = .norrarix.norrarixid
                BillOfLadingNo_Common = .norrarix.billoflading

                ' Consolidation
                BillOfLadingNo_Exam = .norrarix.billoflading
                BillOfLadingNo_Common = .norrarix.billoflading

                dischargePortID_Exam = .norrarix.oceanmaster.portofdischarge.portid
                dischargePortName_Exam = .norrarix.oceanmaster.portofdischarge.name


                OceanMasterID_Exam = .norrarix.oceanmaster.oceanmasterid
                oceanmasterID_All = .norrarix.oceanmaster.oceanmasterid
                jbType = .norrarix.oceanmaster.JobType
                _emailSubject = "Your " & .description & " from " & .norrarix.oceanmaster.portofloading.name

                OceaanMasterBL = .norrarix.oceanmaster.billoflading
                _clientEmail = .client.email
                txtExamConsigneeEmail.Text = .client.email


                _clientID = .client.clientid


                ' Scanning Or Examination
                If (.norrarix.Exm.compliance.scan = True) Then
                    rbScanning.Checked = True
                Else
                    rbExamination.Checked = True
                End If

                ' Exceptions are swallowed. If an earlier read fails, the later assignments are
                ' skipped for that row.
                Try
                    DOReleaseDone = .norrarix.ShipLine.DORelease
                    cboExaminationEmployee.Text = .norrarix.Exm.Employee.CompleteName
                    lblExamDemmurrageDays.Text = .norrarix.ExamDaysInDemurrage

                Catch ex As Exception

                End Try
                ' Terminals for the discharge port are loaded first, so the terminal name set on
                ' the next line can match a loaded item.
                ld.loadterminal(cboDischargeTerminal, dischargePortID_Exam)
                cboDischargeTerminal.Text = .norrarix.oceanmaster.dischargeterminal.name
            End With
        Next

        ' Runs after the loop, using the last selected row's fields.
        Call SelectSaturdayJob()
        fillRel()

        Return "OK"
    End Function

    Private Async Sub lvExaminationPending_Click(sender As Object, e As EventArgs) Handles lvExaminationPending.Click
        Try

            Call Relcleaner()

            Await GetLvExaminationeObjects()


        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub


End Class
