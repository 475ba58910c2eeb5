Option Strict Off
Option Explicit On

Partial Public Class dsLogistics
    Inherits Global.System.Data.DataSet
    Partial Public Class dtPurchaseOrderRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalDiscount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.TotalDiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalDiscount' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.TotalDiscountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Supplierphone() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.SupplierphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supplierphone' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.SupplierphoneColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Suppliercountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.SuppliercountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suppliercountry' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.SuppliercountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Suppliercity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.SuppliercityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suppliercity' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.SuppliercityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Supplieraddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.SupplieraddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Supplieraddress' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.SupplieraddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Suppliername() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.SuppliernameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Suppliername' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.SuppliernameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SupplierId() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.SupplierIdColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierId' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.SupplierIdColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Orderinvoicenumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.OrderinvoicenumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orderinvoicenumber' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.OrderinvoicenumberColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Orderdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.OrderdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orderdate' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.OrderdateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Orderamount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.OrderamountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Orderamount' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.OrderamountColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundingSource() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.FundingSourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundingSource' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.FundingSourceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundingSourceaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.FundingSourceaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundingSourceaddress' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.FundingSourceaddressColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundingSourcecity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.FundingSourcecityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundingSourcecity' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.FundingSourcecityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FundingSourcecountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.FundingSourcecountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FundingSourcecountry' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.FundingSourcecountryColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RequestedBy() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.RequestedByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RequestedBy' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.RequestedByColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqSalutation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.ReqSalutationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqSalutation' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.ReqSalutationColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqEmployeeMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.ReqEmployeeMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqEmployeeMiddleName' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.ReqEmployeeMiddleNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqEmployeeLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.ReqEmployeeLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqEmployeeLastName' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.ReqEmployeeLastNameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReqEmployeename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtPurchaseOrder.ReqEmployeenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReqEmployeename' in table 'dtPurchaseOrder' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtPurchaseOrder.ReqEmployeenameColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrderStatusRemarksNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.OrderStatusRemarksColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrderStatusRemarksNull()
            Me(Me.tabledtPurchaseOrder.OrderStatusRemarksColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPaymentTermNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.PaymentTermColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPaymentTermNull()
            Me(Me.tabledtPurchaseOrder.PaymentTermColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalLevyNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.TotalLevyColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalLevyNull()
            Me(Me.tabledtPurchaseOrder.TotalLevyColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDeliveryTermNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.DeliveryTermColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDeliveryTermNull()
            Me(Me.tabledtPurchaseOrder.DeliveryTermColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrderTaxPaidNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.OrderTaxPaidColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrderTaxPaidNull()
            Me(Me.tabledtPurchaseOrder.OrderTaxPaidColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPurchaseOrderTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.PurchaseOrderTypeColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPurchaseOrderTypeNull()
            Me(Me.tabledtPurchaseOrder.PurchaseOrderTypeColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrderDescriptionNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.OrderDescriptionColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrderDescriptionNull()
            Me(Me.tabledtPurchaseOrder.OrderDescriptionColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalDiscountNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.TotalDiscountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalDiscountNull()
            Me(Me.tabledtPurchaseOrder.TotalDiscountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupplierphoneNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.SupplierphoneColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupplierphoneNull()
            Me(Me.tabledtPurchaseOrder.SupplierphoneColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSuppliercountryNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.SuppliercountryColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSuppliercountryNull()
            Me(Me.tabledtPurchaseOrder.SuppliercountryColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSuppliercityNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.SuppliercityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSuppliercityNull()
            Me(Me.tabledtPurchaseOrder.SuppliercityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupplieraddressNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.SupplieraddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupplieraddressNull()
            Me(Me.tabledtPurchaseOrder.SupplieraddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSuppliernameNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.SuppliernameColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSuppliernameNull()
            Me(Me.tabledtPurchaseOrder.SuppliernameColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSupplierIdNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.SupplierIdColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSupplierIdNull()
            Me(Me.tabledtPurchaseOrder.SupplierIdColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrderinvoicenumberNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.OrderinvoicenumberColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrderinvoicenumberNull()
            Me(Me.tabledtPurchaseOrder.OrderinvoicenumberColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrderdateNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.OrderdateColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrderdateNull()
            Me(Me.tabledtPurchaseOrder.OrderdateColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOrderamountNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.OrderamountColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOrderamountNull()
            Me(Me.tabledtPurchaseOrder.OrderamountColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundingSourceNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.FundingSourceColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundingSourceNull()
            Me(Me.tabledtPurchaseOrder.FundingSourceColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundingSourceaddressNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.FundingSourceaddressColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundingSourceaddressNull()
            Me(Me.tabledtPurchaseOrder.FundingSourceaddressColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundingSourcecityNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.FundingSourcecityColumn)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFundingSourcecityNull()
            Me(Me.tabledtPurchaseOrder.FundingSourcecityColumn) = Global.System.Convert.DBNull
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFundingSourcecountryNull() As Boolean
            Return Me.IsNull(Me.tabledtPurchaseOrder.FundingSourcecountryColumn)
        End Function

    End Class

End Class
