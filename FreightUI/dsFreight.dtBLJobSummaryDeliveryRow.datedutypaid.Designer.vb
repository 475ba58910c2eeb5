Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryDeliveryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedutypaid() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.datedutypaidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedutypaid' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.datedutypaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfnumber() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.idfnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfnumber' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.idfnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdate() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.idfdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdate' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.idfdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdatesubmitted() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.idfdatesubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdatesubmitted' in table 'dtBLJobSummaryDelivery' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.idfdatesubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfinvoicenumber() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.idfinvoicenumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfinvoicenumber' in table 'dtBLJobSummaryDelivery' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.idfinvoicenumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrnumber() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.fcvrnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrnumber' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.fcvrnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdateissued() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.fcvrdateissuedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdateissued' in table 'dtBLJobSummaryDelivery' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.fcvrdateissuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdatereceived() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.fcvrdatereceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdatereceived' in table 'dtBLJobSummaryDelivery' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.fcvrdatereceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property compliancedate() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.compliancedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'compliancedate' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.compliancedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property complianceofficer() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.complianceofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complianceofficer' in table 'dtBLJobSummaryDelivery' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.complianceofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property examinationofficer() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.examinationofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'examinationofficer' in table 'dtBLJobSummaryDelivery' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.examinationofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scan() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.scanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scan' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.scanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deliveryallowed() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.deliveryallowedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deliveryallowed' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.deliveryallowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nodeliveryreason() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.nodeliveryreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nodeliveryreason' in table 'dtBLJobSummaryDelivery' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.nodeliveryreasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property releasedate() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.releasedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'releasedate' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.releasedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property delivered() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.deliveredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivered' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.deliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedelivered() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.datedeliveredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedelivered' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.datedeliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientname() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.ClientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientname' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.ClientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientaddress() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.ClientaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientaddress' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.ClientaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcity() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.ClientcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcity' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.ClientcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcountry() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.ClientcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcountry' in table 'dtBLJobSummaryDelivery' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.ClientcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientphone() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.ClientphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientphone' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.ClientphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfPkgs() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.NoOfPkgsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfPkgs' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.NoOfPkgsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housebilloflading() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.housebillofladingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housebilloflading' in table 'dtBLJobSummaryDelivery' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.housebillofladingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dischargePort() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.dischargePortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dischargePort' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.dischargePortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Direction() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direction' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.DirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarationNumber() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.DeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationNumber' in table 'dtBLJobSummaryDelivery' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.DeclarationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property masterStamp() As Date
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.masterStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'masterStamp' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.masterStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLinename() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.ShippingLinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLinename' in table 'dtBLJobSummaryDelivery' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.ShippingLinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housestatus() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.housestatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housestatus' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.housestatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrackingStatus() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.TrackingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrackingStatus' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.TrackingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Voyage() As String
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.VoyageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Voyage' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.VoyageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DutyAmount() As Decimal
            Get
                Try  
                    Return CType(Me(Me.tabledtBLJobSummaryDelivery.DutyAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyAmount' in table 'dtBLJobSummaryDelivery' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDelivery.DutyAmountColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
