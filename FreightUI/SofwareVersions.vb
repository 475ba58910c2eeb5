' Lets the user choose and store installation settings through SoftwareUse objects: the install
' name, the type of use, multi-company mode, warehouse mode, the export, store and stevedore
' flags, and a set of main modules. Each button or check box copies its selection into a string or
' boolean on a SoftwareUse instance and then calls that instance's add method. On load the check
' boxes are filled from stored values. Saving the module set reloads those values and refreshes
' the boxes. The field sw carries the install name and the use, while sf carries the other single
' settings.
Imports LansaVex

Public Class SofwareVersions
    Dim sw As New SoftwareUse
    Dim vsoftuse As String
    Dim vinstalltype As String
    Dim type As Integer
    Dim sf As New SoftwareUse

    ''' <summary>
    ''' Only the first checked option in the chain is used. The install name is set before
    ''' addinstallname is called, and the confirmation appears only when that call returns True.
    ''' With no option checked, nothing is written. For example, rbBasic sets installname to
    ''' "Basic".
    ''' </summary>
    Private Sub rbVersion_Click(sender As Object, e As EventArgs) Handles rbVersion.Click
        If rbBasic.Checked = True Then
            sw.installname = "Basic"
            If sw.addinstallname = True Then
                MsgBox("Basic Use", MsgBoxStyle.Information, "Type")

            End If
        ElseIf rbBasicNPayroll.Checked = True Then
            sw.installname = "BasicNPayroll"
            If sw.addinstallname = True Then
                MsgBox("BasicNPayroll", MsgBoxStyle.Information, "Type")

            End If

        ElseIf rbBasicDocManagement.Checked = True Then
            sw.installname = "BasicNDocManagement"
            If sw.addinstallname = True Then
                MsgBox("Basic Doc Management", MsgBoxStyle.Information, "Type")

            End If
        ElseIf rbAll.Checked = True Then
            sw.installname = "All"
            If sw.addinstallname = True Then
                MsgBox("All Features", MsgBoxStyle.Information, "Type")

            End If
        ElseIf rbBasicNFreight.Checked = True Then
            sw.installname = "BasicNFreight"
            If sw.addinstallname = True Then
                MsgBox("BasicNFreight", MsgBoxStyle.Information, "Type")

            End If
        ElseIf rbBasicNContainerNPayroll.Checked = True Then
            sw.installname = "BasicNContainerNPayroll"
            If sw.addinstallname = True Then
                MsgBox("BasicNContainerNPayroll", MsgBoxStyle.Information, "Type")

            End If
        ElseIf rbBasicNPayrollNFreight.Checked = True Then
            sw.installname = "BasicNPayrollNFreight"
            If sw.addinstallname = True Then
                MsgBox("BasicNPayrollNFreight", MsgBoxStyle.Information, "Type")

            End If
        End If
    End Sub

    ''' <summary>
    ''' Follows the same pattern as the install name: Consolidation or Clearing is set on sw and
    ''' then saved. With neither option checked, nothing happens.
    ''' </summary>
    Private Sub btnUse_Click(sender As Object, e As EventArgs) Handles btnUse.Click
        If rbConsolidation.Checked = True Then
            sw.softwareuse = "Consolidation"
            If sw.addsoftwareuse = True Then
                MsgBox("Consolidation Use", MsgBoxStyle.Information, "Use")

            End If
        ElseIf rbClearing.Checked = True Then
            sw.softwareuse = "Clearing"
            If sw.addsoftwareuse = True Then
                MsgBox("Clearing Use", MsgBoxStyle.Information, "Use")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any choice other than rbMultiYes saves False. An exception from the save is caught, and the
    ''' user gets no message.
    ''' </summary>
    Private Sub btnMultiCompany_Click(sender As Object, e As EventArgs) Handles btnMultiCompany.Click
        Try
            If rbMultiYes.Checked = True Then
                sf.multiCompany = True
            Else
                sf.multiCompany = False
            End If
            sf.addMultiCompany()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Writes one of three fixed codes. When no warehouse option is checked, no call is made.
    ''' </summary>
    Private Sub btnSetWarehouse_Click(sender As Object, e As EventArgs) Handles btnSetWarehouse.Click
        If rbWarehouseNone.Checked = True Then
            sf.addWarehouseUse("WarehouseNone")
        ElseIf rbWarehouseClearing.Checked = True Then
            sf.addWarehouseUse("WarehouseClearing")
        ElseIf rbWarehouseExclusive.Checked = True Then
            sf.addWarehouseUse("WarehouseExclusive")

        End If
    End Sub

    ''' <summary>
    ''' Saves on every toggle rather than on a button, so unticking the box stores ExportNone
    ''' straight away.
    ''' </summary>
    Private Sub chkbxExport_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxExport.CheckedChanged
        If chkbxExport.Checked = True Then
            sf.addExportUse("Export")
        Else
            sf.addExportUse("ExportNone")
        End If
    End Sub

    ''' <summary>
    ''' The boxes are filled from two sources. chkbxExport comes from a fresh read through
    ''' selectExportUse, while the chkbxMain boxes and chkbxTransport come from the Main values
    ''' already held. A box is ticked only on an exact match of its code. For example, a MainPayroll
    ''' value of "Payroll" ticks chkbxMainPayroll, while "None" or any other value clears it.
    ''' </summary>
    Private Sub ExportManagement()
        Try
            ' If selectExportUse throws, the catch skips every box that follows, so those boxes
            ' keep their previous state.
            ExportUse = sf.selectExportUse
            If ExportUse = "Export" Then
                ' Changing Checked here raises chkbxExport_CheckedChanged when the value differs,
                ' and that handler writes the same value back through addExportUse.
                chkbxExport.Checked = True
            Else
                chkbxExport.Checked = False
            End If

            If MainConsolidation = "Con" Then
                chkbxMainConsolidation.Checked = True
            Else
                chkbxMainConsolidation.Checked = False
            End If
            If MainSteveDore = "Steve" Then
                chkbxMainSteveDore.Checked = True
            Else
                chkbxMainSteveDore.Checked = False
            End If
            If MaindocManagement = "Doc" Then
                chkbxMainDocManagement.Checked = True
            Else
                chkbxMainDocManagement.Checked = False
            End If
            If MainStore = "Store" Then
                chkbxMainStore.Checked = True
            Else
                chkbxMainStore.Checked = False
            End If
            If MainExport = "Export" Then
                chkbxMainExport.Checked = True
            Else
                chkbxMainExport.Checked = False
            End If
            If MainPayroll = "Payroll" Then
                chkbxMainPayroll.Checked = True
            Else
                chkbxMainPayroll.Checked = False
            End If
            If MainHr = "Hr" Then
                chkbxMainHr.Checked = True
            Else
                chkbxMainHr.Checked = False
            End If
            If MainTransport = "Transport" Then
                chkbxTransport.Checked = True
            Else
                chkbxTransport.Checked = False

            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' ExportManagement runs first. The Main values it shows are whatever was held when the form
    ''' opened, since this form reloads them only after a save.
    ''' </summary>
    Private Sub SofwareVersions_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExportManagement()
        SteveManagement()
    End Sub
    ''' <summary>
    ''' Like the export box, each toggle saves at once, and clearing the box writes None.
    ''' </summary>
    Private Sub chkbxStore_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxStore.CheckedChanged
        If chkbxStore.Checked = True Then
            sf.addStoretUse("Store")
        Else
            sf.addStoretUse("None")
        End If
    End Sub
    ''' <summary>
    ''' Saves on every toggle: Stevedore when ticked, None when cleared.
    ''' </summary>
    Private Sub chkbxStevedore_CheckedChanged(sender As Object, e As EventArgs) Handles chkbxStevedore.CheckedChanged
        If chkbxStevedore.Checked = True Then
            sf.addStevedoreUse("Stevedore")
        Else
            sf.addStevedoreUse("None")
        End If
    End Sub
    ''' <summary>
    ''' Setting chkbxStevedore here can raise chkbxStevedore_CheckedChanged, which stores the value
    ''' that was just read.
    ''' </summary>
    Private Sub SteveManagement()
        Try
            StevedoreUse = sf.selectStevedoreUse
            If StevedoreUse = "Stevedore" Then
                chkbxStevedore.Checked = True
            Else
                chkbxStevedore.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub StoreManagement()
        Try
            StoreUse = sf.selectStoreUse
            If StoreUse = "Store" Then
                chkbxStore.Checked = True
            Else
                chkbxStore.Checked = False
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds a new SoftwareUse from the main module boxes, setting each module to its code or to
    ''' None, and saves it with addsoftwareversion. The order after saving matters.
    ''' SoftwareVersionManagement first reloads the Main values from storage, and only then does
    ''' ExportManagement redraw the boxes from them. Swapping the two calls would show the values
    ''' from before the save.
    ''' </summary>
    Private Sub btnSoftwareVersion_Click(sender As Object, e As EventArgs) Handles btnSoftwareVersion.Click
        Dim sftwrVersion As New SoftwareUse

        If chkbxMainConsolidation.Checked = True Then
            sftwrVersion.Consolidation = "Con"
        Else
            sftwrVersion.Consolidation = "None"
        End If
        If chkbxMainSteveDore.Checked = True Then
            sftwrVersion.SteveDore = "Steve"
        Else
            sftwrVersion.SteveDore = "None"
        End If
        If chkbxMainDocManagement.Checked = True Then
            sftwrVersion.DocManagement = "Doc"
        Else
            sftwrVersion.DocManagement = "None"
        End If

        If chkbxMainStore.Checked = True Then
            sftwrVersion.Store = "Store"
        Else
            sftwrVersion.Store = "None"
        End If

        If chkbxMainExport.Checked = True Then
            sftwrVersion.Export = "Export"
        Else
            sftwrVersion.Export = "None"

        End If

        If chkbxMainPayroll.Checked = True Then
            sftwrVersion.Payroll = "Payroll"
        Else
            sftwrVersion.Payroll = "None"
        End If
        If chkbxMainHr.Checked = True Then
            sftwrVersion.Hr = "Hr"
        Else
            sftwrVersion.Hr = "None"
        End If

        If chkbxTransport.Checked = True Then
            sftwrVersion.Transport = "Transport"
        Else
            sftwrVersion.Transport = "None"
        End If

        sftwrVersion.addsoftwareversion()

        SoftwareVersionManagement()
        ExportManagement()
    End Sub
    Private Sub SoftwareVersionManagement()
        Try
            ' A fresh local SoftwareUse is used only to call SelectSoftwareVersion. Its result
            ' replaces it and supplies the eight Main values. If the lookup throws, the Main
            ' values are left unchanged.
            Dim sf As New SoftwareUse
            sf = sf.SelectSoftwareVersion

            With sf
                MainConsolidation = .Consolidation
                MaindocManagement = .DocManagement
                MainHr = .Hr
                MainPayroll = .Payroll
                MainStore = .Store
                MainSteveDore = .SteveDore
                MainExport = .Export
                MainTransport = .Transport

            End With
        Catch ex As Exception

        End Try
    End Sub
End Class
