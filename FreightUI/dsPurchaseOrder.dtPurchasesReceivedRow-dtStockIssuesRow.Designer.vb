Option Strict Off
Option Explicit On

Partial Public Class dsPurchaseOrder
  Inherits Global.System.Data.DataSet
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class dtPurchasesReceivedRow
    Inherits Global.System.Data.DataRow
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property SupplierName() As String
      Get
        Try 
          Return CType(Me(Me.tabledtPurchasesReceived.SupplierNameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'SupplierName' in table 'dtPurchasesReceived' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtPurchasesReceived.SupplierNameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property TransactionDate() As Date
      Get
        Try 
          Return CType(Me(Me.tabledtPurchasesReceived.TransactionDateColumn),Date)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'TransactionDate' in table 'dtPurchasesReceived' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtPurchasesReceived.TransactionDateColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Orderinvoicenumber() As String
      Get
        Try 
          Return CType(Me(Me.tabledtPurchasesReceived.OrderinvoicenumberColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Orderinvoicenumber' in table 'dtPurchasesReceived' is DBNul"& _ 
                  "l.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtPurchasesReceived.OrderinvoicenumberColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property ItemCategoryName() As String
      Get
        Try 
          Return CType(Me(Me.tabledtPurchasesReceived.ItemCategoryNameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCategoryName' in table 'dtPurchasesReceived' is DBNu"& _ 
                  "ll.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtPurchasesReceived.ItemCategoryNameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property WaybillNo() As String
      Get
        Try 
          Return CType(Me(Me.tabledtPurchasesReceived.WaybillNoColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'WaybillNo' in table 'dtPurchasesReceived' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtPurchasesReceived.WaybillNoColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IschargenameNull() As Boolean
      Return Me.IsNull(Me.tabledtPurchasesReceived.chargenameColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetchargenameNull()
      Me(Me.tabledtPurchasesReceived.chargenameColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsOrderQtyNull() As Boolean
      Return Me.IsNull(Me.tabledtPurchasesReceived.OrderQtyColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetOrderQtyNull()
      Me(Me.tabledtPurchasesReceived.OrderQtyColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsSupplierNameNull() As Boolean
      Return Me.IsNull(Me.tabledtPurchasesReceived.SupplierNameColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetSupplierNameNull()
      Me(Me.tabledtPurchasesReceived.SupplierNameColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsTransactionDateNull() As Boolean
      Return Me.IsNull(Me.tabledtPurchasesReceived.TransactionDateColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetTransactionDateNull()
      Me(Me.tabledtPurchasesReceived.TransactionDateColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsOrderinvoicenumberNull() As Boolean
      Return Me.IsNull(Me.tabledtPurchasesReceived.OrderinvoicenumberColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetOrderinvoicenumberNull()
      Me(Me.tabledtPurchasesReceived.OrderinvoicenumberColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsItemCategoryNameNull() As Boolean
      Return Me.IsNull(Me.tabledtPurchasesReceived.ItemCategoryNameColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetItemCategoryNameNull()
      Me(Me.tabledtPurchasesReceived.ItemCategoryNameColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsWaybillNoNull() As Boolean
      Return Me.IsNull(Me.tabledtPurchasesReceived.WaybillNoColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetWaybillNoNull()
      Me(Me.tabledtPurchasesReceived.WaybillNoColumn) = Global.System.Convert.DBNull
    End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Public Class dtReportTitleRow
    Inherits Global.System.Data.DataRow
    
    Private tabledtReportTitle As dtReportTitleDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tabledtReportTitle = CType(Me.Table,dtReportTitleDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Header() As String
      Get
        Try 
          Return CType(Me(Me.tabledtReportTitle.HeaderColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Header' in table 'dtReportTitle' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtReportTitle.HeaderColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsHeaderNull() As Boolean
      Return Me.IsNull(Me.tabledtReportTitle.HeaderColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetHeaderNull()
      Me(Me.tabledtReportTitle.HeaderColumn) = Global.System.Convert.DBNull
    End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Public Class dtItemMovementRow
    Inherits Global.System.Data.DataRow
    
    Private tabledtItemMovement As dtItemMovementDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tabledtItemMovement = CType(Me.Table,dtItemMovementDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Datepaid() As Date
      Get
        Try 
          Return CType(Me(Me.tabledtItemMovement.DatepaidColumn),Date)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Datepaid' in table 'dtItemMovement' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtItemMovement.DatepaidColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property ItemName() As String
      Get
        Try 
          Return CType(Me(Me.tabledtItemMovement.ItemNameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'ItemName' in table 'dtItemMovement' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtItemMovement.ItemNameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Entity() As String
      Get
        Try 
          Return CType(Me(Me.tabledtItemMovement.EntityColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Entity' in table 'dtItemMovement' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtItemMovement.EntityColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property SRA() As String
      Get
        Try 
          Return CType(Me(Me.tabledtItemMovement.SRAColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'SRA' in table 'dtItemMovement' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtItemMovement.SRAColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Dr() As Integer
      Get
        Try 
          Return CType(Me(Me.tabledtItemMovement.DrColumn),Integer)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Dr' in table 'dtItemMovement' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtItemMovement.DrColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Cr() As Integer
      Get
        Try 
          Return CType(Me(Me.tabledtItemMovement.CrColumn),Integer)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Cr' in table 'dtItemMovement' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtItemMovement.CrColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Balance() As Integer
      Get
        Try 
          Return CType(Me(Me.tabledtItemMovement.BalanceColumn),Integer)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'dtItemMovement' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtItemMovement.BalanceColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsDatepaidNull() As Boolean
      Return Me.IsNull(Me.tabledtItemMovement.DatepaidColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetDatepaidNull()
      Me(Me.tabledtItemMovement.DatepaidColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsItemNameNull() As Boolean
      Return Me.IsNull(Me.tabledtItemMovement.ItemNameColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetItemNameNull()
      Me(Me.tabledtItemMovement.ItemNameColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsEntityNull() As Boolean
      Return Me.IsNull(Me.tabledtItemMovement.EntityColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetEntityNull()
      Me(Me.tabledtItemMovement.EntityColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsSRANull() As Boolean
      Return Me.IsNull(Me.tabledtItemMovement.SRAColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetSRANull()
      Me(Me.tabledtItemMovement.SRAColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsDrNull() As Boolean
      Return Me.IsNull(Me.tabledtItemMovement.DrColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetDrNull()
      Me(Me.tabledtItemMovement.DrColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsCrNull() As Boolean
      Return Me.IsNull(Me.tabledtItemMovement.CrColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetCrNull()
      Me(Me.tabledtItemMovement.CrColumn) = Global.System.Convert.DBNull
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Function IsBalanceNull() As Boolean
      Return Me.IsNull(Me.tabledtItemMovement.BalanceColumn)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Sub SetBalanceNull()
      Me(Me.tabledtItemMovement.BalanceColumn) = Global.System.Convert.DBNull
    End Sub
  End Class
  
  '''<summary>
  '''Represents strongly named DataRow class.
  '''</summary>
  Partial Public Class dtStockIssuesRow
    Inherits Global.System.Data.DataRow
    
    Private tabledtStockIssues As dtStockIssuesDataTable
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
      MyBase.New(rb)
      Me.tabledtStockIssues = CType(Me.Table,dtStockIssuesDataTable)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property IssueDate() As Date
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.IssueDateColumn),Date)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'IssueDate' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.IssueDateColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Suppliername() As String
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.SuppliernameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Suppliername' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.SuppliernameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property ItemCategoryName() As String
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.ItemCategoryNameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'ItemCategoryName' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.ItemCategoryNameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property chargename() As String
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.chargenameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'chargename' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.chargenameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Issueamount() As Decimal
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.IssueamountColumn),Decimal)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Issueamount' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.IssueamountColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Quantity() As Integer
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.QuantityColumn),Integer)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.QuantityColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property locationname() As String
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.locationnameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'locationname' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.locationnameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property DistrictName() As String
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.DistrictNameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'DistrictName' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.DistrictNameColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property SIV() As String
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.SIVColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'SIV' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.SIVColumn) = value
      End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Property Deptname() As String
      Get
        Try 
          Return CType(Me(Me.tabledtStockIssues.DeptnameColumn),String)
        Catch e As Global.System.InvalidCastException
          Throw New Global.System.Data.StrongTypingException("The value for column 'Deptname' in table 'dtStockIssues' is DBNull.", e)
        End Try
      End Get
      Set
        Me(Me.tabledtStockIssues.DeptnameColumn) = value
      End Set
    End Property
  End Class
  
End Class
