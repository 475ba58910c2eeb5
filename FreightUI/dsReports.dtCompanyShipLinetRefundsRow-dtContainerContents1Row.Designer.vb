Partial Public Class dsReports
  Inherits Global.System.Data.DataSet
  
  Partial Public Class dtCompanyShipLinetRefundsRow
    Inherits Global.System.Data.DataRow
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property refundpaymode() As String
      Get
        Try 
          Return CType(Me(Me.tabledtCompanyShipLinetRefunds.refundpaymodeColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'refundpaymode' in table 'dtCompanyShipLinetRefunds' is DBNu"& _ 
                "ll.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtCompanyShipLinetRefunds.refundpaymodeColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property refundchequenumber() As String
      Get
        Try 
          Return CType(Me(Me.tabledtCompanyShipLinetRefunds.refundchequenumberColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'refundchequenumber' in table 'dtCompanyShipLinetRefunds' is"& _ 
                " DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtCompanyShipLinetRefunds.refundchequenumberColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property shippinglinename() As String
      Get
        Try 
          Return CType(Me(Me.tabledtCompanyShipLinetRefunds.shippinglinenameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'shippinglinename' in table 'dtCompanyShipLinetRefunds' is DB"& _ 
                "Null.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtCompanyShipLinetRefunds.shippinglinenameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property refundamount() As String
      Get
        Try 
          Return CType(Me(Me.tabledtCompanyShipLinetRefunds.refundamountColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'refundamount' in table 'dtCompanyShipLinetRefunds' is DBNul"& _ 
                "l.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtCompanyShipLinetRefunds.refundamountColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsrefunddatepaidNull() As Boolean
      Return Me.IsNull(Me.tabledtCompanyShipLinetRefunds.refunddatepaidColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetrefunddatepaidNull()
      Me(Me.tabledtCompanyShipLinetRefunds.refunddatepaidColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsrefundpaymodeNull() As Boolean
      Return Me.IsNull(Me.tabledtCompanyShipLinetRefunds.refundpaymodeColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetrefundpaymodeNull()
      Me(Me.tabledtCompanyShipLinetRefunds.refundpaymodeColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsrefundchequenumberNull() As Boolean
      Return Me.IsNull(Me.tabledtCompanyShipLinetRefunds.refundchequenumberColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetrefundchequenumberNull()
      Me(Me.tabledtCompanyShipLinetRefunds.refundchequenumberColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsshippinglinenameNull() As Boolean
      Return Me.IsNull(Me.tabledtCompanyShipLinetRefunds.shippinglinenameColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetshippinglinenameNull()
      Me(Me.tabledtCompanyShipLinetRefunds.shippinglinenameColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsrefundamountNull() As Boolean
      Return Me.IsNull(Me.tabledtCompanyShipLinetRefunds.refundamountColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetrefundamountNull()
      Me(Me.tabledtCompanyShipLinetRefunds.refundamountColumn) = Global.System.Convert.DBNull
    End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class dtDepositRefundBalanceRow
    Inherits Global.System.Data.DataRow
    
    Private tabledtDepositRefundBalance As dtDepositRefundBalanceDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tabledtDepositRefundBalance = CType(Me.Table,dtDepositRefundBalanceDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property BalanceForwardDB() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.BalanceForwardDBColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceForwardDB' in table 'dtDepositRefundBalance' is DBNul"& _ 
                "l.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.BalanceForwardDBColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property BalanceForwardCR() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.BalanceForwardCRColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceForwardCR' in table 'dtDepositRefundBalance' is DBNul"& _ 
                "l.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.BalanceForwardCRColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property BalanceAsAtDB() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.BalanceAsAtDBColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceAsAtDB' in table 'dtDepositRefundBalance' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.BalanceAsAtDBColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property BalanceAsAtCR() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.BalanceAsAtCRColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'BalanceAsAtCR' in table 'dtDepositRefundBalance' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.BalanceAsAtCRColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property totalamountdue() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.totalamountdueColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'totalamountdue' in table 'dtDepositRefundBalance' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.totalamountdueColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property totalamountpaidtodate() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.totalamountpaidtodateColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'totalamountpaidtodate' in table 'dtDepositRefundBalance' is DB"& _ 
                "Null.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.totalamountpaidtodateColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property totaldebit() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.totaldebitColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'totaldebit' in table 'dtDepositRefundBalance' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.totaldebitColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property totalcredit() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.totalcreditColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'totalcredit' in table 'dtDepositRefundBalance' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.totalcreditColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property LastDate() As String
      Get
        Try 
          Return CType(Me(Me.tabledtDepositRefundBalance.LastDateColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'LastDate' in table 'dtDepositRefundBalance' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDepositRefundBalance.LastDateColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsBalanceForwardDBNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.BalanceForwardDBColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetBalanceForwardDBNull()
      Me(Me.tabledtDepositRefundBalance.BalanceForwardDBColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsBalanceForwardCRNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.BalanceForwardCRColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetBalanceForwardCRNull()
      Me(Me.tabledtDepositRefundBalance.BalanceForwardCRColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsBalanceAsAtDBNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.BalanceAsAtDBColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetBalanceAsAtDBNull()
      Me(Me.tabledtDepositRefundBalance.BalanceAsAtDBColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsBalanceAsAtCRNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.BalanceAsAtCRColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetBalanceAsAtCRNull()
      Me(Me.tabledtDepositRefundBalance.BalanceAsAtCRColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IstotalamountdueNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.totalamountdueColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SettotalamountdueNull()
      Me(Me.tabledtDepositRefundBalance.totalamountdueColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IstotalamountpaidtodateNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.totalamountpaidtodateColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SettotalamountpaidtodateNull()
      Me(Me.tabledtDepositRefundBalance.totalamountpaidtodateColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IstotaldebitNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.totaldebitColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SettotaldebitNull()
      Me(Me.tabledtDepositRefundBalance.totaldebitColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IstotalcreditNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.totalcreditColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SettotalcreditNull()
      Me(Me.tabledtDepositRefundBalance.totalcreditColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsLastDateNull() As Boolean
      Return Me.IsNull(Me.tabledtDepositRefundBalance.LastDateColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetLastDateNull()
      Me(Me.tabledtDepositRefundBalance.LastDateColumn) = Global.System.Convert.DBNull
    End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class dtDateofIssueRow
    Inherits Global.System.Data.DataRow
    
    Private tabledtDateofIssue As dtDateofIssueDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tabledtDateofIssue = CType(Me.Table,dtDateofIssueDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property dateofissue() As Date
      Get
        Try 
          Return CType(Me(Me.tabledtDateofIssue.dateofissueColumn),Date)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'dateofissue' in table 'dtDateofIssue' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtDateofIssue.dateofissueColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsdateofissueNull() As Boolean
      Return Me.IsNull(Me.tabledtDateofIssue.dateofissueColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetdateofissueNull()
      Me(Me.tabledtDateofIssue.dateofissueColumn) = Global.System.Convert.DBNull
    End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class dtCustomerSalesRow
    Inherits Global.System.Data.DataRow
    
    Private tabledtCustomerSales As dtCustomerSalesDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tabledtCustomerSales = CType(Me.Table,dtCustomerSalesDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property clientname() As String
      Get
        Try 
          Return CType(Me(Me.tabledtCustomerSales.clientnameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'clientname' in table 'dtCustomerSales' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtCustomerSales.clientnameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property carnumber() As String
      Get
        Try 
          Return CType(Me(Me.tabledtCustomerSales.carnumberColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'carnumber' in table 'dtCustomerSales' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtCustomerSales.carnumberColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property saledate() As Date
      Get
        Try 
          Return CType(Me(Me.tabledtCustomerSales.saledateColumn),Date)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'saledate' in table 'dtCustomerSales' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtCustomerSales.saledateColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property saleamount() As Decimal
      Get
        Try 
          Return CType(Me(Me.tabledtCustomerSales.saleamountColumn),Decimal)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'saleamount' in table 'dtCustomerSales' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtCustomerSales.saleamountColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsclientnameNull() As Boolean
      Return Me.IsNull(Me.tabledtCustomerSales.clientnameColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetclientnameNull()
      Me(Me.tabledtCustomerSales.clientnameColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IscarnumberNull() As Boolean
      Return Me.IsNull(Me.tabledtCustomerSales.carnumberColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetcarnumberNull()
      Me(Me.tabledtCustomerSales.carnumberColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IssaledateNull() As Boolean
      Return Me.IsNull(Me.tabledtCustomerSales.saledateColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetsaledateNull()
      Me(Me.tabledtCustomerSales.saledateColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IssaleamountNull() As Boolean
      Return Me.IsNull(Me.tabledtCustomerSales.saleamountColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetsaleamountNull()
      Me(Me.tabledtCustomerSales.saleamountColumn) = Global.System.Convert.DBNull
    End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class dtContainerContents1Row
    Inherits Global.System.Data.DataRow
    
    Private tabledtContainerContents1 As dtContainerContents1DataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tabledtContainerContents1 = CType(Me.Table,dtContainerContents1DataTable)
    End Sub
    
  End Class
  
End Class
