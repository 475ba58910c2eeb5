Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryDutyPaidForComplianceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcountry' in table 'dtBLJobSummaryDutyPaidForCompliance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientcountryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientphone() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientphone' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ClientphoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtBLJobSummaryDutyPaidForCompliance' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfPkgs() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.NoOfPkgsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfPkgs' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.NoOfPkgsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housebilloflading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.housebillofladingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housebilloflading' in table 'dtBLJobSummaryDutyPaidForComplia"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.housebillofladingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dischargePort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.dischargePortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dischargePort' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.dischargePortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Direction() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direction' in table 'dtBLJobSummaryDutyPaidForCompliance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DirectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationNumber' in table 'dtBLJobSummaryDutyPaidForCompliance"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DeclarationNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.QuantityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property masterStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.masterStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'masterStamp' in table 'dtBLJobSummaryDutyPaidForCompliance' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.masterStampColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLinename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ShippingLinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLinename' in table 'dtBLJobSummaryDutyPaidForComplianc"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ShippingLinenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.NotesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housestatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.housestatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housestatus' in table 'dtBLJobSummaryDutyPaidForCompliance' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.housestatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrackingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.TrackingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrackingStatus' in table 'dtBLJobSummaryDutyPaidForCompliance' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.TrackingStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Voyage() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.VoyageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Voyage' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.VoyageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DutyAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DutyAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyAmount' in table 'dtBLJobSummaryDutyPaidForCompliance' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DutyAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BoxFileNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.BoxFileNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BoxFileNo' in table 'dtBLJobSummaryDutyPaidForCompliance' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.BoxFileNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLineCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ShippingLineChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLineCharges' in table 'dtBLJobSummaryDutyPaidForComplia"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ShippingLineChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TerminalCharges() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.TerminalChargesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminalCharges' in table 'dtBLJobSummaryDutyPaidForCompliance'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.TerminalChargesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerMix() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ContainerMixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerMix' in table 'dtBLJobSummaryDutyPaidForCompliance' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ContainerMixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateDocReceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DateDocReceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDocReceived' in table 'dtBLJobSummaryDutyPaidForCompliance'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DateDocReceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DutyAdviceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DutyAdviceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DutyAdviceDate' in table 'dtBLJobSummaryDutyPaidForCompliance' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DutyAdviceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comEmployeename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.comEmployeenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comEmployeename' in table 'dtBLJobSummaryDutyPaidForCompliance' "& _ 
                            "is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.comEmployeenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property comEmployeeLastname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.comEmployeeLastnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comEmployeeLastname' in table 'dtBLJobSummaryDutyPaidForComplia"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.comEmployeeLastnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ComplianceBOEStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ComplianceBOEStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComplianceBOEStatus' in table 'dtBLJobSummaryDutyPaidForComplia"& _ 
                            "nce' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ComplianceBOEStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateDOIssued() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DateDOIssuedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateDOIssued' in table 'dtBLJobSummaryDutyPaidForCompliance' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.DateDOIssuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippinglineReleaseDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ShippinglineReleaseDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippinglineReleaseDate' in table 'dtBLJobSummaryDutyPaidForCo"& _ 
                            "mpliance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ShippinglineReleaseDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property JobType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.JobTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JobType' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.JobTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property T20FT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.T20FTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T20FT' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.T20FTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property F40FT() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.F40FTColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F40FT' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.F40FTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CAR_LCL() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.CAR_LCLColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CAR_LCL' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.CAR_LCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TUEs() As Integer
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.TUEsColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TUEs' in table 'dtBLJobSummaryDutyPaidForCompliance' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.TUEsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsETANull() As Boolean
            Return Me.IsNull(Me.tabledtBLJobSummaryDutyPaidForCompliance.ETAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetETANull()
            Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.ETAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoOfUnitsNull() As Boolean
            Return Me.IsNull(Me.tabledtBLJobSummaryDutyPaidForCompliance.NoOfUnitsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoOfUnitsNull()
            Me(Me.tabledtBLJobSummaryDutyPaidForCompliance.NoOfUnitsColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
