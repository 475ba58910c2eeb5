Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLInvoiceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property netamountdue() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtBLInvoice.netamountdueColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'netamountdue' in table 'dtBLInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLInvoice.netamountdueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cepsrotation() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtBLInvoice.cepsrotationColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepsrotation' in table 'dtBLInvoice' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLInvoice.cepsrotationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsinvoiceamountNull() As Boolean
            Return Me.IsNull(Me.tabledtBLInvoice.invoiceamountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetinvoiceamountNull()
            Me(Me.tabledtBLInvoice.invoiceamountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsinvoicenumberNull() As Boolean
            Return Me.IsNull(Me.tabledtBLInvoice.invoicenumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetinvoicenumberNull()
            Me(Me.tabledtBLInvoice.invoicenumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstotalamountpaidNull() As Boolean
            Return Me.IsNull(Me.tabledtBLInvoice.totalamountpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettotalamountpaidNull()
            Me(Me.tabledtBLInvoice.totalamountpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IstotaltaxNull() As Boolean
            Return Me.IsNull(Me.tabledtBLInvoice.totaltaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SettotaltaxNull()
            Me(Me.tabledtBLInvoice.totaltaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsnetamountdueNull() As Boolean
            Return Me.IsNull(Me.tabledtBLInvoice.netamountdueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetnetamountdueNull()
            Me(Me.tabledtBLInvoice.netamountdueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscepsrotationNull() As Boolean
            Return Me.IsNull(Me.tabledtBLInvoice.cepsrotationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcepsrotationNull()
            Me(Me.tabledtBLInvoice.cepsrotationColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtFreightRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtFreight As dtFreightDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtFreight = CType(Me.Table,dtFreightDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property currencysymbol() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.currencysymbolColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'currencysymbol' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.currencysymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLinename() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.ShippingLinenameColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLinename' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.ShippingLinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerNumber() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.ContainerNumberColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerNumber' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.ContainerNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobNumber() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.JobNumberColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNumber' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.JobNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoxFileNo() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.BoxFileNoColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoxFileNo' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.BoxFileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BookingNumber() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.BookingNumberColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BookingNumber' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.BookingNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillOfLading() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.BillOfLadingColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillOfLading' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.BillOfLadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LineFreight() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.LineFreightColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineFreight' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.LineFreightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreightCommission() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.FreightCommissionColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreightCommission' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.FreightCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property freight() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.freightColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freight' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.freightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreightDocumentCommission() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.FreightDocumentCommissionColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreightDocumentCommission' in table 'dtFreight' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.FreightDocumentCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property freightpayment() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.freightpaymentColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'freightpayment' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.freightpaymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrincipalFreightDue() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.PrincipalFreightDueColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalFreightDue' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.PrincipalFreightDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrincipalTotalPaid() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.PrincipalTotalPaidColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalTotalPaid' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.PrincipalTotalPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreightDate() As Date
            Get
                Try 
                    Return CDate(Me(Me.tabledtFreight.FreightDateColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreightDate' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.FreightDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LineFreightDue() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.LineFreightDueColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineFreightDue' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.LineFreightDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LineFreightPaid() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.LineFreightPaidColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineFreightPaid' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.LineFreightPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property customerTotalPaid() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.customerTotalPaidColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customerTotalPaid' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.customerTotalPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property customerAmtDue() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.customerAmtDueColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'customerAmtDue' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.customerAmtDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FreightInstructions() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.FreightInstructionsColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreightInstructions' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.FreightInstructionsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ActualFreightCommission() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.ActualFreightCommissionColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActualFreightCommission' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.ActualFreightCommissionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DocReleased() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.DocReleasedColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DocReleased' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.DocReleasedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property clientname() As String
            Get
                Try 
                    Return CStr(Me(Me.tabledtFreight.clientnameColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'clientname' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.clientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property frBank() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.frBankColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frBank' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.frBankColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property frCash() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.frCashColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frCash' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.frCashColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property frOrigin() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.frOriginColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'frOrigin' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.frOriginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrincipalAmt() As Decimal
            Get
                Try 
                    Return CDec(Me(Me.tabledtFreight.PrincipalAmtColumn))
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrincipalAmt' in table 'dtFreight' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtFreight.PrincipalAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IscurrencysymbolNull() As Boolean
            Return Me.IsNull(Me.tabledtFreight.currencysymbolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetcurrencysymbolNull()
            Me(Me.tabledtFreight.currencysymbolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsShippingLinenameNull() As Boolean
            Return Me.IsNull(Me.tabledtFreight.ShippingLinenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetShippingLinenameNull()
            Me(Me.tabledtFreight.ShippingLinenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsContainerNumberNull() As Boolean
            Return Me.IsNull(Me.tabledtFreight.ContainerNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetContainerNumberNull()
            Me(Me.tabledtFreight.ContainerNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsJobNumberNull() As Boolean
            Return Me.IsNull(Me.tabledtFreight.JobNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetJobNumberNull()
            Me(Me.tabledtFreight.JobNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
