Option Strict Off
Option Explicit On

Partial Public Class dsInvoice
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtInvoiceCurrencyRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencySymbol() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.CurrencySymbolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencySymbol' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.CurrencySymbolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CurrencyRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.CurrencyRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrencyRate' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.CurrencyRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.ClientnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientnumber' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.ClientnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.ClientAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientAddress' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.ClientAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfUnits() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.NoOfUnitsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfUnits' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.NoOfUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containertypename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.containertypenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containertypename' in table 'dtInvoiceCurrency' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.containertypenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PackageType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.PackageTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PackageType' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.PackageTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfPkgs() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.NoOfPkgsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfPkgs' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.NoOfPkgsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.JobTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobType' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.JobTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCity' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.ClientCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossWeight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.GrossWeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossWeight' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.GrossWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property invoicedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.invoicedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'invoicedate' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.invoicedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.JobDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobDescription' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.JobDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.JobNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobNumber' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.JobNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Shippinglinename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.ShippinglinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Shippinglinename' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.ShippinglinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerMix() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.ContainerMixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerMix' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.ContainerMixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Dischargeport() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.DischargeportColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Dischargeport' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.DischargeportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property contactname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.contactnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'contactname' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.contactnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LCL() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.LCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LCL' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.LCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property loadingportcountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.loadingportcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loadingportcountry' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.loadingportcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dischargeportcountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.dischargeportcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dischargeportcountry' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.dischargeportcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAR_LCL() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.CAR_LCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAR_LCL' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.CAR_LCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FCL() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.FCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FCL' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.FCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.QuantityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.ClientcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcountry' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.ClientcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Exchangerate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.ExchangerateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Exchangerate' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.ExchangerateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AirFreight() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.AirFreightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AirFreight' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.AirFreightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property totaltax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.totaltaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'totaltax' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.totaltaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalLevy() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.TotalLevyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalLevy' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.TotalLevyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Weight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.WeightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Weight' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.WeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TonneDischarged() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.TonneDischargedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TonneDischarged' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.TonneDischargedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PortCallPurpose() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.PortCallPurposeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PortCallPurpose' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.PortCallPurposeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankChargePercent() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.BankChargePercentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankChargePercent' in table 'dtInvoiceCurrency' is DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.BankChargePercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCharge() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.BankChargeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCharge' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.BankChargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FullName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtInvoiceCurrency.FullNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullName' in table 'dtInvoiceCurrency' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtInvoiceCurrency.FullNameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
