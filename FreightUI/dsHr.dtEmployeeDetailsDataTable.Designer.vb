Partial Public Class dsHr
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtEmployeeDetailsDataTable
        Inherits Global.System.Data.TypedTableBase(Of dtEmployeeDetailsRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DateOfCurrentAppointmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateOfCurrentAppointment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaidenNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaidenName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As dtEmployeeDetailsRow
            Get
                Return CType(Me.Rows(index),dtEmployeeDetailsRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AdddtEmployeeDetailsRow(ByVal row As dtEmployeeDetailsRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AdddtEmployeeDetailsRow( _
                    ByVal deptid As String,  _
                    ByVal Hometown As String,  _
                    ByVal Phone1 As String,  _
                    ByVal PositionOn1stAppointment As String,  _
                    ByVal DateOf1stAppoint As Date,  _
                    ByVal signature() As Byte,  _
                    ByVal PayrollComments As String,  _
                    ByVal TierNo As String,  _
                    ByVal BankCode As String,  _
                    ByVal LocationStatus As String,  _
                    ByVal Certificate As String,  _
                    ByVal TerminationReasonID As String,  _
                    ByVal ClassificationID As String,  _
                    ByVal TerminationDate As Date,  _
                    ByVal positionclassificationName As String,  _
                    ByVal terminationreason As String,  _
                    ByVal bankpay As String,  _
                    ByVal active As String,  _
                    ByVal incometax As String,  _
                    ByVal branchname As String,  _
                    ByVal empbankbranchid As String,  _
                    ByVal empbankname As String,  _
                    ByVal empbankid As String,  _
                    ByVal accountno As String,  _
                    ByVal ssfno As String,  _
                    ByVal basicsalary As Decimal,  _
                    ByVal paygradesalary As Decimal,  _
                    ByVal paygrade As String,  _
                    ByVal employeeStaffType As String,  _
                    ByVal NextOfKinPhone As String,  _
                    ByVal NextOfKin As String,  _
                    ByVal EmployeeMiddleName As String,  _
                    ByVal StaffNo As String,  _
                    ByVal Gender As String,  _
                    ByVal MaritalStatus As String,  _
                    ByVal employeeDOB As Date,  _
                    ByVal employeeDOE As Date,  _
                    ByVal EmployeeStatus As String,  _
                    ByVal EmployeeLastName As String,  _
                    ByVal deptname As String,  _
                    ByVal Picture() As Byte,  _
                    ByVal TIN As String,  _
                    ByVal employeeemail As String,  _
                    ByVal employeetitle As String,  _
                    ByVal employeecity As String,  _
                    ByVal employeephone As String,  _
                    ByVal employeeaddress As String,  _
                    ByVal employeename As String,  _
                    ByVal employeeid As String,  _
                    ByVal locationname As String,  _
                    ByVal ExamTitle As String,  _
                    ByVal DateOfCurrentAppointment As Date,  _
                    ByVal MaidenName As String) As dtEmployeeDetailsRow
            Dim rowdtEmployeeDetailsRow As dtEmployeeDetailsRow = CType(Me.NewRow,dtEmployeeDetailsRow)
            Dim columnValuesArray() As Object = New Object() {deptid, Hometown, Phone1, PositionOn1stAppointment, DateOf1stAppoint, signature, PayrollComments, TierNo, BankCode, LocationStatus, Certificate, TerminationReasonID, ClassificationID, TerminationDate, positionclassificationName, terminationreason, bankpay, active, incometax, branchname, empbankbranchid, empbankname, empbankid, accountno, ssfno, basicsalary, paygradesalary, paygrade, employeeStaffType, NextOfKinPhone, NextOfKin, EmployeeMiddleName, StaffNo, Gender, MaritalStatus, employeeDOB, employeeDOE, EmployeeStatus, EmployeeLastName, deptname, Picture, TIN, employeeemail, employeetitle, employeecity, employeephone, employeeaddress, employeename, employeeid, locationname, ExamTitle, DateOfCurrentAppointment, MaidenName}
            rowdtEmployeeDetailsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdtEmployeeDetailsRow)
            Return rowdtEmployeeDetailsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As dtEmployeeDetailsDataTable = CType(MyBase.Clone,dtEmployeeDetailsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New dtEmployeeDetailsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columndeptid = MyBase.Columns("deptid")
            Me.columnHometown = MyBase.Columns("Hometown")
            Me.columnPhone1 = MyBase.Columns("Phone1")
            Me.columnPositionOn1stAppointment = MyBase.Columns("PositionOn1stAppointment")
            Me.columnDateOf1stAppoint = MyBase.Columns("DateOf1stAppoint")
            Me.columnsignature = MyBase.Columns("signature")
            Me.columnPayrollComments = MyBase.Columns("PayrollComments")
            Me.columnTierNo = MyBase.Columns("TierNo")
            Me.columnBankCode = MyBase.Columns("BankCode")
            Me.columnLocationStatus = MyBase.Columns("LocationStatus")
            Me.columnCertificate = MyBase.Columns("Certificate")
            Me.columnTerminationReasonID = MyBase.Columns("TerminationReasonID")
            Me.columnClassificationID = MyBase.Columns("ClassificationID")
            Me.columnTerminationDate = MyBase.Columns("TerminationDate")
            Me.columnpositionclassificationName = MyBase.Columns("positionclassificationName")
            Me.columnterminationreason = MyBase.Columns("terminationreason")
            Me.columnbankpay = MyBase.Columns("bankpay")
            Me.columnactive = MyBase.Columns("active")
            Me.columnincometax = MyBase.Columns("incometax")
            Me.columnbranchname = MyBase.Columns("branchname")
            Me.columnempbankbranchid = MyBase.Columns("empbankbranchid")
            Me.columnempbankname = MyBase.Columns("empbankname")
            Me.columnempbankid = MyBase.Columns("empbankid")
            Me.columnaccountno = MyBase.Columns("accountno")
            Me.columnssfno = MyBase.Columns("ssfno")
            Me.columnbasicsalary = MyBase.Columns("basicsalary")
            Me.columnpaygradesalary = MyBase.Columns("paygradesalary")
            Me.columnpaygrade = MyBase.Columns("paygrade")
            Me.columnemployeeStaffType = MyBase.Columns("employeeStaffType")
            Me.columnNextOfKinPhone = MyBase.Columns("NextOfKinPhone")
            Me.columnNextOfKin = MyBase.Columns("NextOfKin")
            Me.columnEmployeeMiddleName = MyBase.Columns("EmployeeMiddleName")
            Me.columnStaffNo = MyBase.Columns("StaffNo")
            Me.columnGender = MyBase.Columns("Gender")
            Me.columnMaritalStatus = MyBase.Columns("MaritalStatus")
            Me.columnemployeeDOB = MyBase.Columns("employeeDOB")
            Me.columnemployeeDOE = MyBase.Columns("employeeDOE")
            Me.columnEmployeeStatus = MyBase.Columns("EmployeeStatus")
            Me.columnEmployeeLastName = MyBase.Columns("EmployeeLastName")
            Me.columndeptname = MyBase.Columns("deptname")
            Me.columnPicture = MyBase.Columns("Picture")
            Me.columnTIN = MyBase.Columns("TIN")
            Me.columnemployeeemail = MyBase.Columns("employeeemail")
            Me.columnemployeetitle = MyBase.Columns("employeetitle")
            Me.columnemployeecity = MyBase.Columns("employeecity")
            Me.columnemployeephone = MyBase.Columns("employeephone")
            Me.columnemployeeaddress = MyBase.Columns("employeeaddress")
            Me.columnemployeename = MyBase.Columns("employeename")
            Me.columnemployeeid = MyBase.Columns("employeeid")
            Me.columnlocationname = MyBase.Columns("locationname")
            Me.columnExamTitle = MyBase.Columns("ExamTitle")
            Me.columnDateOfCurrentAppointment = MyBase.Columns("DateOfCurrentAppointment")
            Me.columnMaidenName = MyBase.Columns("MaidenName")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columndeptid = New Global.System.Data.DataColumn("deptid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeptid)
            Me.columnHometown = New Global.System.Data.DataColumn("Hometown", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHometown)
            Me.columnPhone1 = New Global.System.Data.DataColumn("Phone1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhone1)
            Me.columnPositionOn1stAppointment = New Global.System.Data.DataColumn("PositionOn1stAppointment", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPositionOn1stAppointment)
            Me.columnDateOf1stAppoint = New Global.System.Data.DataColumn("DateOf1stAppoint", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOf1stAppoint)
            Me.columnsignature = New Global.System.Data.DataColumn("signature", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsignature)
            Me.columnPayrollComments = New Global.System.Data.DataColumn("PayrollComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayrollComments)
            Me.columnTierNo = New Global.System.Data.DataColumn("TierNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTierNo)
            Me.columnBankCode = New Global.System.Data.DataColumn("BankCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBankCode)
            Me.columnLocationStatus = New Global.System.Data.DataColumn("LocationStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLocationStatus)
            Me.columnCertificate = New Global.System.Data.DataColumn("Certificate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCertificate)
            Me.columnTerminationReasonID = New Global.System.Data.DataColumn("TerminationReasonID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminationReasonID)
            Me.columnClassificationID = New Global.System.Data.DataColumn("ClassificationID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClassificationID)
            Me.columnTerminationDate = New Global.System.Data.DataColumn("TerminationDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTerminationDate)
            Me.columnpositionclassificationName = New Global.System.Data.DataColumn("positionclassificationName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpositionclassificationName)
            Me.columnterminationreason = New Global.System.Data.DataColumn("terminationreason", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnterminationreason)
            Me.columnbankpay = New Global.System.Data.DataColumn("bankpay", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankpay)
            Me.columnactive = New Global.System.Data.DataColumn("active", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactive)
            Me.columnincometax = New Global.System.Data.DataColumn("incometax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnincometax)
            Me.columnbranchname = New Global.System.Data.DataColumn("branchname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranchname)
            Me.columnempbankbranchid = New Global.System.Data.DataColumn("empbankbranchid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempbankbranchid)
            Me.columnempbankname = New Global.System.Data.DataColumn("empbankname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempbankname)
            Me.columnempbankid = New Global.System.Data.DataColumn("empbankid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnempbankid)
            Me.columnaccountno = New Global.System.Data.DataColumn("accountno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaccountno)
            Me.columnssfno = New Global.System.Data.DataColumn("ssfno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnssfno)
            Me.columnbasicsalary = New Global.System.Data.DataColumn("basicsalary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbasicsalary)
            Me.columnpaygradesalary = New Global.System.Data.DataColumn("paygradesalary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaygradesalary)
            Me.columnpaygrade = New Global.System.Data.DataColumn("paygrade", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpaygrade)
            Me.columnemployeeStaffType = New Global.System.Data.DataColumn("employeeStaffType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeStaffType)
            Me.columnNextOfKinPhone = New Global.System.Data.DataColumn("NextOfKinPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextOfKinPhone)
            Me.columnNextOfKin = New Global.System.Data.DataColumn("NextOfKin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNextOfKin)
            Me.columnEmployeeMiddleName = New Global.System.Data.DataColumn("EmployeeMiddleName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeMiddleName)
            Me.columnStaffNo = New Global.System.Data.DataColumn("StaffNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStaffNo)
            Me.columnGender = New Global.System.Data.DataColumn("Gender", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGender)
            Me.columnMaritalStatus = New Global.System.Data.DataColumn("MaritalStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaritalStatus)
            Me.columnemployeeDOB = New Global.System.Data.DataColumn("employeeDOB", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeDOB)
            Me.columnemployeeDOE = New Global.System.Data.DataColumn("employeeDOE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeDOE)
            Me.columnEmployeeStatus = New Global.System.Data.DataColumn("EmployeeStatus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeStatus)
            Me.columnEmployeeLastName = New Global.System.Data.DataColumn("EmployeeLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmployeeLastName)
            Me.columndeptname = New Global.System.Data.DataColumn("deptname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeptname)
            Me.columnPicture = New Global.System.Data.DataColumn("Picture", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPicture)
            Me.columnTIN = New Global.System.Data.DataColumn("TIN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIN)
            Me.columnemployeeemail = New Global.System.Data.DataColumn("employeeemail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeemail)
            Me.columnemployeetitle = New Global.System.Data.DataColumn("employeetitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeetitle)
            Me.columnemployeecity = New Global.System.Data.DataColumn("employeecity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeecity)
            Me.columnemployeephone = New Global.System.Data.DataColumn("employeephone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeephone)
            Me.columnemployeeaddress = New Global.System.Data.DataColumn("employeeaddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeaddress)
            Me.columnemployeename = New Global.System.Data.DataColumn("employeename", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeename)
            Me.columnemployeeid = New Global.System.Data.DataColumn("employeeid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnemployeeid)
            Me.columnlocationname = New Global.System.Data.DataColumn("locationname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlocationname)
            Me.columnExamTitle = New Global.System.Data.DataColumn("ExamTitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExamTitle)
            Me.columnDateOfCurrentAppointment = New Global.System.Data.DataColumn("DateOfCurrentAppointment", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateOfCurrentAppointment)
            Me.columnMaidenName = New Global.System.Data.DataColumn("MaidenName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaidenName)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewdtEmployeeDetailsRow() As dtEmployeeDetailsRow
            Return CType(Me.NewRow,dtEmployeeDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New dtEmployeeDetailsRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(dtEmployeeDetailsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent dtEmployeeDetailsRowChanged(Me, New dtEmployeeDetailsRowChangeEvent(CType(e.Row,dtEmployeeDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent dtEmployeeDetailsRowChanging(Me, New dtEmployeeDetailsRowChangeEvent(CType(e.Row,dtEmployeeDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent dtEmployeeDetailsRowDeleted(Me, New dtEmployeeDetailsRowChangeEvent(CType(e.Row,dtEmployeeDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent dtEmployeeDetailsRowDeleting(Me, New dtEmployeeDetailsRowChangeEvent(CType(e.Row,dtEmployeeDetailsRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemovedtEmployeeDetailsRow(ByVal row As dtEmployeeDetailsRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
