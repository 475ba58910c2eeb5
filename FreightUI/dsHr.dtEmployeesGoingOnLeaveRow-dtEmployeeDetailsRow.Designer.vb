Option Strict Off
Option Explicit On

Partial Public Class dsHr
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtEmployeesGoingOnLeaveRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LeaveDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeesGoingOnLeave.LeaveDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LeaveDate' in table 'dtEmployeesGoingOnLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeesGoingOnLeave.LeaveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeptName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeesGoingOnLeave.DeptNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeptName' in table 'dtEmployeesGoingOnLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeesGoingOnLeave.DeptNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ResumeDAte() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeesGoingOnLeave.ResumeDAteColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResumeDate' in table 'dtEmployeesGoingOnLeave' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeesGoingOnLeave.ResumeDAteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsemployeenameNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.employeenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetemployeenameNull()
            Me(Me.tabledtEmployeesGoingOnLeave.employeenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsEmployeeMiddleNameNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.EmployeeMiddleNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetEmployeeMiddleNameNull()
            Me(Me.tabledtEmployeesGoingOnLeave.EmployeeMiddleNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsemployeeLastNameNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.employeeLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetemployeeLastNameNull()
            Me(Me.tabledtEmployeesGoingOnLeave.employeeLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExcuseTypeNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.ExcuseTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExcuseTypeNull()
            Me(Me.tabledtEmployeesGoingOnLeave.ExcuseTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNoOfDaysNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.NoOfDaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNoOfDaysNull()
            Me(Me.tabledtEmployeesGoingOnLeave.NoOfDaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeaveEndNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.LeaveEndColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeaveEndNull()
            Me(Me.tabledtEmployeesGoingOnLeave.LeaveEndColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsLeaveDateNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.LeaveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetLeaveDateNull()
            Me(Me.tabledtEmployeesGoingOnLeave.LeaveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDeptNameNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.DeptNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDeptNameNull()
            Me(Me.tabledtEmployeesGoingOnLeave.DeptNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsResumeDAteNull() As Boolean
            Return Me.IsNull(Me.tabledtEmployeesGoingOnLeave.ResumeDAteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetResumeDAteNull()
            Me(Me.tabledtEmployeesGoingOnLeave.ResumeDAteColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class dtEmployeeDetailsRow
        Inherits Global.System.Data.DataRow
        
        Private tabledtEmployeeDetails As dtEmployeeDetailsDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tabledtEmployeeDetails = CType(Me.Table,dtEmployeeDetailsDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deptid() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.deptidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deptid' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.deptidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Hometown() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.HometownColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Hometown' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.HometownColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Phone1() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.Phone1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone1' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.Phone1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PositionOn1stAppointment() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.PositionOn1stAppointmentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PositionOn1stAppointment' in table 'dtEmployeeDetails' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.PositionOn1stAppointmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateOf1stAppoint() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.DateOf1stAppointColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOf1stAppoint' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.DateOf1stAppointColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property signature() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.signatureColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'signature' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.signatureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PayrollComments() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.PayrollCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayrollComments' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.PayrollCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TierNo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.TierNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TierNo' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.TierNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BankCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.BankCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BankCode' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.BankCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LocationStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.LocationStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LocationStatus' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.LocationStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Certificate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.CertificateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Certificate' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.CertificateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TerminationReasonID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.TerminationReasonIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminationReasonID' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.TerminationReasonIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClassificationID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.ClassificationIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClassificationID' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.ClassificationIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TerminationDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.TerminationDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TerminationDate' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.TerminationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property positionclassificationName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.positionclassificationNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'positionclassificationName' in table 'dtEmployeeDetails' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.positionclassificationNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property terminationreason() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.terminationreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'terminationreason' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.terminationreasonColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property bankpay() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.bankpayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bankpay' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.bankpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property active() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.activeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'active' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.activeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property incometax() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.incometaxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'incometax' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.incometaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property branchname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.branchnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branchname' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.branchnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property empbankbranchid() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.empbankbranchidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empbankbranchid' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.empbankbranchidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property empbankname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.empbanknameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empbankname' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.empbanknameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property empbankid() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.empbankidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'empbankid' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.empbankidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property accountno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.accountnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'accountno' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.accountnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ssfno() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtEmployeeDetails.ssfnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ssfno' in table 'dtEmployeeDetails' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtEmployeeDetails.ssfnoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
