Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryComplianceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property category() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property billofentrynumber() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.billofentrynumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'billofentrynumber' in table 'dtBLJobSummaryCompliance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.billofentrynumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dateendorsed() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.dateendorsedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateendorsed' in table 'dtBLJobSummaryCompliance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.dateendorsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedutypaid() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.datedutypaidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedutypaid' in table 'dtBLJobSummaryCompliance' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.datedutypaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfnumber() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.idfnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfnumber' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.idfnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdate() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.idfdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdate' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.idfdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdatesubmitted() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.idfdatesubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdatesubmitted' in table 'dtBLJobSummaryCompliance' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.idfdatesubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfinvoicenumber() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.idfinvoicenumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfinvoicenumber' in table 'dtBLJobSummaryCompliance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.idfinvoicenumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrnumber() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.fcvrnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrnumber' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.fcvrnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdateissued() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.fcvrdateissuedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdateissued' in table 'dtBLJobSummaryCompliance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.fcvrdateissuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdatereceived() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.fcvrdatereceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdatereceived' in table 'dtBLJobSummaryCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.fcvrdatereceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property compliancedate() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.compliancedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'compliancedate' in table 'dtBLJobSummaryCompliance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.compliancedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property complianceofficer() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.complianceofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complianceofficer' in table 'dtBLJobSummaryCompliance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.complianceofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property examinationofficer() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.examinationofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'examinationofficer' in table 'dtBLJobSummaryCompliance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.examinationofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scan() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.scanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scan' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.scanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deliveryallowed() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.deliveryallowedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deliveryallowed' in table 'dtBLJobSummaryCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.deliveryallowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nodeliveryreason() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.nodeliveryreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nodeliveryreason' in table 'dtBLJobSummaryCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.nodeliveryreasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property releasedate() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.releasedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'releasedate' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.releasedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property delivered() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.deliveredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivered' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.deliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedelivered() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.datedeliveredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedelivered' in table 'dtBLJobSummaryCompliance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.datedeliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientname() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.ClientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientname' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.ClientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientaddress() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.ClientaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientaddress' in table 'dtBLJobSummaryCompliance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.ClientaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcity() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.ClientcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcity' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.ClientcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcountry() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.ClientcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcountry' in table 'dtBLJobSummaryCompliance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.ClientcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientphone() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.ClientphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientphone' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.ClientphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfPkgs() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.NoOfPkgsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfPkgs' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.NoOfPkgsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housebilloflading() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.housebillofladingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housebilloflading' in table 'dtBLJobSummaryCompliance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.housebillofladingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dischargePort() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.dischargePortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dischargePort' in table 'dtBLJobSummaryCompliance' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.dischargePortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Direction() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direction' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.DirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarationNumber() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.DeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationNumber' in table 'dtBLJobSummaryCompliance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.DeclarationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property masterStamp() As Date
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.masterStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'masterStamp' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.masterStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLinename() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.ShippingLinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLinename' in table 'dtBLJobSummaryCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.ShippingLinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'dtBLJobSummaryCompliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housestatus() As String
            Get
                Try 
                    Return CType(Me (Me.tabledtBLJobSummaryCompliance.housestatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housestatus' in table 'dtBLJobSummaryCompliance' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me (Me.tabledtBLJobSummaryCompliance.housestatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
