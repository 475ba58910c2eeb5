Partial Public Class dsInvoice
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtPkgDescription() As dtPkgDescriptionDataTable
        Get
            Return Me.tabledtPkgDescription
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOutgoingPackagesInvoice() As dtOutgoingPackagesInvoiceDataTable
        Get
            Return Me.tabledtOutgoingPackagesInvoice
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtOpenInvoicesDetails() As dtOpenInvoicesDetailsDataTable
        Get
            Return Me.tabledtOpenInvoicesDetails
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCustomerStatement1() As dtCustomerStatement1DataTable
        Get
            Return Me.tabledtCustomerStatement1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtCurrency() As dtCurrencyDataTable
        Get
            Return Me.tabledtCurrency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtClientAmounts() As dtClientAmountsDataTable
        Get
            Return Me.tabledtClientAmounts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtLevies() As dtLeviesDataTable
        Get
            Return Me.tabledtLevies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTonnageDischarged() As dtTonnageDischargedDataTable
        Get
            Return Me.tabledtTonnageDischarged
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoiceBankRate() As dtInvoiceBankRateDataTable
        Get
            Return Me.tabledtInvoiceBankRate
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoiceTaxesLevies() As dtInvoiceTaxesLeviesDataTable
        Get
            Return Me.tabledtInvoiceTaxesLevies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtInvoiceHouses() As dtInvoiceHousesDataTable
        Get
            Return Me.tabledtInvoiceHouses
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dtTransactionInvoices() As dtTransactionInvoicesDataTable
        Get
            Return Me.tabledtTransactionInvoices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dsInvoice = CType(MyBase.Clone,dsInvoice)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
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
        Me.tableTaxes = CType(MyBase.Tables("Taxes"),TaxesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTaxes) Is Nothing) Then
                Me.tableTaxes.InitVars
            End If
        End If
        Me.tabledtCustomerStatement = CType(MyBase.Tables("dtCustomerStatement"),dtCustomerStatementDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerStatement) Is Nothing) Then
                Me.tabledtCustomerStatement.InitVars
            End If
        End If
        Me.tabledtClientdeposits = CType(MyBase.Tables("dtClientdeposits"),dtClientdepositsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientdeposits) Is Nothing) Then
                Me.tabledtClientdeposits.InitVars
            End If
        End If
        Me.tabledtDates = CType(MyBase.Tables("dtDates"),dtDatesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtDates) Is Nothing) Then
                Me.tabledtDates.InitVars
            End If
        End If
        Me.tabledtcredits = CType(MyBase.Tables("dtcredits"),dtcreditsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtcredits) Is Nothing) Then
                Me.tabledtcredits.InitVars
            End If
        End If
        Me.tabledtclient1 = CType(MyBase.Tables("dtclient1"),dtclient1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtclient1) Is Nothing) Then
                Me.tabledtclient1.InitVars
            End If
        End If
        Me.tabledtClient = CType(MyBase.Tables("dtClient"),dtClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClient) Is Nothing) Then
                Me.tabledtClient.InitVars
            End If
        End If
        Me.tabledtTotalSalesbyCustomer = CType(MyBase.Tables("dtTotalSalesbyCustomer"),dtTotalSalesbyCustomerDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTotalSalesbyCustomer) Is Nothing) Then
                Me.tabledtTotalSalesbyCustomer.InitVars
            End If
        End If
        Me.tabledtOpenInvoices = CType(MyBase.Tables("dtOpenInvoices"),dtOpenInvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOpenInvoices) Is Nothing) Then
                Me.tabledtOpenInvoices.InitVars
            End If
        End If
        Me.tabledtTransactions = CType(MyBase.Tables("dtTransactions"),dtTransactionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransactions) Is Nothing) Then
                Me.tabledtTransactions.InitVars
            End If
        End If
        Me.tabledtClientPayment = CType(MyBase.Tables("dtClientPayment"),dtClientPaymentDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientPayment) Is Nothing) Then
                Me.tabledtClientPayment.InitVars
            End If
        End If
        Me.tabledtMasterExpenses = CType(MyBase.Tables("dtMasterExpenses"),dtMasterExpensesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMasterExpenses) Is Nothing) Then
                Me.tabledtMasterExpenses.InitVars
            End If
        End If
        Me.tabledtMasterExpenseClients = CType(MyBase.Tables("dtMasterExpenseClients"),dtMasterExpenseClientsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtMasterExpenseClients) Is Nothing) Then
                Me.tabledtMasterExpenseClients.InitVars
            End If
        End If
        Me.tabledtContainerExpenseDetails = CType(MyBase.Tables("dtContainerExpenseDetails"),dtContainerExpenseDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerExpenseDetails) Is Nothing) Then
                Me.tabledtContainerExpenseDetails.InitVars
            End If
        End If
        Me.tabledtExpensesSummary = CType(MyBase.Tables("dtExpensesSummary"),dtExpensesSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtExpensesSummary) Is Nothing) Then
                Me.tabledtExpensesSummary.InitVars
            End If
        End If
        Me.tabledtContainerInvoiceSummary = CType(MyBase.Tables("dtContainerInvoiceSummary"),dtContainerInvoiceSummaryDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerInvoiceSummary) Is Nothing) Then
                Me.tabledtContainerInvoiceSummary.InitVars
            End If
        End If
        Me.tabledtProfitAndLoss = CType(MyBase.Tables("dtProfitAndLoss"),dtProfitAndLossDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtProfitAndLoss) Is Nothing) Then
                Me.tabledtProfitAndLoss.InitVars
            End If
        End If
        Me.tabledtPackageDescription = CType(MyBase.Tables("dtPackageDescription"),dtPackageDescriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPackageDescription) Is Nothing) Then
                Me.tabledtPackageDescription.InitVars
            End If
        End If
        Me.tabledtCustomerBalance = CType(MyBase.Tables("dtCustomerBalance"),dtCustomerBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerBalance) Is Nothing) Then
                Me.tabledtCustomerBalance.InitVars
            End If
        End If
        Me.tabledtContainerExpensesSum = CType(MyBase.Tables("dtContainerExpensesSum"),dtContainerExpensesSumDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerExpensesSum) Is Nothing) Then
                Me.tabledtContainerExpensesSum.InitVars
            End If
        End If
        Me.tabledtShipperStatement = CType(MyBase.Tables("dtShipperStatement"),dtShipperStatementDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShipperStatement) Is Nothing) Then
                Me.tabledtShipperStatement.InitVars
            End If
        End If
        Me.tabledtShipperBalance = CType(MyBase.Tables("dtShipperBalance"),dtShipperBalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShipperBalance) Is Nothing) Then
                Me.tabledtShipperBalance.InitVars
            End If
        End If
        Me.tabledtShipperInvoice = CType(MyBase.Tables("dtShipperInvoice"),dtShipperInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtShipperInvoice) Is Nothing) Then
                Me.tabledtShipperInvoice.InitVars
            End If
        End If
        Me.tabledtInvoiceCurrency = CType(MyBase.Tables("dtInvoiceCurrency"),dtInvoiceCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceCurrency) Is Nothing) Then
                Me.tabledtInvoiceCurrency.InitVars
            End If
        End If
        Me.tabledtwaterMark = CType(MyBase.Tables("dtWaterMark"),dtwaterMarkDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtwaterMark) Is Nothing) Then
                Me.tabledtwaterMark.InitVars
            End If
        End If
        Me.tabledtCustomerWHTStatement = CType(MyBase.Tables("dtCustomerWHTStatement"),dtCustomerWHTStatementDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerWHTStatement) Is Nothing) Then
                Me.tabledtCustomerWHTStatement.InitVars
            End If
        End If
        Me.tabledtPendingInvoice = CType(MyBase.Tables("dtPendingInvoice"),dtPendingInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPendingInvoice) Is Nothing) Then
                Me.tabledtPendingInvoice.InitVars
            End If
        End If
        Me.tabledtTaxableCharges = CType(MyBase.Tables("dtTaxableCharges"),dtTaxableChargesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTaxableCharges) Is Nothing) Then
                Me.tabledtTaxableCharges.InitVars
            End If
        End If
        Me.tabledtTotalTax = CType(MyBase.Tables("dtTotalTax"),dtTotalTaxDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTotalTax) Is Nothing) Then
                Me.tabledtTotalTax.InitVars
            End If
        End If
        Me.tabledtTaxes1 = CType(MyBase.Tables("dtTaxes1"),dtTaxes1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTaxes1) Is Nothing) Then
                Me.tabledtTaxes1.InitVars
            End If
        End If
        Me.tabledtContainerInvoice = CType(MyBase.Tables("dtContainerInvoice"),dtContainerInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtContainerInvoice) Is Nothing) Then
                Me.tabledtContainerInvoice.InitVars
            End If
        End If
        Me.tabledtPkgDescription = CType(MyBase.Tables("dtPkgDescription"),dtPkgDescriptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtPkgDescription) Is Nothing) Then
                Me.tabledtPkgDescription.InitVars
            End If
        End If
        Me.tabledtOutgoingPackagesInvoice = CType(MyBase.Tables("dtOutgoingPackagesInvoice"),dtOutgoingPackagesInvoiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOutgoingPackagesInvoice) Is Nothing) Then
                Me.tabledtOutgoingPackagesInvoice.InitVars
            End If
        End If
        Me.tabledtOpenInvoicesDetails = CType(MyBase.Tables("dtOpenInvoicesDetails"),dtOpenInvoicesDetailsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtOpenInvoicesDetails) Is Nothing) Then
                Me.tabledtOpenInvoicesDetails.InitVars
            End If
        End If
        Me.tabledtCustomerStatement1 = CType(MyBase.Tables("dtCustomerStatement1"),dtCustomerStatement1DataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCustomerStatement1) Is Nothing) Then
                Me.tabledtCustomerStatement1.InitVars
            End If
        End If
        Me.tabledtCurrency = CType(MyBase.Tables("dtCurrency"),dtCurrencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtCurrency) Is Nothing) Then
                Me.tabledtCurrency.InitVars
            End If
        End If
        Me.tabledtClientAmounts = CType(MyBase.Tables("dtClientAmounts"),dtClientAmountsDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtClientAmounts) Is Nothing) Then
                Me.tabledtClientAmounts.InitVars
            End If
        End If
        Me.tabledtLevies = CType(MyBase.Tables("dtLevies"),dtLeviesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtLevies) Is Nothing) Then
                Me.tabledtLevies.InitVars
            End If
        End If
        Me.tabledtTonnageDischarged = CType(MyBase.Tables("dtTonnageDischarged"),dtTonnageDischargedDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTonnageDischarged) Is Nothing) Then
                Me.tabledtTonnageDischarged.InitVars
            End If
        End If
        Me.tabledtInvoiceBankRate = CType(MyBase.Tables("dtInvoiceBankRate"),dtInvoiceBankRateDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceBankRate) Is Nothing) Then
                Me.tabledtInvoiceBankRate.InitVars
            End If
        End If
        Me.tabledtInvoiceTaxesLevies = CType(MyBase.Tables("dtInvoiceTaxesLevies"),dtInvoiceTaxesLeviesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceTaxesLevies) Is Nothing) Then
                Me.tabledtInvoiceTaxesLevies.InitVars
            End If
        End If
        Me.tabledtInvoiceHouses = CType(MyBase.Tables("dtInvoiceHouses"),dtInvoiceHousesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtInvoiceHouses) Is Nothing) Then
                Me.tabledtInvoiceHouses.InitVars
            End If
        End If
        Me.tabledtTransactionInvoices = CType(MyBase.Tables("dtTransactionInvoices"),dtTransactionInvoicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledtTransactionInvoices) Is Nothing) Then
                Me.tabledtTransactionInvoices.InitVars
            End If
        End If
    End Sub
    
End Class
