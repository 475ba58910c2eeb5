Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryDeliveryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetexamEmployeenameNull()
            Me(Me.tabledtBLJobSummaryDelivery.examEmployeenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrelEmployeeLastNameNull() As Boolean
            Return Me.IsNull(Me.tabledtBLJobSummaryDelivery.relEmployeeLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetrelEmployeeLastNameNull()
            Me(Me.tabledtBLJobSummaryDelivery.relEmployeeLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsrelemployeenameNull() As Boolean
            Return Me.IsNull(Me.tabledtBLJobSummaryDelivery.relemployeenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetrelemployeenameNull()
            Me(Me.tabledtBLJobSummaryDelivery.relemployeenameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtBLJobSummaryShippingLineReleaseRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtBLJobSummaryShippingLineRelease As dtBLJobSummaryShippingLineReleaseDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtBLJobSummaryShippingLineRelease = CType(Me.Table,dtBLJobSummaryShippingLineReleaseDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ETA() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.ETAColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ETA' in table 'dtBLJobSummaryShippingLineRelease' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.ETAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfUnits() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.NoOfUnitsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfUnits' in table 'dtBLJobSummaryShippingLineRelease' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.NoOfUnitsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BillOfLading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.BillOfLadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillOfLading' in table 'dtBLJobSummaryShippingLineRelease' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.BillOfLadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property loadingPort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.loadingPortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'loadingPort' in table 'dtBLJobSummaryShippingLineRelease' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.loadingPortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property GrossWeight() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.GrossWeightColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GrossWeight' in table 'dtBLJobSummaryShippingLineRelease' is"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.GrossWeightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property shipper() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.shipperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'shipper' in table 'dtBLJobSummaryShippingLineRelease' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.shipperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vesselName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.vesselNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vesselName' in table 'dtBLJobSummaryShippingLineRelease' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.vesselNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContainerNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.ContainerNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContainerNumber' in table 'dtBLJobSummaryShippingLineReleas"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.ContainerNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containertypename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.containertypenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containertypename' in table 'dtBLJobSummaryShippingLineRele"& _ 
                            "ase' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.containertypenameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property containertype() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.containertypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'containertype' in table 'dtBLJobSummaryShippingLineRelease'"& _ 
                            " is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.containertypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property cepsrotation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.cepsrotationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cepsrotation' in table 'dtBLJobSummaryShippingLineRelease' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.cepsrotationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property masteruser() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.masteruserColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'masteruser' in table 'dtBLJobSummaryShippingLineRelease' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.masteruserColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PackageType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.PackageTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PackageType' in table 'dtBLJobSummaryShippingLineRelease' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.PackageTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property category() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.categoryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'category' in table 'dtBLJobSummaryShippingLineRelease' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.categoryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property billofentrynumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.billofentrynumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'billofentrynumber' in table 'dtBLJobSummaryShippingLineReleas"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.billofentrynumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dateendorsed() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.dateendorsedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateendorsed' in table 'dtBLJobSummaryShippingLineReleas"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.dateendorsedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedutypaid() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.datedutypaidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedutypaid' in table 'dtBLJobSummaryShippingLineReleas"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.datedutypaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.idfnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfnumber' in table 'dtBLJobSummaryShippingLineRelease' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.idfnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.idfdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdate' in table 'dtBLJobSummaryShippingLineRelease' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.idfdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdatesubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.idfdatesubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdatesubmitted' in table 'dtBLJobSummaryShippingLineRelea"& _ 
                            "se' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.idfdatesubmittedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfinvoicenumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.idfinvoicenumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfinvoicenumber' in table 'dtBLJobSummaryShippingLineReleas"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.idfinvoicenumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.fcvrnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrnumber' in table 'dtBLJobSummaryShippingLineRelease' is "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.fcvrnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdateissued() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.fcvrdateissuedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdateissued' in table 'dtBLJobSummaryShippingLineRelease"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.fcvrdateissuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdatereceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.fcvrdatereceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdatereceived' in table 'dtBLJobSummaryShippingLineRelea"& _ 
                            "se' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.fcvrdatereceivedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property compliancedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.compliancedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'compliancedate' in table 'dtBLJobSummaryShippingLineReleas"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.compliancedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property complianceofficer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.complianceofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complianceofficer' in table 'dtBLJobSummaryShippingLineRele"& _ 
                            "ase' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.complianceofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property examinationofficer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.examinationofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'examinationofficer' in table 'dtBLJobSummaryShippingLineRel"& _ 
                            "ease' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.examinationofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scan() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.scanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scan' in table 'dtBLJobSummaryShippingLineRelease' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.scanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deliveryallowed() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.deliveryallowedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deliveryallowed' in table 'dtBLJobSummaryShippingLineRelease"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.deliveryallowedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nodeliveryreason() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.nodeliveryreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nodeliveryreason' in table 'dtBLJobSummaryShippingLineReleas"& _ 
                            "e' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.nodeliveryreasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property releasedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.releasedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'releasedate' in table 'dtBLJobSummaryShippingLineRelease' i"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.releasedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property delivered() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryShippingLineRelease.deliveredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivered' in table 'dtBLJobSummaryShippingLineRelease' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryShippingLineRelease.deliveredColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
