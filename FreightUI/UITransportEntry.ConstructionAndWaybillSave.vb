' Builds a waybill object from the form's combo boxes, notes box and date picker, then passes it
' to the LansaVex library to be added or edited. Both procedures apply the same required-field
' check and assemble the waybill the same way. They share form-level state: the client and
' employee IDs, the user object and the two edit flags. The IDs, including the origin and
' destination IDs, must already be set before either procedure runs, because only the IDs are
' carried into the related objects.
Imports LansaVex
Imports System.Globalization
Partial Public Class UITransportEntry
    Inherits System.Windows.Forms.Form

    Dim direction As String = "Import"
    ''' <summary>
    ''' Uses en-US with user overrides disabled, so its date patterns do not follow the
    ''' workstation's regional settings.
    ''' </summary>
    Dim pdate As DateTimeFormatInfo = New CultureInfo("en-US", False).DateTimeFormat
    Dim noHouse As Boolean = False
    Dim vtransit As Boolean = False
    ''' <summary>
    ''' Stays 0 until set elsewhere in the class. Each save builds its client from this value alone.
    ''' </summary>
    Dim clID As Integer = 0
    Dim EmpID As Integer = 0
    ''' <summary>
    ''' Built once by the field initializer from myuserid, before the constructor body runs. The
    ''' same instance is attached to every waybill this form saves or edits.
    ''' </summary>
    Dim auser As New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False)
    ''' <summary>
    ''' Both flags are passed unchanged to AddWaybill and editwaybill.
    ''' </summary>
    Dim EditDriver As Boolean = False
    Dim EditLicense As Boolean = False
    Dim _cons As LansaVex.client = New LansaVex.client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", (#12:00:00 AM#), 0)

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Validates the form, wraps the stored IDs in new library objects, and hands the result to
    ''' AddWaybill.
    ''' </summary>
    Private Sub saveWaybillInfo()
        Dim remarks As String = ""
        Dim details As String = ""
        Dim waybill As New LansaVex.waybill(0, Nothing, Nothing, "", "", "", Nothing, "", (#12:00:00 AM#), "", Nothing, Nothing, Nothing, Nothing, Nothing, "")
        Try
            ' Only car number, consignee and driver are required. An empty license, notes or port
            ' field passes through as an empty string.
            If CboCarNumber.Text = "" Or cboConsignee.Text = "" Or cboDriver.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            ' The consignee combo text is not copied here. The client is identified only by clID,
            ' with empty or zero values in every other field.
            Dim client As New LansaVex.client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", (#12:00:00 AM#), 0)
            waybill.client = client
            waybill.drvname = cboDriver.Text
            waybill.drvLicense = cboLicenseNo.Text
            waybill.vehReg = CboCarNumber.Text

            ' Only omid identifies the ocean master. Every other argument is a fixed default, so
            ' no form values reach this object.
            Dim oceanmaster As New LansaVex.OceanMaster(omid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, (#12:00:00 AM#), "", "", Nothing, "", Nothing, Nothing, (#12:00:00 AM#), "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            waybill.oceanmaster = oceanmaster

            waybill.norrarix = New LansaVex.norrarix(ohid, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, (#12:00:00 AM#), False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, (#12:00:00 AM#), (#12:00:00 AM#), Nothing, "PREPAID", Nothing, Nothing, (#12:00:00 AM#), "", "", "", Nothing, "", "", "", "", "", Nothing)
            waybill.user = auser
            waybill.LoadedBy = New LansaVex.employee(EmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", (#12:00:00 AM#), (#12:00:00 AM#), Nothing, Nothing, Nothing, Nothing, Nothing, (#12:00:00 AM#), Nothing, Nothing, "", "ON DUTY", Nothing, (#12:00:00 AM#), "", (#12:00:00 AM#), Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            ' Takes the full DateTime from the sailing-date picker, including its time part.
            waybill.wblDate = dtpSailingDate.Value
            waybill.remarks = txtNotes.Text
            ' Pairs the stored ID with the combo's current text. The IDs are not refreshed here,
            ' so they must already match the chosen ports.
            waybill.Origin = New LansaVex.destination(OriginID, cboPortOfLoading.Text, 0, 0)
            waybill.Destination = New LansaVex.destination(DestID, cboPortOfDischarge.Text, 0, 0)
            Dim msgs As ArrayList = waybill.AddWaybill(EditDriver, EditLicense)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors saveWaybillInfo, except that it copies waybillid onto the object and calls
    ''' editwaybill instead of AddWaybill.
    ''' </summary>
    Private Sub UpdateWaybillInfo()
        Dim remarks As String = ""
        Dim details As String = ""
        Dim waybill As New LansaVex.waybill(0, Nothing, Nothing, "", "", "", Nothing, "", (#12:00:00 AM#), "", Nothing, Nothing, Nothing, Nothing, Nothing, "")
        Try
            If CboCarNumber.Text = "" Or cboConsignee.Text = "" Or cboDriver.Text = "" Then
                MessageBox.Show("Please enter value", "Value Required")
                Exit Sub
            End If
            Dim client As New LansaVex.client(clID, "", "", "", "", "", "", "", "", "", 0, 1, "", Nothing, "", 0, False, "", "", (#12:00:00 AM#), 0)
            waybill.client = client
            waybill.drvname = cboDriver.Text
            waybill.drvLicense = cboLicenseNo.Text
            ' If waybillid is still 0, the object keeps the 0 it was given by the constructor.
            waybill.waybillid = waybillid
            waybill.vehReg = CboCarNumber.Text
            Dim oceanmaster As New LansaVex.OceanMaster(omid, Nothing, "", 0, "", "", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 0, Nothing, Nothing, "Expected", Nothing, Nothing, "", Nothing, (#12:00:00 AM#), "", "", Nothing, "", Nothing, Nothing, (#12:00:00 AM#), "", "", "", Nothing, "", "", 0, 0, 0, False, 0, 0, False, 0, 0, Nothing, False, Nothing, "", 7)
            waybill.oceanmaster = oceanmaster
            waybill.norrarix = New LansaVex.norrarix(ohid, Nothing, "", Nothing, "", 0, 0, "", "", Nothing, (#12:00:00 AM#), False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, "", Nothing, 1, 0, 0, 0, 0, "", "", "", False, (#12:00:00 AM#), (#12:00:00 AM#), Nothing, "PREPAID", Nothing, Nothing, (#12:00:00 AM#), "", "", "", Nothing, "", "", "", "", "", Nothing)
            waybill.user = auser
            waybill.LoadedBy = New LansaVex.employee(EmpID, "", "", "", "", "", "", Nothing, Nothing, "", "", "", "", "", "", "", "", "", (#12:00:00 AM#), (#12:00:00 AM#), Nothing, Nothing, Nothing, Nothing, Nothing, (#12:00:00 AM#), Nothing, Nothing, "", "ON DUTY", Nothing, (#12:00:00 AM#), "", (#12:00:00 AM#), Nothing, "", Nothing, "", False, False, "", "", "", "", "", False, False)
            waybill.wblDate = dtpSailingDate.Value
            waybill.remarks = txtNotes.Text
            waybill.Origin = New LansaVex.destination(OriginID, cboPortOfLoading.Text, 0, 0)
            waybill.Destination = New LansaVex.destination(DestID, cboPortOfDischarge.Text, 0, 0)
            ' Passes the same two edit flags as the add path.
            Dim msgs As ArrayList = waybill.editwaybill(EditDriver, EditLicense)
        Catch ex As Exception
        End Try
    End Sub
End Class
