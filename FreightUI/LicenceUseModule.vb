''' <summary>
''' The modules this installation may use, from its installation values: softUse (1 Consolidation,
''' 2 Clearing) and installType (SoftwareUse.selectInstallName: 1 Basic, 2 BasicNPayroll,
''' 3 BasicNDocManagement, 4 All, 5 BasicNContainerNPayroll, 7 BasicNFreight, 8 BasicNPayrollNFreight).
''' </summary>
Module LicenceUseModule

    ''' <summary>
    ''' Sets the module values (MainConsolidation, MainPayroll, MainHr, MaindocManagement, MainExport,
    ''' MainFreight) that ModMain.Main_authorize applies to the ribbon: a module the installation does
    ''' not include is turned off, whatever the user's rights. MainForm1's constructor calls it after
    ''' loading softUse and installType.
    ''' </summary>
    Public Sub authorize()
        If softUse = 1 Then
            MainConsolidation = "Con"
        Else
            MainConsolidation = "None"
        End If

        Select Case installType
            Case 2, 4, 5, 8
                MainPayroll = "Payroll"
                MainHr = "Hr"
            Case Else
                MainPayroll = "None"
                MainHr = "None"
        End Select

        Select Case installType
            Case 3, 4
                MaindocManagement = "Doc"
            Case Else
                MaindocManagement = "None"
        End Select

        Select Case installType
            Case 4, 5
                MainExport = "Export"
            Case Else
                MainExport = "None"
        End Select

        Select Case installType
            Case 4, 7, 8
                MainFreight = "Freight"
            Case Else
                MainFreight = "None"
        End Select
    End Sub

End Module
