'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsFreight"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Private tabledtInvoice As dtInvoiceDataTable
    
    Private tabledtCompanyDetails As dtCompanyDetailsDataTable
    
    Private tabledtCurrency As dtCurrencyDataTable
    
    Private tabledtManifest As dtManifestDataTable
    
    Private tabledtReceipt As dtReceiptDataTable
    
    Private tabledtInvoiceDetails As dtInvoiceDetailsDataTable
    
    Private tabledtFreightInvoice As dtFreightInvoiceDataTable
    
    Private tabledtFreightReceipt As dtFreightReceiptDataTable
    
    Private tabledtDepositSlip As dtDepositSlipDataTable
    
    Private tabledtGoodsReceived As dtGoodsReceivedDataTable
    
    Private tabledtUser As dtUserDataTable
    
    Private tabledtPackageItems As dtPackageItemsDataTable
    
    Private tabledtPackageVehicles As dtPackageVehiclesDataTable
    
    Private tabledtContainerVehicles As dtContainerVehiclesDataTable
    
    Private tabledtShipmentInfo As dtShipmentInfoDataTable
    
    Private tabledtContainerDepositExp As dtContainerDepositExpDataTable
    
    Private tabledtNoOfVeh As dtNoOfVehDataTable
    
    Private tabledtContainerDeposit As dtContainerDepositDataTable
    
    Private tabledtReleaseCharges As dtReleaseChargesDataTable
    
    Private tabledtBillofLading As dtBillofLadingDataTable
    
    Private tabledtBOLHseDetails As dtBOLHseDetailsDataTable
    
    Private tabledtForwardingAgent As dtForwardingAgentDataTable
    
    Private tabledtHouses As dtHousesDataTable
    
    Private tabledtHouseShippers As dtHouseShippersDataTable
    
    Private tabledtManifestShippers As dtManifestShippersDataTable
    
    Private tabledtDeliveryNote As dtDeliveryNoteDataTable
    
    Private tabledtDeclarationCompany As dtDeclarationCompanyDataTable
    
    Private tabledtManifest1 As dtManifest1DataTable
    
    Private tabledtManifest2 As dtManifest2DataTable
    
    Private tabledtManifest3 As dtManifest3DataTable
    
    Private tabledtForwardingAgent1 As dtForwardingAgent1DataTable
    
    Private tabledtForwardingAgent2 As dtForwardingAgent2DataTable
    
    Private tabledtForwardingAgent3 As dtForwardingAgent3DataTable
    
    Private tabledtManifestGwt2BLs As dtManifestGwt2BLsDataTable
    
    Private tabledtDeliveryOrderTerminal As dtDeliveryOrderTerminalDataTable
    
    Private tabledtShipperReceipt As dtShipperReceiptDataTable
    
    Private tabledtContainerType As dtContainerTypeDataTable
    
    Private tabledtTransitPort As dtTransitPortDataTable
    
    Private tabledtBLJobSummary As dtBLJobSummaryDataTable
    
    Private tabledtBLInvoice As dtBLInvoiceDataTable
    
    Private tabledtFreight As dtFreightDataTable
    
    Private tabledtFreightPayments As dtFreightPaymentsDataTable
    
    Private tabledtFreightPayments1 As dtFreightPayments1DataTable
    
    Private tabledtPendingDocuments As dtPendingDocumentsDataTable
    
    Private tabledtFreight1 As dtFreight1DataTable
    
    Private tabledtOutStandingDeposits As dtOutStandingDepositsDataTable
    
    Private tabledtFreightExpenses As dtFreightExpensesDataTable
    
    Private tabledtMonthlyCommision As dtMonthlyCommisionDataTable
    
    Private tabledtMonthlyDocFee As dtMonthlyDocFeeDataTable
    
    Private tabledtFreightDoc As dtFreightDocDataTable
    
    Private tabledtFreightCurrencyRate As dtFreightCurrencyRateDataTable
    
    Private tabledtBLJobSummaryInitial As dtBLJobSummaryInitialDataTable
    
    Private tabledtBLJobSummaryBOE As dtBLJobSummaryBOEDataTable
    
    Private tabledtBLJobSummaryCompliance As dtBLJobSummaryComplianceDataTable
    
    Private tabledtBLJobSummaryTerminal As dtBLJobSummaryTerminalDataTable
    
    Private tabledtBLJobSummaryDelivery As dtBLJobSummaryDeliveryDataTable
    
    Private tabledtBLJobSummaryShippingLineRelease As dtBLJobSummaryShippingLineReleaseDataTable
    
    Private tabledtBLJobSummaryDutyPaidForCompliance As dtBLJobSummaryDutyPaidForComplianceDataTable
    
    Private tabledtBLJobSummaryItemsAtTerminal As dtBLJobSummaryItemsAtTerminalDataTable
    
    Private tabledtDepartmentHead As dtDepartmentHeadDataTable
    
    Private tabledtShippingAgent As dtShippingAgentDataTable
    
    Private tabledtClientImportSummary As dtClientImportSummaryDataTable
    
    Private tabledtMatchJob As dtMatchJobDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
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
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoice As dtInvoiceDataTable
        Get
            Return Me.tabledtInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCompanyDetails As dtCompanyDetailsDataTable
        Get
            Return Me.tabledtCompanyDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCurrency As dtCurrencyDataTable
        Get
            Return Me.tabledtCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtManifest As dtManifestDataTable
        Get
            Return Me.tabledtManifest
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtReceipt As dtReceiptDataTable
        Get
            Return Me.tabledtReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoiceDetails As dtInvoiceDetailsDataTable
        Get
            Return Me.tabledtInvoiceDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreightInvoice As dtFreightInvoiceDataTable
        Get
            Return Me.tabledtFreightInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreightReceipt As dtFreightReceiptDataTable
        Get
            Return Me.tabledtFreightReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDepositSlip As dtDepositSlipDataTable
        Get
            Return Me.tabledtDepositSlip
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtGoodsReceived As dtGoodsReceivedDataTable
        Get
            Return Me.tabledtGoodsReceived
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtUser As dtUserDataTable
        Get
            Return Me.tabledtUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPackageItems As dtPackageItemsDataTable
        Get
            Return Me.tabledtPackageItems
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPackageVehicles As dtPackageVehiclesDataTable
        Get
            Return Me.tabledtPackageVehicles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerVehicles As dtContainerVehiclesDataTable
        Get
            Return Me.tabledtContainerVehicles
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShipmentInfo As dtShipmentInfoDataTable
        Get
            Return Me.tabledtShipmentInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerDepositExp As dtContainerDepositExpDataTable
        Get
            Return Me.tabledtContainerDepositExp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtNoOfVeh As dtNoOfVehDataTable
        Get
            Return Me.tabledtNoOfVeh
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerDeposit As dtContainerDepositDataTable
        Get
            Return Me.tabledtContainerDeposit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtReleaseCharges As dtReleaseChargesDataTable
        Get
            Return Me.tabledtReleaseCharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBillofLading As dtBillofLadingDataTable
        Get
            Return Me.tabledtBillofLading
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBOLHseDetails As dtBOLHseDetailsDataTable
        Get
            Return Me.tabledtBOLHseDetails
        End Get
    End Property
    
End Class
