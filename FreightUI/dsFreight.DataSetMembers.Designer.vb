Option Strict Off
Option Explicit On

' Members of dsFreight: table properties, InitClass, SchemaChanged, GetTypedDataSetSchema.
Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtForwardingAgent() As dtForwardingAgentDataTable
        Get
            Return Me.tabledtForwardingAgent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtHouses() As dtHousesDataTable
        Get
            Return Me.tabledtHouses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtHouseShippers() As dtHouseShippersDataTable
        Get
            Return Me.tabledtHouseShippers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtManifestShippers() As dtManifestShippersDataTable
        Get
            Return Me.tabledtManifestShippers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeliveryNote() As dtDeliveryNoteDataTable
        Get
            Return Me.tabledtDeliveryNote
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeclarationCompany() As dtDeclarationCompanyDataTable
        Get
            Return Me.tabledtDeclarationCompany
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtManifest1() As dtManifest1DataTable
        Get
            Return Me.tabledtManifest1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtManifest2() As dtManifest2DataTable
        Get
            Return Me.tabledtManifest2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtManifest3() As dtManifest3DataTable
        Get
            Return Me.tabledtManifest3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtForwardingAgent1() As dtForwardingAgent1DataTable
        Get
            Return Me.tabledtForwardingAgent1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtForwardingAgent2() As dtForwardingAgent2DataTable
        Get
            Return Me.tabledtForwardingAgent2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtForwardingAgent3() As dtForwardingAgent3DataTable
        Get
            Return Me.tabledtForwardingAgent3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtManifestGwt2BLs() As dtManifestGwt2BLsDataTable
        Get
            Return Me.tabledtManifestGwt2BLs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDeliveryOrderTerminal() As dtDeliveryOrderTerminalDataTable
        Get
            Return Me.tabledtDeliveryOrderTerminal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShipperReceipt() As dtShipperReceiptDataTable
        Get
            Return Me.tabledtShipperReceipt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerType() As dtContainerTypeDataTable
        Get
            Return Me.tabledtContainerType
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTransitPort() As dtTransitPortDataTable
        Get
            Return Me.tabledtTransitPort
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummary() As dtBLJobSummaryDataTable
        Get
            Return Me.tabledtBLJobSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLInvoice() As dtBLInvoiceDataTable
        Get
            Return Me.tabledtBLInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreight() As dtFreightDataTable
        Get
            Return Me.tabledtFreight
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreightPayments() As dtFreightPaymentsDataTable
        Get
            Return Me.tabledtFreightPayments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreightPayments1() As dtFreightPayments1DataTable
        Get
            Return Me.tabledtFreightPayments1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPendingDocuments() As dtPendingDocumentsDataTable
        Get
            Return Me.tabledtPendingDocuments
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreight1() As dtFreight1DataTable
        Get
            Return Me.tabledtFreight1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOutStandingDeposits() As dtOutStandingDepositsDataTable
        Get
            Return Me.tabledtOutStandingDeposits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreightExpenses() As dtFreightExpensesDataTable
        Get
            Return Me.tabledtFreightExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMonthlyCommision() As dtMonthlyCommisionDataTable
        Get
            Return Me.tabledtMonthlyCommision
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMonthlyDocFee() As dtMonthlyDocFeeDataTable
        Get
            Return Me.tabledtMonthlyDocFee
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreightDoc() As dtFreightDocDataTable
        Get
            Return Me.tabledtFreightDoc
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtFreightCurrencyRate() As dtFreightCurrencyRateDataTable
        Get
            Return Me.tabledtFreightCurrencyRate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummaryInitial() As dtBLJobSummaryInitialDataTable
        Get
            Return Me.tabledtBLJobSummaryInitial
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummaryBOE() As dtBLJobSummaryBOEDataTable
        Get
            Return Me.tabledtBLJobSummaryBOE
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummaryCompliance() As dtBLJobSummaryComplianceDataTable
        Get
            Return Me.tabledtBLJobSummaryCompliance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummaryTerminal() As dtBLJobSummaryTerminalDataTable
        Get
            Return Me.tabledtBLJobSummaryTerminal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummaryDelivery() As dtBLJobSummaryDeliveryDataTable
        Get
            Return Me.tabledtBLJobSummaryDelivery
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummaryShippingLineRelease() As dtBLJobSummaryShippingLineReleaseDataTable
        Get
            Return Me.tabledtBLJobSummaryShippingLineRelease
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummaryDutyPaidForCompliance() As dtBLJobSummaryDutyPaidForComplianceDataTable
        Get
            Return Me.tabledtBLJobSummaryDutyPaidForCompliance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtBLJobSummaryItemsAtTerminal() As dtBLJobSummaryItemsAtTerminalDataTable
        Get
            Return Me.tabledtBLJobSummaryItemsAtTerminal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDepartmentHead() As dtDepartmentHeadDataTable
        Get
            Return Me.tabledtDepartmentHead
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShippingAgent() As dtShippingAgentDataTable
        Get
            Return Me.tabledtShippingAgent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientImportSummary() As dtClientImportSummaryDataTable
        Get
            Return Me.tabledtClientImportSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMatchJob() As dtMatchJobDataTable
        Get
            Return Me.tabledtMatchJob
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dsFreight"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dsFreight.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tabledtInvoice = New dtInvoiceDataTable()
        MyBase.Tables.Add(Me.tabledtInvoice)
        Me.tabledtCompanyDetails = New dtCompanyDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtCompanyDetails)
        Me.tabledtCurrency = New dtCurrencyDataTable()
        MyBase.Tables.Add(Me.tabledtCurrency)
        Me.tabledtManifest = New dtManifestDataTable()
        MyBase.Tables.Add(Me.tabledtManifest)
        Me.tabledtReceipt = New dtReceiptDataTable()
        MyBase.Tables.Add(Me.tabledtReceipt)
        Me.tabledtInvoiceDetails = New dtInvoiceDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtInvoiceDetails)
        Me.tabledtFreightInvoice = New dtFreightInvoiceDataTable()
        MyBase.Tables.Add(Me.tabledtFreightInvoice)
        Me.tabledtFreightReceipt = New dtFreightReceiptDataTable()
        MyBase.Tables.Add(Me.tabledtFreightReceipt)
        Me.tabledtDepositSlip = New dtDepositSlipDataTable()
        MyBase.Tables.Add(Me.tabledtDepositSlip)
        Me.tabledtGoodsReceived = New dtGoodsReceivedDataTable()
        MyBase.Tables.Add(Me.tabledtGoodsReceived)
        Me.tabledtUser = New dtUserDataTable()
        MyBase.Tables.Add(Me.tabledtUser)
        Me.tabledtPackageItems = New dtPackageItemsDataTable()
        MyBase.Tables.Add(Me.tabledtPackageItems)
        Me.tabledtPackageVehicles = New dtPackageVehiclesDataTable()
        MyBase.Tables.Add(Me.tabledtPackageVehicles)
        Me.tabledtContainerVehicles = New dtContainerVehiclesDataTable()
        MyBase.Tables.Add(Me.tabledtContainerVehicles)
        Me.tabledtShipmentInfo = New dtShipmentInfoDataTable()
        MyBase.Tables.Add(Me.tabledtShipmentInfo)
        Me.tabledtContainerDepositExp = New dtContainerDepositExpDataTable()
        MyBase.Tables.Add(Me.tabledtContainerDepositExp)
        Me.tabledtNoOfVeh = New dtNoOfVehDataTable()
        MyBase.Tables.Add(Me.tabledtNoOfVeh)
        Me.tabledtContainerDeposit = New dtContainerDepositDataTable()
        MyBase.Tables.Add(Me.tabledtContainerDeposit)
        Me.tabledtReleaseCharges = New dtReleaseChargesDataTable()
        MyBase.Tables.Add(Me.tabledtReleaseCharges)
        Me.tabledtBillofLading = New dtBillofLadingDataTable()
        MyBase.Tables.Add(Me.tabledtBillofLading)
        Me.tabledtBOLHseDetails = New dtBOLHseDetailsDataTable()
        MyBase.Tables.Add(Me.tabledtBOLHseDetails)
        Me.tabledtForwardingAgent = New dtForwardingAgentDataTable()
        MyBase.Tables.Add(Me.tabledtForwardingAgent)
        Me.tabledtHouses = New dtHousesDataTable()
        MyBase.Tables.Add(Me.tabledtHouses)
        Me.tabledtHouseShippers = New dtHouseShippersDataTable()
        MyBase.Tables.Add(Me.tabledtHouseShippers)
        Me.tabledtManifestShippers = New dtManifestShippersDataTable()
        MyBase.Tables.Add(Me.tabledtManifestShippers)
        Me.tabledtDeliveryNote = New dtDeliveryNoteDataTable()
        MyBase.Tables.Add(Me.tabledtDeliveryNote)
        Me.tabledtDeclarationCompany = New dtDeclarationCompanyDataTable()
        MyBase.Tables.Add(Me.tabledtDeclarationCompany)
        Me.tabledtManifest1 = New dtManifest1DataTable()
        MyBase.Tables.Add(Me.tabledtManifest1)
        Me.tabledtManifest2 = New dtManifest2DataTable()
        MyBase.Tables.Add(Me.tabledtManifest2)
        Me.tabledtManifest3 = New dtManifest3DataTable()
        MyBase.Tables.Add(Me.tabledtManifest3)
        Me.tabledtForwardingAgent1 = New dtForwardingAgent1DataTable()
        MyBase.Tables.Add(Me.tabledtForwardingAgent1)
        Me.tabledtForwardingAgent2 = New dtForwardingAgent2DataTable()
        MyBase.Tables.Add(Me.tabledtForwardingAgent2)
        Me.tabledtForwardingAgent3 = New dtForwardingAgent3DataTable()
        MyBase.Tables.Add(Me.tabledtForwardingAgent3)
        Me.tabledtManifestGwt2BLs = New dtManifestGwt2BLsDataTable()
        MyBase.Tables.Add(Me.tabledtManifestGwt2BLs)
        Me.tabledtDeliveryOrderTerminal = New dtDeliveryOrderTerminalDataTable()
        MyBase.Tables.Add(Me.tabledtDeliveryOrderTerminal)
        Me.tabledtShipperReceipt = New dtShipperReceiptDataTable()
        MyBase.Tables.Add(Me.tabledtShipperReceipt)
        Me.tabledtContainerType = New dtContainerTypeDataTable()
        MyBase.Tables.Add(Me.tabledtContainerType)
        Me.tabledtTransitPort = New dtTransitPortDataTable()
        MyBase.Tables.Add(Me.tabledtTransitPort)
        Me.tabledtBLJobSummary = New dtBLJobSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummary)
        Me.tabledtBLInvoice = New dtBLInvoiceDataTable()
        MyBase.Tables.Add(Me.tabledtBLInvoice)
        Me.tabledtFreight = New dtFreightDataTable()
        MyBase.Tables.Add(Me.tabledtFreight)
        Me.tabledtFreightPayments = New dtFreightPaymentsDataTable()
        MyBase.Tables.Add(Me.tabledtFreightPayments)
        Me.tabledtFreightPayments1 = New dtFreightPayments1DataTable()
        MyBase.Tables.Add(Me.tabledtFreightPayments1)
        Me.tabledtPendingDocuments = New dtPendingDocumentsDataTable()
        MyBase.Tables.Add(Me.tabledtPendingDocuments)
        Me.tabledtFreight1 = New dtFreight1DataTable()
        MyBase.Tables.Add(Me.tabledtFreight1)
        Me.tabledtOutStandingDeposits = New dtOutStandingDepositsDataTable()
        MyBase.Tables.Add(Me.tabledtOutStandingDeposits)
        Me.tabledtFreightExpenses = New dtFreightExpensesDataTable()
        MyBase.Tables.Add(Me.tabledtFreightExpenses)
        Me.tabledtMonthlyCommision = New dtMonthlyCommisionDataTable()
        MyBase.Tables.Add(Me.tabledtMonthlyCommision)
        Me.tabledtMonthlyDocFee = New dtMonthlyDocFeeDataTable()
        MyBase.Tables.Add(Me.tabledtMonthlyDocFee)
        Me.tabledtFreightDoc = New dtFreightDocDataTable()
        MyBase.Tables.Add(Me.tabledtFreightDoc)
        Me.tabledtFreightCurrencyRate = New dtFreightCurrencyRateDataTable()
        MyBase.Tables.Add(Me.tabledtFreightCurrencyRate)
        Me.tabledtBLJobSummaryInitial = New dtBLJobSummaryInitialDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummaryInitial)
        Me.tabledtBLJobSummaryBOE = New dtBLJobSummaryBOEDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummaryBOE)
        Me.tabledtBLJobSummaryCompliance = New dtBLJobSummaryComplianceDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummaryCompliance)
        Me.tabledtBLJobSummaryTerminal = New dtBLJobSummaryTerminalDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummaryTerminal)
        Me.tabledtBLJobSummaryDelivery = New dtBLJobSummaryDeliveryDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummaryDelivery)
        Me.tabledtBLJobSummaryShippingLineRelease = New dtBLJobSummaryShippingLineReleaseDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummaryShippingLineRelease)
        Me.tabledtBLJobSummaryDutyPaidForCompliance = New dtBLJobSummaryDutyPaidForComplianceDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummaryDutyPaidForCompliance)
        Me.tabledtBLJobSummaryItemsAtTerminal = New dtBLJobSummaryItemsAtTerminalDataTable()
        MyBase.Tables.Add(Me.tabledtBLJobSummaryItemsAtTerminal)
        Me.tabledtDepartmentHead = New dtDepartmentHeadDataTable()
        MyBase.Tables.Add(Me.tabledtDepartmentHead)
        Me.tabledtShippingAgent = New dtShippingAgentDataTable()
        MyBase.Tables.Add(Me.tabledtShippingAgent)
        Me.tabledtClientImportSummary = New dtClientImportSummaryDataTable()
        MyBase.Tables.Add(Me.tabledtClientImportSummary)
        Me.tabledtMatchJob = New dtMatchJobDataTable()
        MyBase.Tables.Add(Me.tabledtMatchJob)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dsFreight = New dsFreight()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
    
End Class
