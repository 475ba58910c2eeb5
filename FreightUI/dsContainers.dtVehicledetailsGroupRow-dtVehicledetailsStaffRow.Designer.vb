Option Strict Off
Option Explicit On

Partial Public Class dsContainers
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtVehicledetailsGroupRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetYearOfManufNull()
            Me(Me.tabledtVehicledetailsGroup.YearOfManufColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoOfAxisNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.NoOfAxisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoOfAxisNull()
            Me(Me.tabledtVehicledetailsGroup.NoOfAxisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoOfWheelsNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.NoOfWheelsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoOfWheelsNull()
            Me(Me.tabledtVehicledetailsGroup.NoOfWheelsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeightNVWNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.WeightNVWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeightNVWNull()
            Me(Me.tabledtVehicledetailsGroup.WeightNVWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWeightGVWNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.WeightGVWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWeightGVWNull()
            Me(Me.tabledtVehicledetailsGroup.WeightGVWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEngineNoOfClysNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.EngineNoOfClysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEngineNoOfClysNull()
            Me(Me.tabledtVehicledetailsGroup.EngineNoOfClysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsvehicleUseNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.vehicleUseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetvehicleUseNull()
            Me(Me.tabledtVehicledetailsGroup.vehicleUseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFUELNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.FUELColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFUELNull()
            Me(Me.tabledtVehicledetailsGroup.FUELColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVehicleTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.VehicleTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVehicleTypeNull()
            Me(Me.tabledtVehicledetailsGroup.VehicleTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRenewalsNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsGroup.RenewalsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRenewalsNull()
            Me(Me.tabledtVehicledetailsGroup.RenewalsColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtVehicledetailsStaffRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtVehicledetailsStaff As dtVehicledetailsStaffDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtVehicledetailsStaff = CType(Me.Table,dtVehicledetailsStaffDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VehicleID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.VehicleIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleID' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.VehicleIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Carnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.CarnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Carnumber' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.CarnumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Make() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.MakeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Make' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.MakeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Chasis() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.ChasisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Chasis' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.ChasisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsuranceNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.InsuranceNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsuranceNo' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.InsuranceNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VehicleCompanyNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.VehicleCompanyNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleCompanyNo' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.VehicleCompanyNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RoadWorthinessCertNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.RoadWorthinessCertNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RoadWorthinessCertNo' in table 'dtVehicledetailsStaff' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.RoadWorthinessCertNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VehicleStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.VehicleStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleStatus' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.VehicleStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InsuranceType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.InsuranceTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsuranceType' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.InsuranceTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployeeLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.EmployeeLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeLastName' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.EmployeeLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployeeMiddleName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.EmployeeMiddleNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeMiddleName' in table 'dtVehicledetailsStaff' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.EmployeeMiddleNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EmployeeName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.EmployeeNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmployeeName' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.EmployeeNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deptname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.deptnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deptname' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.deptnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property YearOfManuf() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.YearOfManufColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YearOfManuf' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.YearOfManufColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfAxis() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.NoOfAxisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfAxis' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.NoOfAxisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfWheels() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.NoOfWheelsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfWheels' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.NoOfWheelsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightNVW() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.WeightNVWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightNVW' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.WeightNVWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WeightGVW() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.WeightGVWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WeightGVW' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.WeightGVWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EngineNoOfClys() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.EngineNoOfClysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EngineNoOfClys' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.EngineNoOfClysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property vehicleUse() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.vehicleUseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'vehicleUse' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.vehicleUseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FUEL() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.FUELColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FUEL' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.FUELColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property VehicleType() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.VehicleTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VehicleType' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.VehicleTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Renewals() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.RenewalsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Renewals' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.RenewalsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property lastrenewedDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.lastrenewedDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'lastrenewedDate' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.lastrenewedDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ExpiryDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.ExpiryDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExpiryDate' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.ExpiryDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property stickerName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtVehicledetailsStaff.stickerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'stickerName' in table 'dtVehicledetailsStaff' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtVehicledetailsStaff.stickerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsVehicleIDNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsStaff.VehicleIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetVehicleIDNull()
            Me(Me.tabledtVehicledetailsStaff.VehicleIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCarnumberNull() As Boolean
            Return Me.IsNull(Me.tabledtVehicledetailsStaff.CarnumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCarnumberNull()
            Me(Me.tabledtVehicledetailsStaff.CarnumberColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
