Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryBOERow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property compliancedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.compliancedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'compliancedate' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.compliancedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property complianceofficer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.complianceofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complianceofficer' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.complianceofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property examinationofficer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.examinationofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'examinationofficer' in table 'dtBLJobSummaryBOE' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.examinationofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scan() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.scanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scan' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.scanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deliveryallowed() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.deliveryallowedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deliveryallowed' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.deliveryallowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nodeliveryreason() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.nodeliveryreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nodeliveryreason' in table 'dtBLJobSummaryBOE' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.nodeliveryreasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property releasedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.releasedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'releasedate' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.releasedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property delivered() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.deliveredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivered' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.deliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedelivered() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.datedeliveredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedelivered' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.datedeliveredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.ClientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientname' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.ClientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.ClientaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientaddress' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.ClientaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.ClientcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcity' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.ClientcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.ClientcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcountry' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.ClientcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientphone() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.ClientphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientphone' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.ClientphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfPkgs() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.NoOfPkgsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfPkgs' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.NoOfPkgsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housebilloflading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.housebillofladingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housebilloflading' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.housebillofladingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dischargePort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.dischargePortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dischargePort' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.dischargePortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Direction() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direction' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.DirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.DeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationNumber' in table 'dtBLJobSummaryBOE' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.DeclarationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property masterStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.masterStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'masterStamp' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.masterStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLinename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.ShippingLinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLinename' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.ShippingLinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housestatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.housestatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housestatus' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.housestatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrackingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.TrackingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrackingStatus' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.TrackingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Voyage() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.VoyageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Voyage' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.VoyageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DutyAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.DutyAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyAmount' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.DutyAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoxFileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.BoxFileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoxFileNo' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.BoxFileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLineCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.ShippingLineChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLineCharges' in table 'dtBLJobSummaryBOE' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.ShippingLineChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TerminalCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.TerminalChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalCharges' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.TerminalChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerMix() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.ContainerMixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerMix' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.ContainerMixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateDocReceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.DateDocReceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDocReceived' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.DateDocReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DutyAdviceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.DutyAdviceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyAdviceDate' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.DutyAdviceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comEmployeename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.comEmployeenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comEmployeename' in table 'dtBLJobSummaryBOE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.comEmployeenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comEmployeeLastname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryBOE.comEmployeeLastnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comEmployeeLastname' in table 'dtBLJobSummaryBOE' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryBOE.comEmployeeLastnameColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
