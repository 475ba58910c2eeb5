Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("dtInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceDataTable(ds.Tables("dtInvoice")))
            End If
            If (Not (ds.Tables("dtCompanyDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtCompanyDetailsDataTable(ds.Tables("dtCompanyDetails")))
            End If
            If (Not (ds.Tables("dtCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurrencyDataTable(ds.Tables("dtCurrency")))
            End If
            If (Not (ds.Tables("dtManifest")) Is Nothing) Then
                MyBase.Tables.Add(New dtManifestDataTable(ds.Tables("dtManifest")))
            End If
            If (Not (ds.Tables("dtReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New dtReceiptDataTable(ds.Tables("dtReceipt")))
            End If
            If (Not (ds.Tables("dtInvoiceDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceDetailsDataTable(ds.Tables("dtInvoiceDetails")))
            End If
            If (Not (ds.Tables("dtFreightInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightInvoiceDataTable(ds.Tables("dtFreightInvoice")))
            End If
            If (Not (ds.Tables("dtFreightReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightReceiptDataTable(ds.Tables("dtFreightReceipt")))
            End If
            If (Not (ds.Tables("dtDepositSlip")) Is Nothing) Then
                MyBase.Tables.Add(New dtDepositSlipDataTable(ds.Tables("dtDepositSlip")))
            End If
            If (Not (ds.Tables("dtGoodsReceived")) Is Nothing) Then
                MyBase.Tables.Add(New dtGoodsReceivedDataTable(ds.Tables("dtGoodsReceived")))
            End If
            If (Not (ds.Tables("dtUser")) Is Nothing) Then
                MyBase.Tables.Add(New dtUserDataTable(ds.Tables("dtUser")))
            End If
            If (Not (ds.Tables("dtPackageItems")) Is Nothing) Then
                MyBase.Tables.Add(New dtPackageItemsDataTable(ds.Tables("dtPackageItems")))
            End If
            If (Not (ds.Tables("dtPackageVehicles")) Is Nothing) Then
                MyBase.Tables.Add(New dtPackageVehiclesDataTable(ds.Tables("dtPackageVehicles")))
            End If
            If (Not (ds.Tables("dtContainerVehicles")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerVehiclesDataTable(ds.Tables("dtContainerVehicles")))
            End If
            If (Not (ds.Tables("dtShipmentInfo")) Is Nothing) Then
                MyBase.Tables.Add(New dtShipmentInfoDataTable(ds.Tables("dtShipmentInfo")))
            End If
            If (Not (ds.Tables("dtContainerDepositExp")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerDepositExpDataTable(ds.Tables("dtContainerDepositExp")))
            End If
            If (Not (ds.Tables("dtNoOfVeh")) Is Nothing) Then
                MyBase.Tables.Add(New dtNoOfVehDataTable(ds.Tables("dtNoOfVeh")))
            End If
            If (Not (ds.Tables("dtContainerDeposit")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerDepositDataTable(ds.Tables("dtContainerDeposit")))
            End If
            If (Not (ds.Tables("dtReleaseCharges")) Is Nothing) Then
                MyBase.Tables.Add(New dtReleaseChargesDataTable(ds.Tables("dtReleaseCharges")))
            End If
            If (Not (ds.Tables("dtBillofLading")) Is Nothing) Then
                MyBase.Tables.Add(New dtBillofLadingDataTable(ds.Tables("dtBillofLading")))
            End If
            If (Not (ds.Tables("dtBOLHseDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtBOLHseDetailsDataTable(ds.Tables("dtBOLHseDetails")))
            End If
            If (Not (ds.Tables("dtForwardingAgent")) Is Nothing) Then
                MyBase.Tables.Add(New dtForwardingAgentDataTable(ds.Tables("dtForwardingAgent")))
            End If
            If (Not (ds.Tables("dtHouses")) Is Nothing) Then
                MyBase.Tables.Add(New dtHousesDataTable(ds.Tables("dtHouses")))
            End If
            If (Not (ds.Tables("dtHouseShippers")) Is Nothing) Then
                MyBase.Tables.Add(New dtHouseShippersDataTable(ds.Tables("dtHouseShippers")))
            End If
            If (Not (ds.Tables("dtManifestShippers")) Is Nothing) Then
                MyBase.Tables.Add(New dtManifestShippersDataTable(ds.Tables("dtManifestShippers")))
            End If
            If (Not (ds.Tables("dtDeliveryNote")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeliveryNoteDataTable(ds.Tables("dtDeliveryNote")))
            End If
            If (Not (ds.Tables("dtDeclarationCompany")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeclarationCompanyDataTable(ds.Tables("dtDeclarationCompany")))
            End If
            If (Not (ds.Tables("dtManifest1")) Is Nothing) Then
                MyBase.Tables.Add(New dtManifest1DataTable(ds.Tables("dtManifest1")))
            End If
            If (Not (ds.Tables("dtManifest2")) Is Nothing) Then
                MyBase.Tables.Add(New dtManifest2DataTable(ds.Tables("dtManifest2")))
            End If
            If (Not (ds.Tables("dtManifest3")) Is Nothing) Then
                MyBase.Tables.Add(New dtManifest3DataTable(ds.Tables("dtManifest3")))
            End If
            If (Not (ds.Tables("dtForwardingAgent1")) Is Nothing) Then
                MyBase.Tables.Add(New dtForwardingAgent1DataTable(ds.Tables("dtForwardingAgent1")))
            End If
            If (Not (ds.Tables("dtForwardingAgent2")) Is Nothing) Then
                MyBase.Tables.Add(New dtForwardingAgent2DataTable(ds.Tables("dtForwardingAgent2")))
            End If
            If (Not (ds.Tables("dtForwardingAgent3")) Is Nothing) Then
                MyBase.Tables.Add(New dtForwardingAgent3DataTable(ds.Tables("dtForwardingAgent3")))
            End If
            If (Not (ds.Tables("dtManifestGwt2BLs")) Is Nothing) Then
                MyBase.Tables.Add(New dtManifestGwt2BLsDataTable(ds.Tables("dtManifestGwt2BLs")))
            End If
            If (Not (ds.Tables("dtDeliveryOrderTerminal")) Is Nothing) Then
                MyBase.Tables.Add(New dtDeliveryOrderTerminalDataTable(ds.Tables("dtDeliveryOrderTerminal")))
            End If
            If (Not (ds.Tables("dtShipperReceipt")) Is Nothing) Then
                MyBase.Tables.Add(New dtShipperReceiptDataTable(ds.Tables("dtShipperReceipt")))
            End If
            If (Not (ds.Tables("dtContainerType")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerTypeDataTable(ds.Tables("dtContainerType")))
            End If
            If (Not (ds.Tables("dtTransitPort")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransitPortDataTable(ds.Tables("dtTransitPort")))
            End If
            If (Not (ds.Tables("dtBLJobSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryDataTable(ds.Tables("dtBLJobSummary")))
            End If
            If (Not (ds.Tables("dtBLInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLInvoiceDataTable(ds.Tables("dtBLInvoice")))
            End If
            If (Not (ds.Tables("dtFreight")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightDataTable(ds.Tables("dtFreight")))
            End If
            If (Not (ds.Tables("dtFreightPayments")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightPaymentsDataTable(ds.Tables("dtFreightPayments")))
            End If
            If (Not (ds.Tables("dtFreightPayments1")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightPayments1DataTable(ds.Tables("dtFreightPayments1")))
            End If
            If (Not (ds.Tables("dtPendingDocuments")) Is Nothing) Then
                MyBase.Tables.Add(New dtPendingDocumentsDataTable(ds.Tables("dtPendingDocuments")))
            End If
            If (Not (ds.Tables("dtFreight1")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreight1DataTable(ds.Tables("dtFreight1")))
            End If
            If (Not (ds.Tables("dtOutStandingDeposits")) Is Nothing) Then
                MyBase.Tables.Add(New dtOutStandingDepositsDataTable(ds.Tables("dtOutStandingDeposits")))
            End If
            If (Not (ds.Tables("dtFreightExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightExpensesDataTable(ds.Tables("dtFreightExpenses")))
            End If
            If (Not (ds.Tables("dtMonthlyCommision")) Is Nothing) Then
                MyBase.Tables.Add(New dtMonthlyCommisionDataTable(ds.Tables("dtMonthlyCommision")))
            End If
            If (Not (ds.Tables("dtMonthlyDocFee")) Is Nothing) Then
                MyBase.Tables.Add(New dtMonthlyDocFeeDataTable(ds.Tables("dtMonthlyDocFee")))
            End If
            If (Not (ds.Tables("dtFreightDoc")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightDocDataTable(ds.Tables("dtFreightDoc")))
            End If
            If (Not (ds.Tables("dtFreightCurrencyRate")) Is Nothing) Then
                MyBase.Tables.Add(New dtFreightCurrencyRateDataTable(ds.Tables("dtFreightCurrencyRate")))
            End If
            If (Not (ds.Tables("dtBLJobSummaryInitial")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryInitialDataTable(ds.Tables("dtBLJobSummaryInitial")))
            End If
            If (Not (ds.Tables("dtBLJobSummaryBOE")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryBOEDataTable(ds.Tables("dtBLJobSummaryBOE")))
            End If
            If (Not (ds.Tables("dtBLJobSummaryCompliance")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryComplianceDataTable(ds.Tables("dtBLJobSummaryCompliance")))
            End If
            If (Not (ds.Tables("dtBLJobSummaryTerminal")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryTerminalDataTable(ds.Tables("dtBLJobSummaryTerminal")))
            End If
            If (Not (ds.Tables("dtBLJobSummaryDelivery")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryDeliveryDataTable(ds.Tables("dtBLJobSummaryDelivery")))
            End If
            If (Not (ds.Tables("dtBLJobSummaryShippingLineRelease")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryShippingLineReleaseDataTable(ds.Tables("dtBLJobSummaryShippingLineRelease")))
            End If
            If (Not (ds.Tables("dtBLJobSummaryDutyPaidForCompliance")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryDutyPaidForComplianceDataTable(ds.Tables("dtBLJobSummaryDutyPaidForCompliance")))
            End If
            If (Not (ds.Tables("dtBLJobSummaryItemsAtTerminal")) Is Nothing) Then
                MyBase.Tables.Add(New dtBLJobSummaryItemsAtTerminalDataTable(ds.Tables("dtBLJobSummaryItemsAtTerminal")))
            End If
            If (Not (ds.Tables("dtDepartmentHead")) Is Nothing) Then
                MyBase.Tables.Add(New dtDepartmentHeadDataTable(ds.Tables("dtDepartmentHead")))
            End If
            If (Not (ds.Tables("dtShippingAgent")) Is Nothing) Then
                MyBase.Tables.Add(New dtShippingAgentDataTable(ds.Tables("dtShippingAgent")))
            End If
            If (Not (ds.Tables("dtClientImportSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientImportSummaryDataTable(ds.Tables("dtClientImportSummary")))
            End If
            If (Not (ds.Tables("dtMatchJob")) Is Nothing) Then
                MyBase.Tables.Add(New dtMatchJobDataTable(ds.Tables("dtMatchJob")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tabledtInvoice = CType(MyBase.Tables("dtInvoice"),dtInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoice) Is Nothing) Then
                Me.tabledtInvoice.InitVars
            End If
        End If
        Me.tabledtCompanyDetails = CType(MyBase.Tables("dtCompanyDetails"),dtCompanyDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCompanyDetails) Is Nothing) Then
                Me.tabledtCompanyDetails.InitVars
            End If
        End If
        Me.tabledtCurrency = CType(MyBase.Tables("dtCurrency"),dtCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCurrency) Is Nothing) Then
                Me.tabledtCurrency.InitVars
            End If
        End If
        Me.tabledtManifest = CType(MyBase.Tables("dtManifest"),dtManifestDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtManifest) Is Nothing) Then
                Me.tabledtManifest.InitVars
            End If
        End If
        Me.tabledtReceipt = CType(MyBase.Tables("dtReceipt"),dtReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtReceipt) Is Nothing) Then
                Me.tabledtReceipt.InitVars
            End If
        End If
        Me.tabledtInvoiceDetails = CType(MyBase.Tables("dtInvoiceDetails"),dtInvoiceDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceDetails) Is Nothing) Then
                Me.tabledtInvoiceDetails.InitVars
            End If
        End If
        Me.tabledtFreightInvoice = CType(MyBase.Tables("dtFreightInvoice"),dtFreightInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreightInvoice) Is Nothing) Then
                Me.tabledtFreightInvoice.InitVars
            End If
        End If
        Me.tabledtFreightReceipt = CType(MyBase.Tables("dtFreightReceipt"),dtFreightReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreightReceipt) Is Nothing) Then
                Me.tabledtFreightReceipt.InitVars
            End If
        End If
        Me.tabledtDepositSlip = CType(MyBase.Tables("dtDepositSlip"),dtDepositSlipDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDepositSlip) Is Nothing) Then
                Me.tabledtDepositSlip.InitVars
            End If
        End If
        Me.tabledtGoodsReceived = CType(MyBase.Tables("dtGoodsReceived"),dtGoodsReceivedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtGoodsReceived) Is Nothing) Then
                Me.tabledtGoodsReceived.InitVars
            End If
        End If
        Me.tabledtUser = CType(MyBase.Tables("dtUser"),dtUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtUser) Is Nothing) Then
                Me.tabledtUser.InitVars
            End If
        End If
        Me.tabledtPackageItems = CType(MyBase.Tables("dtPackageItems"),dtPackageItemsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPackageItems) Is Nothing) Then
                Me.tabledtPackageItems.InitVars
            End If
        End If
        Me.tabledtPackageVehicles = CType(MyBase.Tables("dtPackageVehicles"),dtPackageVehiclesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPackageVehicles) Is Nothing) Then
                Me.tabledtPackageVehicles.InitVars
            End If
        End If
        Me.tabledtContainerVehicles = CType(MyBase.Tables("dtContainerVehicles"),dtContainerVehiclesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerVehicles) Is Nothing) Then
                Me.tabledtContainerVehicles.InitVars
            End If
        End If
        Me.tabledtShipmentInfo = CType(MyBase.Tables("dtShipmentInfo"),dtShipmentInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShipmentInfo) Is Nothing) Then
                Me.tabledtShipmentInfo.InitVars
            End If
        End If
        Me.tabledtContainerDepositExp = CType(MyBase.Tables("dtContainerDepositExp"),dtContainerDepositExpDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerDepositExp) Is Nothing) Then
                Me.tabledtContainerDepositExp.InitVars
            End If
        End If
        Me.tabledtNoOfVeh = CType(MyBase.Tables("dtNoOfVeh"),dtNoOfVehDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtNoOfVeh) Is Nothing) Then
                Me.tabledtNoOfVeh.InitVars
            End If
        End If
        Me.tabledtContainerDeposit = CType(MyBase.Tables("dtContainerDeposit"),dtContainerDepositDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerDeposit) Is Nothing) Then
                Me.tabledtContainerDeposit.InitVars
            End If
        End If
        Me.tabledtReleaseCharges = CType(MyBase.Tables("dtReleaseCharges"),dtReleaseChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtReleaseCharges) Is Nothing) Then
                Me.tabledtReleaseCharges.InitVars
            End If
        End If
        Me.tabledtBillofLading = CType(MyBase.Tables("dtBillofLading"),dtBillofLadingDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBillofLading) Is Nothing) Then
                Me.tabledtBillofLading.InitVars
            End If
        End If
        Me.tabledtBOLHseDetails = CType(MyBase.Tables("dtBOLHseDetails"),dtBOLHseDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBOLHseDetails) Is Nothing) Then
                Me.tabledtBOLHseDetails.InitVars
            End If
        End If
        Me.tabledtForwardingAgent = CType(MyBase.Tables("dtForwardingAgent"),dtForwardingAgentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtForwardingAgent) Is Nothing) Then
                Me.tabledtForwardingAgent.InitVars
            End If
        End If
        Me.tabledtHouses = CType(MyBase.Tables("dtHouses"),dtHousesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtHouses) Is Nothing) Then
                Me.tabledtHouses.InitVars
            End If
        End If
        Me.tabledtHouseShippers = CType(MyBase.Tables("dtHouseShippers"),dtHouseShippersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtHouseShippers) Is Nothing) Then
                Me.tabledtHouseShippers.InitVars
            End If
        End If
        Me.tabledtManifestShippers = CType(MyBase.Tables("dtManifestShippers"),dtManifestShippersDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtManifestShippers) Is Nothing) Then
                Me.tabledtManifestShippers.InitVars
            End If
        End If
        Me.tabledtDeliveryNote = CType(MyBase.Tables("dtDeliveryNote"),dtDeliveryNoteDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeliveryNote) Is Nothing) Then
                Me.tabledtDeliveryNote.InitVars
            End If
        End If
        Me.tabledtDeclarationCompany = CType(MyBase.Tables("dtDeclarationCompany"),dtDeclarationCompanyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeclarationCompany) Is Nothing) Then
                Me.tabledtDeclarationCompany.InitVars
            End If
        End If
        Me.tabledtManifest1 = CType(MyBase.Tables("dtManifest1"),dtManifest1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtManifest1) Is Nothing) Then
                Me.tabledtManifest1.InitVars
            End If
        End If
        Me.tabledtManifest2 = CType(MyBase.Tables("dtManifest2"),dtManifest2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtManifest2) Is Nothing) Then
                Me.tabledtManifest2.InitVars
            End If
        End If
        Me.tabledtManifest3 = CType(MyBase.Tables("dtManifest3"),dtManifest3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtManifest3) Is Nothing) Then
                Me.tabledtManifest3.InitVars
            End If
        End If
        Me.tabledtForwardingAgent1 = CType(MyBase.Tables("dtForwardingAgent1"),dtForwardingAgent1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtForwardingAgent1) Is Nothing) Then
                Me.tabledtForwardingAgent1.InitVars
            End If
        End If
        Me.tabledtForwardingAgent2 = CType(MyBase.Tables("dtForwardingAgent2"),dtForwardingAgent2DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtForwardingAgent2) Is Nothing) Then
                Me.tabledtForwardingAgent2.InitVars
            End If
        End If
        Me.tabledtForwardingAgent3 = CType(MyBase.Tables("dtForwardingAgent3"),dtForwardingAgent3DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtForwardingAgent3) Is Nothing) Then
                Me.tabledtForwardingAgent3.InitVars
            End If
        End If
        Me.tabledtManifestGwt2BLs = CType(MyBase.Tables("dtManifestGwt2BLs"),dtManifestGwt2BLsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtManifestGwt2BLs) Is Nothing) Then
                Me.tabledtManifestGwt2BLs.InitVars
            End If
        End If
        Me.tabledtDeliveryOrderTerminal = CType(MyBase.Tables("dtDeliveryOrderTerminal"),dtDeliveryOrderTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDeliveryOrderTerminal) Is Nothing) Then
                Me.tabledtDeliveryOrderTerminal.InitVars
            End If
        End If
        Me.tabledtShipperReceipt = CType(MyBase.Tables("dtShipperReceipt"),dtShipperReceiptDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShipperReceipt) Is Nothing) Then
                Me.tabledtShipperReceipt.InitVars
            End If
        End If
        Me.tabledtContainerType = CType(MyBase.Tables("dtContainerType"),dtContainerTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerType) Is Nothing) Then
                Me.tabledtContainerType.InitVars
            End If
        End If
        Me.tabledtTransitPort = CType(MyBase.Tables("dtTransitPort"),dtTransitPortDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransitPort) Is Nothing) Then
                Me.tabledtTransitPort.InitVars
            End If
        End If
        Me.tabledtBLJobSummary = CType(MyBase.Tables("dtBLJobSummary"),dtBLJobSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummary) Is Nothing) Then
                Me.tabledtBLJobSummary.InitVars
            End If
        End If
        Me.tabledtBLInvoice = CType(MyBase.Tables("dtBLInvoice"),dtBLInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLInvoice) Is Nothing) Then
                Me.tabledtBLInvoice.InitVars
            End If
        End If
        Me.tabledtFreight = CType(MyBase.Tables("dtFreight"),dtFreightDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreight) Is Nothing) Then
                Me.tabledtFreight.InitVars
            End If
        End If
        Me.tabledtFreightPayments = CType(MyBase.Tables("dtFreightPayments"),dtFreightPaymentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreightPayments) Is Nothing) Then
                Me.tabledtFreightPayments.InitVars
            End If
        End If
        Me.tabledtFreightPayments1 = CType(MyBase.Tables("dtFreightPayments1"),dtFreightPayments1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreightPayments1) Is Nothing) Then
                Me.tabledtFreightPayments1.InitVars
            End If
        End If
        Me.tabledtPendingDocuments = CType(MyBase.Tables("dtPendingDocuments"),dtPendingDocumentsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPendingDocuments) Is Nothing) Then
                Me.tabledtPendingDocuments.InitVars
            End If
        End If
        Me.tabledtFreight1 = CType(MyBase.Tables("dtFreight1"),dtFreight1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreight1) Is Nothing) Then
                Me.tabledtFreight1.InitVars
            End If
        End If
        Me.tabledtOutStandingDeposits = CType(MyBase.Tables("dtOutStandingDeposits"),dtOutStandingDepositsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOutStandingDeposits) Is Nothing) Then
                Me.tabledtOutStandingDeposits.InitVars
            End If
        End If
        Me.tabledtFreightExpenses = CType(MyBase.Tables("dtFreightExpenses"),dtFreightExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreightExpenses) Is Nothing) Then
                Me.tabledtFreightExpenses.InitVars
            End If
        End If
        Me.tabledtMonthlyCommision = CType(MyBase.Tables("dtMonthlyCommision"),dtMonthlyCommisionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMonthlyCommision) Is Nothing) Then
                Me.tabledtMonthlyCommision.InitVars
            End If
        End If
        Me.tabledtMonthlyDocFee = CType(MyBase.Tables("dtMonthlyDocFee"),dtMonthlyDocFeeDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMonthlyDocFee) Is Nothing) Then
                Me.tabledtMonthlyDocFee.InitVars
            End If
        End If
        Me.tabledtFreightDoc = CType(MyBase.Tables("dtFreightDoc"),dtFreightDocDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreightDoc) Is Nothing) Then
                Me.tabledtFreightDoc.InitVars
            End If
        End If
        Me.tabledtFreightCurrencyRate = CType(MyBase.Tables("dtFreightCurrencyRate"),dtFreightCurrencyRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtFreightCurrencyRate) Is Nothing) Then
                Me.tabledtFreightCurrencyRate.InitVars
            End If
        End If
        Me.tabledtBLJobSummaryInitial = CType(MyBase.Tables("dtBLJobSummaryInitial"),dtBLJobSummaryInitialDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummaryInitial) Is Nothing) Then
                Me.tabledtBLJobSummaryInitial.InitVars
            End If
        End If
        Me.tabledtBLJobSummaryBOE = CType(MyBase.Tables("dtBLJobSummaryBOE"),dtBLJobSummaryBOEDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummaryBOE) Is Nothing) Then
                Me.tabledtBLJobSummaryBOE.InitVars
            End If
        End If
        Me.tabledtBLJobSummaryCompliance = CType(MyBase.Tables("dtBLJobSummaryCompliance"),dtBLJobSummaryComplianceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummaryCompliance) Is Nothing) Then
                Me.tabledtBLJobSummaryCompliance.InitVars
            End If
        End If
        Me.tabledtBLJobSummaryTerminal = CType(MyBase.Tables("dtBLJobSummaryTerminal"),dtBLJobSummaryTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummaryTerminal) Is Nothing) Then
                Me.tabledtBLJobSummaryTerminal.InitVars
            End If
        End If
        Me.tabledtBLJobSummaryDelivery = CType(MyBase.Tables("dtBLJobSummaryDelivery"),dtBLJobSummaryDeliveryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummaryDelivery) Is Nothing) Then
                Me.tabledtBLJobSummaryDelivery.InitVars
            End If
        End If
        Me.tabledtBLJobSummaryShippingLineRelease = CType(MyBase.Tables("dtBLJobSummaryShippingLineRelease"),dtBLJobSummaryShippingLineReleaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummaryShippingLineRelease) Is Nothing) Then
                Me.tabledtBLJobSummaryShippingLineRelease.InitVars
            End If
        End If
        Me.tabledtBLJobSummaryDutyPaidForCompliance = CType(MyBase.Tables("dtBLJobSummaryDutyPaidForCompliance"),dtBLJobSummaryDutyPaidForComplianceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummaryDutyPaidForCompliance) Is Nothing) Then
                Me.tabledtBLJobSummaryDutyPaidForCompliance.InitVars
            End If
        End If
        Me.tabledtBLJobSummaryItemsAtTerminal = CType(MyBase.Tables("dtBLJobSummaryItemsAtTerminal"),dtBLJobSummaryItemsAtTerminalDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtBLJobSummaryItemsAtTerminal) Is Nothing) Then
                Me.tabledtBLJobSummaryItemsAtTerminal.InitVars
            End If
        End If
        Me.tabledtDepartmentHead = CType(MyBase.Tables("dtDepartmentHead"),dtDepartmentHeadDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDepartmentHead) Is Nothing) Then
                Me.tabledtDepartmentHead.InitVars
            End If
        End If
        Me.tabledtShippingAgent = CType(MyBase.Tables("dtShippingAgent"),dtShippingAgentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShippingAgent) Is Nothing) Then
                Me.tabledtShippingAgent.InitVars
            End If
        End If
        Me.tabledtClientImportSummary = CType(MyBase.Tables("dtClientImportSummary"),dtClientImportSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientImportSummary) Is Nothing) Then
                Me.tabledtClientImportSummary.InitVars
            End If
        End If
        Me.tabledtMatchJob = CType(MyBase.Tables("dtMatchJob"),dtMatchJobDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMatchJob) Is Nothing) Then
                Me.tabledtMatchJob.InitVars
            End If
        End If
    End Sub
    
End Class
