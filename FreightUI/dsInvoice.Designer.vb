'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dsInvoice"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dsInvoice
    Inherits Global.System.Data.DataSet
    
    Private tabledtInvoice As dtInvoiceDataTable
    
    Private tableTaxes As TaxesDataTable
    
    Private tabledtCustomerStatement As dtCustomerStatementDataTable
    
    Private tabledtClientdeposits As dtClientdepositsDataTable
    
    Private tabledtDates As dtDatesDataTable
    
    Private tabledtcredits As dtcreditsDataTable
    
    Private tabledtclient1 As dtclient1DataTable
    
    Private tabledtClient As dtClientDataTable
    
    Private tabledtTotalSalesbyCustomer As dtTotalSalesbyCustomerDataTable
    
    Private tabledtOpenInvoices As dtOpenInvoicesDataTable
    
    Private tabledtTransactions As dtTransactionsDataTable
    
    Private tabledtClientPayment As dtClientPaymentDataTable
    
    Private tabledtMasterExpenses As dtMasterExpensesDataTable
    
    Private tabledtMasterExpenseClients As dtMasterExpenseClientsDataTable
    
    Private tabledtContainerExpenseDetails As dtContainerExpenseDetailsDataTable
    
    Private tabledtExpensesSummary As dtExpensesSummaryDataTable
    
    Private tabledtContainerInvoiceSummary As dtContainerInvoiceSummaryDataTable
    
    Private tabledtProfitAndLoss As dtProfitAndLossDataTable
    
    Private tabledtPackageDescription As dtPackageDescriptionDataTable
    
    Private tabledtCustomerBalance As dtCustomerBalanceDataTable
    
    Private tabledtContainerExpensesSum As dtContainerExpensesSumDataTable
    
    Private tabledtShipperStatement As dtShipperStatementDataTable
    
    Private tabledtShipperBalance As dtShipperBalanceDataTable
    
    Private tabledtShipperInvoice As dtShipperInvoiceDataTable
    
    Private tabledtInvoiceCurrency As dtInvoiceCurrencyDataTable
    
    Private tabledtwaterMark As dtwaterMarkDataTable
    
    Private tabledtCustomerWHTStatement As dtCustomerWHTStatementDataTable
    
    Private tabledtPendingInvoice As dtPendingInvoiceDataTable
    
    Private tabledtTaxableCharges As dtTaxableChargesDataTable
    
    Private tabledtTotalTax As dtTotalTaxDataTable
    
    Private tabledtTaxes1 As dtTaxes1DataTable
    
    Private tabledtContainerInvoice As dtContainerInvoiceDataTable
    
    Private tabledtPkgDescription As dtPkgDescriptionDataTable
    
    Private tabledtOutgoingPackagesInvoice As dtOutgoingPackagesInvoiceDataTable
    
    Private tabledtOpenInvoicesDetails As dtOpenInvoicesDetailsDataTable
    
    Private tabledtCustomerStatement1 As dtCustomerStatement1DataTable
    
    Private tabledtCurrency As dtCurrencyDataTable
    
    Private tabledtClientAmounts As dtClientAmountsDataTable
    
    Private tabledtLevies As dtLeviesDataTable
    
    Private tabledtTonnageDischarged As dtTonnageDischargedDataTable
    
    Private tabledtInvoiceBankRate As dtInvoiceBankRateDataTable
    
    Private tabledtInvoiceTaxesLevies As dtInvoiceTaxesLeviesDataTable
    
    Private tabledtInvoiceHouses As dtInvoiceHousesDataTable
    
    Private tabledtTransactionInvoices As dtTransactionInvoicesDataTable
    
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
            If (Not (ds.Tables("Taxes")) Is Nothing) Then
                MyBase.Tables.Add(New TaxesDataTable(ds.Tables("Taxes")))
            End If
            If (Not (ds.Tables("dtCustomerStatement")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerStatementDataTable(ds.Tables("dtCustomerStatement")))
            End If
            If (Not (ds.Tables("dtClientdeposits")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientdepositsDataTable(ds.Tables("dtClientdeposits")))
            End If
            If (Not (ds.Tables("dtDates")) Is Nothing) Then
                MyBase.Tables.Add(New dtDatesDataTable(ds.Tables("dtDates")))
            End If
            If (Not (ds.Tables("dtcredits")) Is Nothing) Then
                MyBase.Tables.Add(New dtcreditsDataTable(ds.Tables("dtcredits")))
            End If
            If (Not (ds.Tables("dtclient1")) Is Nothing) Then
                MyBase.Tables.Add(New dtclient1DataTable(ds.Tables("dtclient1")))
            End If
            If (Not (ds.Tables("dtClient")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientDataTable(ds.Tables("dtClient")))
            End If
            If (Not (ds.Tables("dtTotalSalesbyCustomer")) Is Nothing) Then
                MyBase.Tables.Add(New dtTotalSalesbyCustomerDataTable(ds.Tables("dtTotalSalesbyCustomer")))
            End If
            If (Not (ds.Tables("dtOpenInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New dtOpenInvoicesDataTable(ds.Tables("dtOpenInvoices")))
            End If
            If (Not (ds.Tables("dtTransactions")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransactionsDataTable(ds.Tables("dtTransactions")))
            End If
            If (Not (ds.Tables("dtClientPayment")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientPaymentDataTable(ds.Tables("dtClientPayment")))
            End If
            If (Not (ds.Tables("dtMasterExpenses")) Is Nothing) Then
                MyBase.Tables.Add(New dtMasterExpensesDataTable(ds.Tables("dtMasterExpenses")))
            End If
            If (Not (ds.Tables("dtMasterExpenseClients")) Is Nothing) Then
                MyBase.Tables.Add(New dtMasterExpenseClientsDataTable(ds.Tables("dtMasterExpenseClients")))
            End If
            If (Not (ds.Tables("dtContainerExpenseDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerExpenseDetailsDataTable(ds.Tables("dtContainerExpenseDetails")))
            End If
            If (Not (ds.Tables("dtExpensesSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtExpensesSummaryDataTable(ds.Tables("dtExpensesSummary")))
            End If
            If (Not (ds.Tables("dtContainerInvoiceSummary")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerInvoiceSummaryDataTable(ds.Tables("dtContainerInvoiceSummary")))
            End If
            If (Not (ds.Tables("dtProfitAndLoss")) Is Nothing) Then
                MyBase.Tables.Add(New dtProfitAndLossDataTable(ds.Tables("dtProfitAndLoss")))
            End If
            If (Not (ds.Tables("dtPackageDescription")) Is Nothing) Then
                MyBase.Tables.Add(New dtPackageDescriptionDataTable(ds.Tables("dtPackageDescription")))
            End If
            If (Not (ds.Tables("dtCustomerBalance")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerBalanceDataTable(ds.Tables("dtCustomerBalance")))
            End If
            If (Not (ds.Tables("dtContainerExpensesSum")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerExpensesSumDataTable(ds.Tables("dtContainerExpensesSum")))
            End If
            If (Not (ds.Tables("dtShipperStatement")) Is Nothing) Then
                MyBase.Tables.Add(New dtShipperStatementDataTable(ds.Tables("dtShipperStatement")))
            End If
            If (Not (ds.Tables("dtShipperBalance")) Is Nothing) Then
                MyBase.Tables.Add(New dtShipperBalanceDataTable(ds.Tables("dtShipperBalance")))
            End If
            If (Not (ds.Tables("dtShipperInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtShipperInvoiceDataTable(ds.Tables("dtShipperInvoice")))
            End If
            If (Not (ds.Tables("dtInvoiceCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceCurrencyDataTable(ds.Tables("dtInvoiceCurrency")))
            End If
            If (Not (ds.Tables("dtWaterMark")) Is Nothing) Then
                MyBase.Tables.Add(New dtwaterMarkDataTable(ds.Tables("dtWaterMark")))
            End If
            If (Not (ds.Tables("dtCustomerWHTStatement")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerWHTStatementDataTable(ds.Tables("dtCustomerWHTStatement")))
            End If
            If (Not (ds.Tables("dtPendingInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtPendingInvoiceDataTable(ds.Tables("dtPendingInvoice")))
            End If
            If (Not (ds.Tables("dtTaxableCharges")) Is Nothing) Then
                MyBase.Tables.Add(New dtTaxableChargesDataTable(ds.Tables("dtTaxableCharges")))
            End If
            If (Not (ds.Tables("dtTotalTax")) Is Nothing) Then
                MyBase.Tables.Add(New dtTotalTaxDataTable(ds.Tables("dtTotalTax")))
            End If
            If (Not (ds.Tables("dtTaxes1")) Is Nothing) Then
                MyBase.Tables.Add(New dtTaxes1DataTable(ds.Tables("dtTaxes1")))
            End If
            If (Not (ds.Tables("dtContainerInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtContainerInvoiceDataTable(ds.Tables("dtContainerInvoice")))
            End If
            If (Not (ds.Tables("dtPkgDescription")) Is Nothing) Then
                MyBase.Tables.Add(New dtPkgDescriptionDataTable(ds.Tables("dtPkgDescription")))
            End If
            If (Not (ds.Tables("dtOutgoingPackagesInvoice")) Is Nothing) Then
                MyBase.Tables.Add(New dtOutgoingPackagesInvoiceDataTable(ds.Tables("dtOutgoingPackagesInvoice")))
            End If
            If (Not (ds.Tables("dtOpenInvoicesDetails")) Is Nothing) Then
                MyBase.Tables.Add(New dtOpenInvoicesDetailsDataTable(ds.Tables("dtOpenInvoicesDetails")))
            End If
            If (Not (ds.Tables("dtCustomerStatement1")) Is Nothing) Then
                MyBase.Tables.Add(New dtCustomerStatement1DataTable(ds.Tables("dtCustomerStatement1")))
            End If
            If (Not (ds.Tables("dtCurrency")) Is Nothing) Then
                MyBase.Tables.Add(New dtCurrencyDataTable(ds.Tables("dtCurrency")))
            End If
            If (Not (ds.Tables("dtClientAmounts")) Is Nothing) Then
                MyBase.Tables.Add(New dtClientAmountsDataTable(ds.Tables("dtClientAmounts")))
            End If
            If (Not (ds.Tables("dtLevies")) Is Nothing) Then
                MyBase.Tables.Add(New dtLeviesDataTable(ds.Tables("dtLevies")))
            End If
            If (Not (ds.Tables("dtTonnageDischarged")) Is Nothing) Then
                MyBase.Tables.Add(New dtTonnageDischargedDataTable(ds.Tables("dtTonnageDischarged")))
            End If
            If (Not (ds.Tables("dtInvoiceBankRate")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceBankRateDataTable(ds.Tables("dtInvoiceBankRate")))
            End If
            If (Not (ds.Tables("dtInvoiceTaxesLevies")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceTaxesLeviesDataTable(ds.Tables("dtInvoiceTaxesLevies")))
            End If
            If (Not (ds.Tables("dtInvoiceHouses")) Is Nothing) Then
                MyBase.Tables.Add(New dtInvoiceHousesDataTable(ds.Tables("dtInvoiceHouses")))
            End If
            If (Not (ds.Tables("dtTransactionInvoices")) Is Nothing) Then
                MyBase.Tables.Add(New dtTransactionInvoicesDataTable(ds.Tables("dtTransactionInvoices")))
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
    Public ReadOnly Property dtInvoice() As dtInvoiceDataTable
        Get
            Return Me.tabledtInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Taxes() As TaxesDataTable
        Get
            Return Me.tableTaxes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCustomerStatement() As dtCustomerStatementDataTable
        Get
            Return Me.tabledtCustomerStatement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientdeposits() As dtClientdepositsDataTable
        Get
            Return Me.tabledtClientdeposits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtDates() As dtDatesDataTable
        Get
            Return Me.tabledtDates
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtcredits() As dtcreditsDataTable
        Get
            Return Me.tabledtcredits
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtclient1() As dtclient1DataTable
        Get
            Return Me.tabledtclient1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClient() As dtClientDataTable
        Get
            Return Me.tabledtClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTotalSalesbyCustomer() As dtTotalSalesbyCustomerDataTable
        Get
            Return Me.tabledtTotalSalesbyCustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOpenInvoices() As dtOpenInvoicesDataTable
        Get
            Return Me.tabledtOpenInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTransactions() As dtTransactionsDataTable
        Get
            Return Me.tabledtTransactions
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientPayment() As dtClientPaymentDataTable
        Get
            Return Me.tabledtClientPayment
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMasterExpenses() As dtMasterExpensesDataTable
        Get
            Return Me.tabledtMasterExpenses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtMasterExpenseClients() As dtMasterExpenseClientsDataTable
        Get
            Return Me.tabledtMasterExpenseClients
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerExpenseDetails() As dtContainerExpenseDetailsDataTable
        Get
            Return Me.tabledtContainerExpenseDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtExpensesSummary() As dtExpensesSummaryDataTable
        Get
            Return Me.tabledtExpensesSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerInvoiceSummary() As dtContainerInvoiceSummaryDataTable
        Get
            Return Me.tabledtContainerInvoiceSummary
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtProfitAndLoss() As dtProfitAndLossDataTable
        Get
            Return Me.tabledtProfitAndLoss
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPackageDescription() As dtPackageDescriptionDataTable
        Get
            Return Me.tabledtPackageDescription
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCustomerBalance() As dtCustomerBalanceDataTable
        Get
            Return Me.tabledtCustomerBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerExpensesSum() As dtContainerExpensesSumDataTable
        Get
            Return Me.tabledtContainerExpensesSum
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShipperStatement() As dtShipperStatementDataTable
        Get
            Return Me.tabledtShipperStatement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShipperBalance() As dtShipperBalanceDataTable
        Get
            Return Me.tabledtShipperBalance
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtShipperInvoice() As dtShipperInvoiceDataTable
        Get
            Return Me.tabledtShipperInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoiceCurrency() As dtInvoiceCurrencyDataTable
        Get
            Return Me.tabledtInvoiceCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtwaterMark() As dtwaterMarkDataTable
        Get
            Return Me.tabledtwaterMark
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCustomerWHTStatement() As dtCustomerWHTStatementDataTable
        Get
            Return Me.tabledtCustomerWHTStatement
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPendingInvoice() As dtPendingInvoiceDataTable
        Get
            Return Me.tabledtPendingInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTaxableCharges() As dtTaxableChargesDataTable
        Get
            Return Me.tabledtTaxableCharges
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTotalTax() As dtTotalTaxDataTable
        Get
            Return Me.tabledtTotalTax
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTaxes1() As dtTaxes1DataTable
        Get
            Return Me.tabledtTaxes1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtContainerInvoice() As dtContainerInvoiceDataTable
        Get
            Return Me.tabledtContainerInvoice
        End Get
    End Property
    
End Class
