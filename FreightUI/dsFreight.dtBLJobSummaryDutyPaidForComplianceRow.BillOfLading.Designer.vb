Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryDutyPaidForComplianceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillOfLading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.BillOfLadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillOfLading' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.BillOfLadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property loadingPort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.loadingPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loadingPort' in table 'dtBLJobSummaryDutyPaidForCompliance' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.loadingPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossWeight() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.GrossWeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossWeight' in table 'dtBLJobSummaryDutyPaidForCompliance' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.GrossWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property shipper() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.shipperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shipper' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.shipperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vesselName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.vesselNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vesselName' in table 'dtBLJobSummaryDutyPaidForCompliance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.vesselNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ContainerNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerNumber' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ContainerNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containertypename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.containertypenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containertypename' in table 'dtBLJobSummaryDutyPaidForComplian"& _ 
                            "ce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.containertypenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containertype() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.containertypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containertype' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.containertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cepsrotation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.cepsrotationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepsrotation' in table 'dtBLJobSummaryDutyPaidForCompliance' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.cepsrotationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property masteruser() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.masteruserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'masteruser' in table 'dtBLJobSummaryDutyPaidForCompliance' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.masteruserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PackageType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.PackageTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PackageType' in table 'dtBLJobSummaryDutyPaidForCompliance' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.PackageTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property category() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property billofentrynumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.billofentrynumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'billofentrynumber' in table 'dtBLJobSummaryDutyPaidForComplian"& _ 
                            "ce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.billofentrynumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dateendorsed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.dateendorsedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateendorsed' in table 'dtBLJobSummaryDutyPaidForCompliance' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.dateendorsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedutypaid() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.datedutypaidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedutypaid' in table 'dtBLJobSummaryDutyPaidForCompliance' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.datedutypaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.idfnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfnumber' in table 'dtBLJobSummaryDutyPaidForCompliance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.idfnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.idfdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdate' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.idfdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdatesubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.idfdatesubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdatesubmitted' in table 'dtBLJobSummaryDutyPaidForComplian"& _ 
                            "ce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.idfdatesubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfinvoicenumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.idfinvoicenumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfinvoicenumber' in table 'dtBLJobSummaryDutyPaidForComplian"& _ 
                            "ce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.idfinvoicenumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.fcvrnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrnumber' in table 'dtBLJobSummaryDutyPaidForCompliance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.fcvrnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdateissued() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.fcvrdateissuedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdateissued' in table 'dtBLJobSummaryDutyPaidForCompliance'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.fcvrdateissuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdatereceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.fcvrdatereceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdatereceived' in table 'dtBLJobSummaryDutyPaidForComplian"& _ 
                            "ce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.fcvrdatereceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property compliancedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.compliancedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'compliancedate' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.compliancedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property complianceofficer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.complianceofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complianceofficer' in table 'dtBLJobSummaryDutyPaidForCompli"& _ 
                            "ance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.complianceofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property examinationofficer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.examinationofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'examinationofficer' in table 'dtBLJobSummaryDutyPaidForCompli"& _ 
                            "ance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.examinationofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scan() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.scanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scan' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.scanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deliveryallowed() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.deliveryallowedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deliveryallowed' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.deliveryallowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nodeliveryreason() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.nodeliveryreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nodeliveryreason' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.nodeliveryreasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property releasedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.releasedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'releasedate' in table 'dtBLJobSummaryDutyPaidForCompliance' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.releasedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property delivered() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.deliveredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivered' in table 'dtBLJobSummaryDutyPaidForCompliance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.deliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedelivered() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.datedeliveredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedelivered' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.datedeliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientname' in table 'dtBLJobSummaryDutyPaidForCompliance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientaddress' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcity' in table 'dtBLJobSummaryDutyPaidForCompliance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientcityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
