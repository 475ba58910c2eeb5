Option Strict Off
Option Explicit On

Partial Public Class dsInvoice
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtInvoiceCurrencyDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtInvoiceCurrencyRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtInvoiceCurrencyRowChanged As dtInvoiceCurrencyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtInvoiceCurrencyRowDeleting As dtInvoiceCurrencyRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event dtInvoiceCurrencyRowDeleted As dtInvoiceCurrencyRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtInvoiceCurrencyRow(ByVal row As dtInvoiceCurrencyRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtInvoiceCurrencyRow( _
                    ByVal invoicenumber As String,  _
                    ByVal billoflading As String,  _
                    ByVal housebilloflading As String,  _
                    ByVal ContainerNumber As String,  _
                    ByVal ClientName As String,  _
                    ByVal invoiceamount As Decimal,  _
                    ByVal vesselname As String,  _
                    ByVal voyage As String,  _
                    ByVal portofloading As String,  _
                    ByVal eta As Date,  _
                    ByVal sailingdate As Date,  _
                    ByVal _containernumber As String,  _
                    ByVal datepaid As String,  _
                    ByVal ContainerStatus As String,  _
                    ByVal CurrencySymbol As String,  _
                    ByVal CurrencyRate As Decimal,  _
                    ByVal Clientnumber As String,  _
                    ByVal ClientAddress As String,  _
                    ByVal Notes As String,  _
                    ByVal NoOfUnits As Integer,  _
                    ByVal Description As String,  _
                    ByVal containertypename As String,  _
                    ByVal PackageType As String,  _
                    ByVal NoOfPkgs As String,  _
                    ByVal JobType As String,  _
                    ByVal ClientCity As String,  _
                    ByVal GrossWeight As Decimal,  _
                    ByVal invoicedate As Date,  _
                    ByVal JobDescription As String,  _
                    ByVal JobNumber As String,  _
                    ByVal Shippinglinename As String,  _
                    ByVal ContainerMix As String,  _
                    ByVal Dischargeport As String,  _
                    ByVal contactname As String,  _
                    ByVal LCL As String,  _
                    ByVal loadingportcountry As String,  _
                    ByVal dischargeportcountry As String,  _
                    ByVal CAR_LCL As String,  _
                    ByVal FCL As String,  _
                    ByVal Quantity As String,  _
                    ByVal Clientcountry As String,  _
                    ByVal Exchangerate As Decimal,  _
                    ByVal AirFreight As String,  _
                    ByVal totaltax As Decimal,  _
                    ByVal TotalLevy As Decimal,  _
                    ByVal Weight As Decimal,  _
                    ByVal TonneDischarged As Decimal,  _
                    ByVal PortCallPurpose As String,  _
                    ByVal BankChargePercent As Decimal,  _
                    ByVal BankCharge As Decimal,  _
                    ByVal FullName As String,  _
                    ByVal Validity As Date,  _
                    ByVal EstimateNotes As String,  _
                    ByVal Notify As String,  _
                    ByVal Volume As Decimal,  _
                    ByVal estimatedate As Date,  _
                    ByVal ShippingAgentname As String,  _
                    ByVal ShippingAgentaddress As String,  _
                    ByVal ShippingAgentcity As String,  _
                    ByVal ShippingAgentcountry As String,  _
                    ByVal TIN As String,  _
                    ByVal InvoiceDueDate As Date,  _
                    ByVal BookingNumber As String,  _
                    ByVal TermName As String,  _
                    ByVal fshippingagentname As String,  _
                    ByVal MasterStamp As Date,  _
                    ByVal loadingport As String,  _
                    ByVal _dischargeport As String,  _
                    ByVal _fullName As String,  _
                    ByVal SupplierInvoice As String,  _
                    ByVal PONumber As String,  _
                    ByVal TransExchangeRate As Decimal,  _
                    ByVal LocalCurrency As String) As dtInvoiceCurrencyRow
            Dim row0 As dtInvoiceCurrencyRow = CType(Me.NewRow,dtInvoiceCurrencyRow)
            Dim columnValuesArray() As Object = New Object() {invoicenumber, billoflading, housebilloflading, ContainerNumber, ClientName, invoiceamount, vesselname, voyage, portofloading, eta, sailingdate, _containernumber, datepaid, ContainerStatus, CurrencySymbol, CurrencyRate, Clientnumber, ClientAddress, Notes, NoOfUnits, Description, containertypename, PackageType, NoOfPkgs, JobType, ClientCity, GrossWeight, invoicedate, JobDescription, JobNumber, Shippinglinename, ContainerMix, Dischargeport, contactname, LCL, loadingportcountry, dischargeportcountry, CAR_LCL, FCL, Quantity, Clientcountry, Exchangerate, AirFreight, totaltax, TotalLevy, Weight, TonneDischarged, PortCallPurpose, BankChargePercent, BankCharge, FullName, Validity, EstimateNotes, Notify, Volume, estimatedate, ShippingAgentname, ShippingAgentaddress, ShippingAgentcity, ShippingAgentcountry, TIN, InvoiceDueDate, BookingNumber, TermName, fshippingagentname, MasterStamp, loadingport, _dischargeport, _fullName, SupplierInvoice, PONumber, TransExchangeRate, LocalCurrency}
            row0.ItemArray = columnValuesArray
            Me.Rows.Add(row0)
            Return row0
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtInvoiceCurrencyDataTable = CType(MyBase.Clone,dtInvoiceCurrencyDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtInvoiceCurrencyDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columninvoicenumber = MyBase.Columns("invoicenumber")
            Me.columnbilloflading = MyBase.Columns("billoflading")
            Me.columnhousebilloflading = MyBase.Columns("housebilloflading")
            Me.columnContainerNumber = MyBase.Columns("ContainerNumber")
            Me.columnClientName = MyBase.Columns("ClientName")
            Me.columninvoiceamount = MyBase.Columns("invoiceamount")
            Me.columnvesselname = MyBase.Columns("vesselname")
            Me.columnvoyage = MyBase.Columns("voyage")
            Me.columnportofloading = MyBase.Columns("portofloading")
            Me.columneta = MyBase.Columns("eta")
            Me.columnsailingdate = MyBase.Columns("sailingdate")
            Me._columncontainernumber = MyBase.Columns("containernumber")
            Me.columndatepaid = MyBase.Columns("datepaid")
            Me.columnContainerStatus = MyBase.Columns("ContainerStatus")
            Me.columnCurrencySymbol = MyBase.Columns("CurrencySymbol")
            Me.columnCurrencyRate = MyBase.Columns("CurrencyRate")
            Me.columnClientnumber = MyBase.Columns("Clientnumber")
            Me.columnClientAddress = MyBase.Columns("ClientAddress")
            Me.columnNotes = MyBase.Columns("Notes")
            Me.columnNoOfUnits = MyBase.Columns("NoOfUnits")
            Me.columnDescription = MyBase.Columns("Description")
            Me.columncontainertypename = MyBase.Columns("containertypename")
            Me.columnPackageType = MyBase.Columns("PackageType")
            Me.columnNoOfPkgs = MyBase.Columns("NoOfPkgs")
            Me.columnJobType = MyBase.Columns("JobType")
            Me.columnClientCity = MyBase.Columns("ClientCity")
            Me.columnGrossWeight = MyBase.Columns("GrossWeight")
            Me.columninvoicedate = MyBase.Columns("invoicedate")
            Me.columnJobDescription = MyBase.Columns("JobDescription")
            Me.columnJobNumber = MyBase.Columns("JobNumber")
            Me.columnShippinglinename = MyBase.Columns("Shippinglinename")
            Me.columnContainerMix = MyBase.Columns("ContainerMix")
            Me.columnDischargeport = MyBase.Columns("Dischargeport")
            Me.columncontactname = MyBase.Columns("contactname")
            Me.columnLCL = MyBase.Columns("LCL")
            Me.columnloadingportcountry = MyBase.Columns("loadingportcountry")
            Me.columndischargeportcountry = MyBase.Columns("dischargeportcountry")
            Me.columnCAR_LCL = MyBase.Columns("CAR_LCL")
            Me.columnFCL = MyBase.Columns("FCL")
            Me.columnQuantity = MyBase.Columns("Quantity")
            Me.columnClientcountry = MyBase.Columns("Clientcountry")
            Me.columnExchangerate = MyBase.Columns("Exchangerate")
            Me.columnAirFreight = MyBase.Columns("AirFreight")
            Me.columntotaltax = MyBase.Columns("totaltax")
            Me.columnTotalLevy = MyBase.Columns("TotalLevy")
            Me.columnWeight = MyBase.Columns("Weight")
            Me.columnTonneDischarged = MyBase.Columns("TonneDischarged")
            Me.columnPortCallPurpose = MyBase.Columns("PortCallPurpose")
            Me.columnBankChargePercent = MyBase.Columns("BankChargePercent")
            Me.columnBankCharge = MyBase.Columns("BankCharge")
            Me.columnFullName = MyBase.Columns("FullName")
            Me.columnValidity = MyBase.Columns("Validity")
            Me.columnEstimateNotes = MyBase.Columns("EstimateNotes")
            Me.columnNotify = MyBase.Columns("Notify")
            Me.columnVolume = MyBase.Columns("Volume")
            Me.columnestimatedate = MyBase.Columns("estimatedate")
            Me.columnShippingAgentname = MyBase.Columns("ShippingAgentname")
            Me.columnShippingAgentaddress = MyBase.Columns("ShippingAgentaddress")
            Me.columnShippingAgentcity = MyBase.Columns("ShippingAgentcity")
            Me.columnShippingAgentcountry = MyBase.Columns("ShippingAgentcountry")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnInvoiceDueDate = MyBase.Columns("InvoiceDueDate")
            Me.columnBookingNumber = MyBase.Columns("BookingNumber")
            Me.columnTermName = MyBase.Columns("TermName")
            Me.columnfshippingagentname = MyBase.Columns("fshippingagentname")
            Me.columnMasterStamp = MyBase.Columns("MasterStamp")
            Me.columnloadingport = MyBase.Columns("loadingport")
            Me._columndischargeport = MyBase.Columns("dischargeport")
            Me._columnfullName = MyBase.Columns("fullName")
            Me.columnSupplierInvoice = MyBase.Columns("SupplierInvoice")
            Me.columnPONumber = MyBase.Columns("PONumber")
            Me.columnTransExchangeRate = MyBase.Columns("TransExchangeRate")
            Me.columnLocalCurrency = MyBase.Columns("LocalCurrency")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columninvoicenumber = New Global.System.Data.DataColumn("invoicenumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoicenumber)
            Me.columnbilloflading = New Global.System.Data.DataColumn("billoflading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbilloflading)
            Me.columnhousebilloflading = New Global.System.Data.DataColumn("housebilloflading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhousebilloflading)
            Me.columnContainerNumber = New Global.System.Data.DataColumn("ContainerNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerNumber)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columninvoiceamount = New Global.System.Data.DataColumn("invoiceamount", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoiceamount)
            Me.columnvesselname = New Global.System.Data.DataColumn("vesselname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvesselname)
            Me.columnvoyage = New Global.System.Data.DataColumn("voyage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnvoyage)
            Me.columnportofloading = New Global.System.Data.DataColumn("portofloading", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnportofloading)
            Me.columneta = New Global.System.Data.DataColumn("eta", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columneta)
            Me.columnsailingdate = New Global.System.Data.DataColumn("sailingdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsailingdate)
            Me._columncontainernumber = New Global.System.Data.DataColumn("containernumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columncontainernumber.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_containernumber")
            Me._columncontainernumber.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_containernumberColumn")
            Me._columncontainernumber.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columncontainernumber")
            Me._columncontainernumber.ExtendedProperties.Add("Generator_UserColumnName", "containernumber")
            MyBase.Columns.Add(Me._columncontainernumber)
            Me.columndatepaid = New Global.System.Data.DataColumn("datepaid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndatepaid)
            Me.columnContainerStatus = New Global.System.Data.DataColumn("ContainerStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerStatus)
            Me.columnCurrencySymbol = New Global.System.Data.DataColumn("CurrencySymbol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencySymbol)
            Me.columnCurrencyRate = New Global.System.Data.DataColumn("CurrencyRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrencyRate)
            Me.columnClientnumber = New Global.System.Data.DataColumn("Clientnumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientnumber)
            Me.columnClientAddress = New Global.System.Data.DataColumn("ClientAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientAddress)
            Me.columnNotes = New Global.System.Data.DataColumn("Notes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotes)
            Me.columnNoOfUnits = New Global.System.Data.DataColumn("NoOfUnits", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfUnits)
            Me.columnDescription = New Global.System.Data.DataColumn("Description", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescription)
            Me.columncontainertypename = New Global.System.Data.DataColumn("containertypename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontainertypename)
            Me.columnPackageType = New Global.System.Data.DataColumn("PackageType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPackageType)
            Me.columnNoOfPkgs = New Global.System.Data.DataColumn("NoOfPkgs", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNoOfPkgs)
            Me.columnJobType = New Global.System.Data.DataColumn("JobType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobType)
            Me.columnClientCity = New Global.System.Data.DataColumn("ClientCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCity)
            Me.columnGrossWeight = New Global.System.Data.DataColumn("GrossWeight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGrossWeight)
            Me.columninvoicedate = New Global.System.Data.DataColumn("invoicedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninvoicedate)
            Me.columnJobDescription = New Global.System.Data.DataColumn("JobDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobDescription)
            Me.columnJobNumber = New Global.System.Data.DataColumn("JobNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJobNumber)
            Me.columnShippinglinename = New Global.System.Data.DataColumn("Shippinglinename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippinglinename)
            Me.columnContainerMix = New Global.System.Data.DataColumn("ContainerMix", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContainerMix)
            Me.columnDischargeport = New Global.System.Data.DataColumn("Dischargeport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDischargeport)
            Me.columncontactname = New Global.System.Data.DataColumn("contactname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncontactname)
            Me.columnLCL = New Global.System.Data.DataColumn("LCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLCL)
            Me.columnloadingportcountry = New Global.System.Data.DataColumn("loadingportcountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloadingportcountry)
            Me.columndischargeportcountry = New Global.System.Data.DataColumn("dischargeportcountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndischargeportcountry)
            Me.columnCAR_LCL = New Global.System.Data.DataColumn("CAR_LCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCAR_LCL)
            Me.columnFCL = New Global.System.Data.DataColumn("FCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFCL)
            Me.columnQuantity = New Global.System.Data.DataColumn("Quantity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuantity)
            Me.columnClientcountry = New Global.System.Data.DataColumn("Clientcountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientcountry)
            Me.columnExchangerate = New Global.System.Data.DataColumn("Exchangerate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExchangerate)
            Me.columnAirFreight = New Global.System.Data.DataColumn("AirFreight", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAirFreight)
            Me.columntotaltax = New Global.System.Data.DataColumn("totaltax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotaltax)
            Me.columnTotalLevy = New Global.System.Data.DataColumn("TotalLevy", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalLevy)
            Me.columnWeight = New Global.System.Data.DataColumn("Weight", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWeight)
            Me.columnTonneDischarged = New Global.System.Data.DataColumn("TonneDischarged", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTonneDischarged)
            Me.columnPortCallPurpose = New Global.System.Data.DataColumn("PortCallPurpose", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPortCallPurpose)
            Me.columnBankChargePercent = New Global.System.Data.DataColumn("BankChargePercent", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankChargePercent)
            Me.columnBankCharge = New Global.System.Data.DataColumn("BankCharge", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCharge)
            Me.columnFullName = New Global.System.Data.DataColumn("FullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullName)
            Me.columnValidity = New Global.System.Data.DataColumn("Validity", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnValidity)
            Me.columnEstimateNotes = New Global.System.Data.DataColumn("EstimateNotes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstimateNotes)
            Me.columnNotify = New Global.System.Data.DataColumn("Notify", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotify)
            Me.columnVolume = New Global.System.Data.DataColumn("Volume", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVolume)
            Me.columnestimatedate = New Global.System.Data.DataColumn("estimatedate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnestimatedate)
            Me.columnShippingAgentname = New Global.System.Data.DataColumn("ShippingAgentname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingAgentname)
            Me.columnShippingAgentaddress = New Global.System.Data.DataColumn("ShippingAgentaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingAgentaddress)
            Me.columnShippingAgentcity = New Global.System.Data.DataColumn("ShippingAgentcity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingAgentcity)
            Me.columnShippingAgentcountry = New Global.System.Data.DataColumn("ShippingAgentcountry", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShippingAgentcountry)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnInvoiceDueDate = New Global.System.Data.DataColumn("InvoiceDueDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDueDate)
            Me.columnBookingNumber = New Global.System.Data.DataColumn("BookingNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBookingNumber)
            Me.columnTermName = New Global.System.Data.DataColumn("TermName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTermName)
            Me.columnfshippingagentname = New Global.System.Data.DataColumn("fshippingagentname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfshippingagentname)
            Me.columnMasterStamp = New Global.System.Data.DataColumn("MasterStamp", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasterStamp)
            Me.columnloadingport = New Global.System.Data.DataColumn("loadingport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnloadingport)
            Me._columndischargeport = New Global.System.Data.DataColumn("dischargeport", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columndischargeport.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_dischargeport")
            Me._columndischargeport.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_dischargeportColumn")
            Me._columndischargeport.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columndischargeport")
            Me._columndischargeport.ExtendedProperties.Add("Generator_UserColumnName", "dischargeport")
            MyBase.Columns.Add(Me._columndischargeport)
            Me._columnfullName = New Global.System.Data.DataColumn("fullName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnfullName.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "_fullName")
            Me._columnfullName.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "_fullNameColumn")
            Me._columnfullName.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnfullName")
            Me._columnfullName.ExtendedProperties.Add("Generator_UserColumnName", "fullName")
            MyBase.Columns.Add(Me._columnfullName)
            Me.columnSupplierInvoice = New Global.System.Data.DataColumn("SupplierInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupplierInvoice)
            Me.columnPONumber = New Global.System.Data.DataColumn("PONumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPONumber)
            Me.columnTransExchangeRate = New Global.System.Data.DataColumn("TransExchangeRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransExchangeRate)
            Me.columnLocalCurrency = New Global.System.Data.DataColumn("LocalCurrency", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocalCurrency)
            Me.columninvoicenumber.Caption = "invoiceno"
            Me.columninvoiceamount.Caption = "totalamount"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtInvoiceCurrencyRow() As dtInvoiceCurrencyRow
            Return CType(Me.NewRow,dtInvoiceCurrencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtInvoiceCurrencyRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtInvoiceCurrencyRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.dtInvoiceCurrencyRowChangedEvent) Is Nothing) Then
                RaiseEvent dtInvoiceCurrencyRowChanged(Me, New dtInvoiceCurrencyRowChangeEvent(CType(e.Row,dtInvoiceCurrencyRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
