' Holds one application user's login details, linked employee and company, and a long set of
' Boolean access rights, and carries the database operations for those users. Each database method
' except LoginUser follows one pattern: it calls connect() (XMLAppConnect() in adduserDatabase),
' points a new MySqlCommand at _cn, and runs a stored procedure or SQL text with values taken from
' this instance's properties. It then shows any exception in a message box and closes the
' command's connection in Finally. The read methods turn each row into a new User through the
' positional constructor, so every one of them depends on that constructor's parameter order.
' LoginUser alone opens and disposes its own MySqlConnection built from GetConnectionString().
Imports System.Globalization
Imports MySql.Data.MySqlClient

''' <summary>
''' Marked serializable, so serializing an instance also serializes the employee and company objects
''' and the TextInfo field it holds; those types must be serializable as well or serialization
''' throws.
''' </summary>
<Serializable()> Public Class User


    ''' <summary>
    ''' Identity and linkage state. Each Boolean field below backs one access-right property with
    ''' the same name apart from letter case, and all of them are sent as stored-procedure
    ''' parameters by addUserAndRights and EditUserAndRights.
    ''' </summary>
    Private _userid As Integer
    Private _username As String
    Private _password As String
    Private _name As String
    Private _employee As employee
    Private _usergroup As String
    Private _company As company
    Private _IPNumber As String
    Private _Consolidation As Boolean
    Private _Import As Boolean
    Private _Export As Boolean
    Private _Freight As Boolean
    Private _Transport As Boolean
    Private _Warehousing As Boolean
    Private _Hr As Boolean
    Private _Approver As Boolean
    Private _Authorizer As Boolean
    Private _AccountingApprover As Boolean
    Private _AccountingAuthorizer As Boolean
    Private _Accounts As Boolean
    Private _Operations As Boolean
    Private _payroll As Boolean
    Private _PettyCash As Boolean
    Private _Admin As Boolean
    Private _DeptHead As Boolean
    Private _AsstDeptHead As Boolean
    Private _Marketing As Boolean
    Private _GM As Boolean
    Private _MD As Boolean
    ''' <summary>
    ''' The constructor assigns every one of these through its property, so these False initializers
    ''' never survive construction; for example pDocument defaults to True and overwrites _Document.
    ''' </summary>
    Private _Stevedore As Boolean = False
    Private _containerDeposits As Boolean = False
    Private _RFB As Boolean = False
    Private _Document As Boolean = False
    Private _BLEntry As Boolean = False
    Private _Documentation As Boolean = False
    Private _Declaration As Boolean = False
    Private _ThirdPartyTransport As Boolean = False
    Private _HRAuthorizer As Boolean = False
    Private _POApprover As Boolean = False
    Private _PurchaseOrder As Boolean = False


    ''' <summary>
    ''' adduser1 and addUserAndRights read Employee.employeeid, so this must be set before either is
    ''' called. selectuserID and selectUserIPAddress leave it Nothing.
    ''' </summary>
    Property Employee As employee
        Get
            Return Me._employee
        End Get
        Set(value As employee)
            Me._employee = value
        End Set
    End Property


    ''' <summary>
    ''' Sent as puserid by resetuserpassword, edituser, EditUserAndRights and deleteuser. The add
    ''' methods do not send it. Rows from selectUserIPAddress and the fallback User from loginuser1
    ''' carry 0 here.
    ''' </summary>
    Public Property userid() As Integer
        Get
            Return _userid
        End Get
        Set(ByVal Value As Integer)
            _userid = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent as pIPAddress by adduserip and filled from the IPAddress column by selectUserIPAddress;
    ''' the other read methods leave it empty.
    ''' </summary>
    Property IPNumber() As String
        Get
            Return _IPNumber
        End Get
        Set(value As String)
            _IPNumber = value
        End Set
    End Property

    ''' <summary>
    ''' adduser1 and addUserAndRights lowercase this before sending it. edituser, EditUserAndRights,
    ''' adduserDatabase and selectuserID send it exactly as set.
    ''' </summary>
    Public Property UserName() As String
        Get
            Return _username
        End Get
        Set(ByVal Value As String)
            _username = Value
        End Set
    End Property

    ''' <summary>
    ''' Sent unchanged by adduser1, addUserAndRights and resetuserpassword. searchuser, selectusers,
    ''' loginuser1 and LoginUser fill it from the password column, while selectuserID,
    ''' selectUserIPAddress and selectEmployeeUsers leave it empty.
    ''' </summary>
    Public Property Password() As String
        Get
            Return _password
        End Get
        Set(ByVal Value As String)
            _password = Value
        End Set
    End Property

    ''' <summary>
    ''' Title-cased before sending by adduser1 and addUserAndRights but sent as set by edituser and
    ''' EditUserAndRights. It is also the key that adduserip, DeleteUserip and selectUserIPAddress
    ''' send as pname or pName.
    ''' </summary>
    Public Property name() As String
        Get
            Return _name
        End Get
        Set(ByVal Value As String)
            _name = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept as a String. It is sent as pusergroupid by the add methods and as pusergroup by the
    ''' edit methods.
    ''' </summary>
    Public Property usergroup() As String
        Get
            Return _usergroup
        End Get
        Set(ByVal Value As String)
            _usergroup = Value
        End Set
    End Property

    Public Property company() As company
        Get
            Return _company
        End Get
        Set(ByVal Value As company)
            _company = Value
        End Set
    End Property

    ''' <summary>
    ''' Consolidation, Import, Export, Freight, Transport and Warehousing default to True in the
    ''' constructor, unlike most other rights, so a User built without arguments has these six set.
    ''' </summary>
    Public Property Consolidation() As Boolean
        Get
            Return _Consolidation
        End Get
        Set(ByVal Value As Boolean)
            _Consolidation = Value
        End Set
    End Property

    Public Property Import() As Boolean
        Get
            Return _Import
        End Get
        Set(ByVal Value As Boolean)
            _Import = Value
        End Set
    End Property

    Public Property Export() As Boolean
        Get
            Return _Export
        End Get
        Set(ByVal Value As Boolean)
            _Export = Value
        End Set
    End Property

    Public Property Freight() As Boolean
        Get
            Return _Freight
        End Get
        Set(ByVal Value As Boolean)
            _Freight = Value
        End Set
    End Property

    Public Property Transport() As Boolean
        Get
            Return _Transport
        End Get
        Set(ByVal Value As Boolean)
            _Transport = Value
        End Set
    End Property

    Public Property Warehousing() As Boolean
        Get
            Return _Warehousing
        End Get
        Set(ByVal Value As Boolean)
            _Warehousing = Value
        End Set
    End Property


    Public Property Hr() As Boolean
        Get
            Return _Hr
        End Get
        Set(ByVal Value As Boolean)
            _Hr = Value
        End Set
    End Property

    Public Property Approver() As Boolean
        Get
            Return _Approver
        End Get
        Set(ByVal Value As Boolean)
            _Approver = Value
        End Set
    End Property

    Public Property Authorizer() As Boolean
        Get
            Return _Authorizer
        End Get
        Set(ByVal Value As Boolean)
            _Authorizer = Value
        End Set
    End Property

    Public Property Accounts() As Boolean
        Get
            Return _Accounts
        End Get
        Set(ByVal Value As Boolean)
            _Accounts = Value
        End Set
    End Property

    Public Property Operations() As Boolean
        Get
            Return _Operations
        End Get
        Set(ByVal Value As Boolean)
            _Operations = Value
        End Set
    End Property

    Public Property Payroll() As Boolean
        Get
            Return _payroll
        End Get
        Set(ByVal Value As Boolean)
            _payroll = Value
        End Set
    End Property

    Public Property PettyCash() As Boolean
        Get
            Return _PettyCash
        End Get
        Set(ByVal Value As Boolean)
            _PettyCash = Value
        End Set
    End Property

    Public Property Admin() As Boolean
        Get
            Return _Admin
        End Get
        Set(ByVal Value As Boolean)
            _Admin = Value
        End Set
    End Property

    Public Property AccountingApprover() As Boolean
        Get
            Return _AccountingApprover
        End Get
        Set(ByVal Value As Boolean)
            _AccountingApprover = Value
        End Set
    End Property

    Public Property AccountingAuthorizer() As Boolean
        Get
            Return _AccountingAuthorizer
        End Get
        Set(ByVal Value As Boolean)
            _AccountingAuthorizer = Value
        End Set
    End Property

    Public Property DeptHead() As Boolean
        Get
            Return _DeptHead
        End Get
        Set(ByVal Value As Boolean)
            _DeptHead = Value
        End Set
    End Property

    Public Property Marketing() As Boolean
        Get
            Return _Marketing
        End Get
        Set(ByVal Value As Boolean)
            _Marketing = Value
        End Set
    End Property

    Public Property GM() As Boolean
        Get
            Return _GM
        End Get
        Set(ByVal Value As Boolean)
            _GM = Value
        End Set
    End Property

    Public Property MD() As Boolean
        Get
            Return _MD
        End Get
        Set(ByVal Value As Boolean)
            _MD = Value
        End Set
    End Property

    Public Property AsstDeptHead() As Boolean
        Get
            Return _AsstDeptHead
        End Get
        Set(ByVal Value As Boolean)
            _AsstDeptHead = Value
        End Set
    End Property

    Public Property Stevedore() As Boolean
        Get
            Return _Stevedore
        End Get
        Set(ByVal Value As Boolean)
            _Stevedore = Value
        End Set
    End Property

    Public Property ContainerDeposits() As Boolean
        Get
            Return _containerDeposits
        End Get
        Set(ByVal Value As Boolean)
            _containerDeposits = Value
        End Set
    End Property

    Public Property RFB() As Boolean
        Get
            Return _RFB
        End Get
        Set(ByVal Value As Boolean)
            _RFB = Value
        End Set
    End Property

    ''' <summary>
    ''' Document, BLEntry, Declaration and ThirdPartyTransport also default to True in the
    ''' constructor, while Documentation, declared between them, defaults to False.
    ''' </summary>
    Public Property Document() As Boolean
        Get
            Return _Document
        End Get
        Set(ByVal Value As Boolean)
            _Document = Value
        End Set
    End Property

    Public Property BLEntry() As Boolean
        Get
            Return _BLEntry
        End Get
        Set(ByVal Value As Boolean)
            _BLEntry = Value
        End Set
    End Property


    Public Property Documentation() As Boolean
        Get
            Return _Documentation
        End Get
        Set(ByVal Value As Boolean)
            _Documentation = Value
        End Set
    End Property

    Public Property Declaration() As Boolean
        Get
            Return _Declaration
        End Get
        Set(ByVal Value As Boolean)
            _Declaration = Value
        End Set
    End Property

    Public Property ThirdPartyTransport() As Boolean
        Get
            Return _ThirdPartyTransport
        End Get
        Set(ByVal Value As Boolean)
            _ThirdPartyTransport = Value
        End Set
    End Property

    Public Property HRAuthorizer() As Boolean
        Get
            Return _HRAuthorizer
        End Get
        Set(ByVal value As Boolean)
            _HRAuthorizer = value
        End Set
    End Property

    Property POApprover As Boolean
        Get
            Return _POApprover
        End Get
        Set(value As Boolean)
            _POApprover = value
        End Set
    End Property

    Property PurchaseOrder As Boolean
        Get
            Return _PurchaseOrder
        End Get
        Set(value As Boolean)
            _PurchaseOrder = value
        End Set
    End Property

    ''' <summary>
    ''' Auto-implemented rights with no explicit backing field. Only addUserAndRights and
    ''' EditUserAndRights send them, and only selectusers and LoginUser read them from a row, so the
    ''' other read methods leave them False. FinanceMgtReport travels as pMgtFinanceRpt and is read
    ''' from column FinanceMgtRpt; CanAddUser travels as pAddUser and is read from AddUser.
    ''' </summary>
    Property FinanceMgtReport As Boolean
    Property AuditTrail As Boolean
    Property HRLimited As Boolean
    Property DeleteBL As Boolean
    Property CanAddUser As Boolean
    Property AccountsPayable As Boolean
    Property AccountsReceivable As Boolean
    Property ChartOfAccounts As Boolean
    Property Estimates As Boolean

    ''' <summary>
    ''' Title-casing helper used by adduser1 and addUserAndRights. It is built from en-US with
    ''' useUserOverride False, so the culture data ignores the machine user's regional settings.
    ''' Inside the constructor, the String parameter with the same name hides this field.
    ''' </summary>
    Dim pname As TextInfo = (New CultureInfo("en-US", False)).TextInfo

    ''' <summary>
    ''' Every parameter is optional, and the read methods call this constructor positionally, so the
    ''' parameter order works as a contract. Inserting or moving a parameter shifts every positional
    ''' argument in searchuser, selectuserID, selectUserIPAddress, selectEmployeeUsers, loginuser1,
    ''' selectusers and LoginUser. Defaults: strings empty, userid 0, Employee Nothing.
    ''' Consolidation through Warehousing, plus Document, BLEntry, Declaration and
    ''' ThirdPartyTransport, default to True; every other right defaults to False. The company
    ''' property is not among the parameters.
    ''' </summary>
    Public Sub New(Optional ByVal puserid As Integer = 0, Optional ByVal pname As String = "", Optional ByVal pusername As String = "", Optional ByVal ppassword As String = "", Optional ByVal pusergroup As String = "",
                   Optional ByVal pEmployee As employee = Nothing, Optional ByVal pIPNumber As String = "",
                   Optional ByVal pConsolidation As Boolean = True, Optional ByVal pImport As Boolean = True,
                   Optional ByVal pExport As Boolean = True, Optional ByVal pFreight As Boolean = True,
                   Optional ByVal pTransport As Boolean = True, Optional ByVal pWarehousing As Boolean = True,
                   Optional ByVal pHr As Boolean = False, Optional ByVal pApprover As Boolean = False,
                   Optional ByVal pAuthorizer As Boolean = False, Optional ByVal pAccounts As Boolean = False,
                   Optional ByVal pOperations As Boolean = False, Optional ByVal pPayroll As Boolean = False,
                   Optional ByVal pPettyCAsh As Boolean = False, Optional ByVal pAdmin As Boolean = False,
                   Optional ByVal pAccountingApprover As Boolean = False, Optional ByVal pAccountingAuthorizer As Boolean = False,
                   Optional ByVal pDeptHead As Boolean = False, Optional ByVal pMarketing As Boolean = False, Optional ByVal pGM As Boolean = False,
                   Optional ByVal pMD As Boolean = False, Optional ByVal pAsstHead As Boolean = False, Optional ByVal pStevedore As Boolean = False,
                   Optional ByVal pContainerDeposits As Boolean = False, Optional ByVal pRFB As Boolean = False, Optional ByVal pDocument As Boolean = True,
                   Optional ByVal pBLEntry As Boolean = True, Optional ByVal pDocumentation As Boolean = False, Optional ByVal pDeclaration As Boolean = True,
                   Optional ByVal pThirdPartyTransport As Boolean = True, Optional ByVal pHRAuthorizer As Boolean = False,
                   Optional ByVal pPurchaseOrder As Boolean = False, Optional ByVal pPOApprover As Boolean = False,
                   Optional ByVal pFinanceMgtReport As Boolean = False, Optional ByVal pAuditTrail As Boolean = False,
                   Optional ByVal pHRLimited As Boolean = False, Optional ByVal pDeleteBL As Boolean = False,
                   Optional ByVal pCanAddUser As Boolean = False, Optional ByVal pAccountsReceivable As Boolean = False, Optional ByVal pAccountsPayable As Boolean = False,
                   Optional ByVal pChartOfAccounts As Boolean = False, Optional ByVal pEstimates As Boolean = False)
        ' Each assignment goes through a property whose setter only stores the value, so the order
        ' of these lines has no effect.
        Me.AuditTrail = pAuditTrail
        Me.HRLimited = pHRLimited
        Me.userid = puserid
        Me.ContainerDeposits = pContainerDeposits
        Me.UserName = pusername
        Me.Password = ppassword
        ' Here pname is the String parameter, not the TextInfo field, because the parameter hides
        ' the field inside this constructor.
        Me.name = pname
        Me.usergroup = pusergroup
        Me.Employee = pEmployee
        Me.IPNumber = pIPNumber
        Me.Consolidation = pConsolidation
        Me.Import = pImport
        Me.Export = pExport
        Me.Freight = pFreight
        Me.Warehousing = pWarehousing
        Me.Transport = pTransport
        Me.Hr = pHr
        Me.Approver = pApprover
        Me.Authorizer = pAuthorizer
        Me.Operations = pOperations
        Me.Accounts = pAccounts
        Me.Payroll = pPayroll
        Me.PettyCash = pPettyCAsh
        Me.Admin = pAdmin
        Me.AccountingApprover = pAccountingApprover
        Me.AccountingAuthorizer = pAccountingAuthorizer
        Me.DeptHead = pDeptHead
        Me.Marketing = pMarketing
        Me.GM = pGM
        Me.MD = pMD
        Me.AsstDeptHead = pAsstHead
        Me.Stevedore = pStevedore
        Me.RFB = pRFB
        Me.Document = pDocument
        Me.BLEntry = pBLEntry
        Me.Documentation = pDocumentation
        Me.Declaration = pDeclaration
        Me.ThirdPartyTransport = pThirdPartyTransport
        Me.HRAuthorizer = pHRAuthorizer
        Me.POApprover = pPOApprover
        Me.PurchaseOrder = pPurchaseOrder
        Me.FinanceMgtReport = pFinanceMgtReport
        Me.DeleteBL = pDeleteBL
        Me.CanAddUser = pCanAddUser
        Me.AccountsReceivable = pAccountsReceivable
        Me.AccountsPayable = pAccountsPayable
        Me.ChartOfAccounts = pChartOfAccounts
        Me.Estimates = pEstimates
    End Sub

    ''' <summary>
    ''' Inserts a user through the adduser procedure with identity columns only and no rights.
    ''' Returns True once ExecuteNonQuery completes and False when anything throws. If connect()
    ''' returns False, control reaches End Function without a Return, which yields the Boolean
    ''' default False with no message shown.
    ''' </summary>
    Function adduser1() As Boolean
        Dim _mysqlcmd As New MySqlCommand

        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adduser"
                    ' The TextInfo field title-cases the display name, so "mary ann" is sent as
                    ' "Mary Ann". ToTitleCase leaves words already in all capitals unchanged, so
                    ' "MARY ANN" is sent as it is.
                    .Parameters.AddWithValue("pname", pname.ToTitleCase(name))
                    ' Usernames are stored lowercased by this path, for example "JDoe" is sent as
                    ' "jdoe".
                    .Parameters.AddWithValue("pusername", UserName.ToLower())
                    .Parameters.AddWithValue("ppassword", Password)
                    .Parameters.AddWithValue("pusergroupid", usergroup)
                    ' When Employee is Nothing, reading employeeid throws, and the Catch shows the
                    ' message and returns False.
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The command's connection is _cn, so this closes that shared connection after every
            ' call, and each method calls connect() again before using it. The Nothing check
            ' covers connect() returning False or throwing, when Connection was never assigned.
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Same insert as adduser1, with the same name and username normalization, plus every access
    ''' right, through the addUSerRights procedure. It is the only insert path that stores rights.
    ''' Returns True on success and False on an exception or when connect() returns False.
    ''' </summary>
    Function addUserAndRights() As Boolean
        Dim _mysqlcmd As New MySqlCommand

        Try

            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addUSerRights"
                    .Parameters.AddWithValue("pname", pname.ToTitleCase(name))
                    .Parameters.AddWithValue("pusername", UserName.ToLower())
                    .Parameters.AddWithValue("ppassword", Password)
                    .Parameters.AddWithValue("pusergroupid", usergroup)
                    .Parameters.AddWithValue("pEmployeeID", Employee.employeeid)
                    ' Each right goes under the procedure's parameter name, so these names must
                    ' match the procedure's parameter names; the order of the AddWithValue calls
                    ' follows no particular scheme.
                    .Parameters.AddWithValue("pConsolidation", Consolidation)
                    .Parameters.AddWithValue("pImport", Import)
                    .Parameters.AddWithValue("pExport", Export)
                    .Parameters.AddWithValue("pFreight", Freight)
                    .Parameters.AddWithValue("pTransport", Transport)
                    .Parameters.AddWithValue("pWarehousing", Warehousing)
                    .Parameters.AddWithValue("pAuthorizer", Authorizer)
                    .Parameters.AddWithValue("pApprover", Approver)
                    .Parameters.AddWithValue("pAccountingAuthorizer", AccountingAuthorizer)
                    .Parameters.AddWithValue("pAccountingApprover", AccountingApprover)
                    .Parameters.AddWithValue("pAccounts", Accounts)
                    .Parameters.AddWithValue("pHr", Hr)
                    .Parameters.AddWithValue("pOperations", Operations)
                    .Parameters.AddWithValue("pPayroll", Payroll)
                    .Parameters.AddWithValue("pPettyCash", PettyCash)
                    .Parameters.AddWithValue("pAdmin", Admin)
                    .Parameters.AddWithValue("pDeptHead", DeptHead)
                    .Parameters.AddWithValue("pMarketing", Marketing)
                    .Parameters.AddWithValue("pMD", MD)
                    .Parameters.AddWithValue("pGM", GM)
                    .Parameters.AddWithValue("pAsstDeptHead", AsstDeptHead)
                    .Parameters.AddWithValue("pStevedore", Stevedore)
                    .Parameters.AddWithValue("pContainerDeposits", ContainerDeposits)
                    .Parameters.AddWithValue("pRFB", RFB)
                    .Parameters.AddWithValue("pDocument", Document)
                    .Parameters.AddWithValue("pDocumentation", Documentation)
                    .Parameters.AddWithValue("pDeclaration", Declaration)
                    .Parameters.AddWithValue("pBLEntry", BLEntry)
                    .Parameters.AddWithValue("pThirdPartyTransport", ThirdPartyTransport)
                    .Parameters.AddWithValue("pHRAuthorizer", HRAuthorizer)
                    .Parameters.AddWithValue("pPOApprover", POApprover)
                    .Parameters.AddWithValue("pPurchaseOrder", PurchaseOrder)
                    ' The property name and parameter name differ: FinanceMgtReport is sent as
                    ' pMgtFinanceRpt.
                    .Parameters.AddWithValue("pMgtFinanceRpt", FinanceMgtReport)
                    .Parameters.AddWithValue("pAuditTrail", AuditTrail)
                    .Parameters.AddWithValue("pHRLimited", HRLimited)
                    .Parameters.AddWithValue("pDeleteBL", DeleteBL)
                    ' CanAddUser is sent as pAddUser.
                    .Parameters.AddWithValue("pAddUser", CanAddUser)
                    .Parameters.AddWithValue("pAccountsReceivable", AccountsReceivable)
                    .Parameters.AddWithValue("pAccountsPayable", AccountsPayable)
                    .Parameters.AddWithValue("pChartOfAccounts", ChartOfAccounts)
                    .Parameters.AddWithValue("pEstimates", Estimates)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' The parameter collection is emptied before the command is disposed.
            _mysqlcmd.Parameters.Clear()
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Links a reminder to a person through editreminderusers. The userid parameter hides the
    ''' userid property, so the value passed in goes out as pemployeeid, and none of this instance's
    ''' state is read. Returns True on success and False on an exception or when connect() returns
    ''' False.
    ''' </summary>
    Function addReminderuser(ByVal remId As Integer, ByVal userid As Integer) As Boolean
        Dim _mysqlcmd As New MySqlCommand

        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editreminderusers"
                    .Parameters.AddWithValue("preminderid", remId)
                    .Parameters.AddWithValue("pemployeeid", userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Calls adduserDatabase with the given company id and this user's UserName. It is gated on
    ''' XMLAppConnect() rather than connect(), yet the command still runs on _cn, so _cn must be
    ''' usable whenever XMLAppConnect() returns True. Return values follow the other Boolean
    ''' methods.
    ''' </summary>
    Function adduserDatabase(ByVal companyid As Integer) As Boolean
        Dim _mysqlcmd As New MySqlCommand
        Dim cn As New conn

        Try

            If XMLAppConnect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adduserDatabase"
                    .Parameters.AddWithValue("pCompanyID", companyid)
                    ' UserName is sent as set, without the lowercasing that adduser1 applies.
                    .Parameters.AddWithValue("pUserName", UserName)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Free-text search over users joined to vwemployee. The input is split on spaces and each word
    ''' becomes its own bound parameter; a row matches when any word appears inside username,
    ''' Usergroup or Employeename. Returns a list of User objects carrying the fourteen rights in
    ''' the select list, or Nothing on error or when connect() returns False.
    ''' </summary>
    Function searchuser(ByVal sql As String) As ArrayList
        Dim _mysqlcmd As New MySqlCommand

        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    Dim stro As String = ""
                    Dim op As String = ""
                    Dim search As String = ""

                    ' Every word is tested against each of these columns, so adding a column here
                    ' extends each word's OR group.
                    Dim fields As String() = {"username", "Usergroup", "Employeename"}
                    ' Blank or all-space input becomes a single empty word, whose pattern "%%"
                    ' matches any non-NULL value, so every row with a non-NULL username, Usergroup
                    ' or Employeename is returned. RemoveEmptyEntries drops the empty pieces that
                    ' repeated spaces would otherwise create.
                    Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim wordIndex As Integer = 0
                    ' For the input "ann admin" this loop builds "username like @word0 or
                    ' Usergroup like @word0 or Employeename like @word0) or (username like @word1
                    ' or Usergroup like @word1 or Employeename like @word1". It binds @word0 to
                    ' "%ann%" and @word1 to "%admin%". The "((" and "))" added below close the
                    ' outer groups.
                    For Each word In words
                        ' stro is empty for the first word and ") or (" afterwards, so a separator
                        ' appears only between word groups.
                        search &= stro
                        ' Resetting op keeps each group from starting with " or ".
                        op = ""
                        For Each field In fields
                            search &= op
                            search &= field & " like @word" & wordIndex
                            op = " or "
                        Next
                        ' The word is bound as a parameter value and never concatenated into the
                        ' SQL text, so only the placeholders @word0, @word1 and so on appear in
                        ' the statement. The surrounding % signs turn it into a contains match.
                        .Parameters.AddWithValue("@word" & wordIndex, "%" & word & "%")
                        wordIndex += 1
                        stro = ") or ("

                    Next
                    ' IFNULL gives employeename and the middle and last names a non-NULL value on
                    ' every row before they reach the constructors. The select list ends at Admin,
                    ' which is why the later rights are constants in the constructor call below.
                    search = "SELECT UserId,Username,PASSWORD,fullName,UserGroup,u.employeeID,IFNULL(deptID,0) deptID,IFNULL(employeename,'') employeename,
IFNULL(EmployeeMiddleName,'') EmployeeMiddleName,IFNULL(employeeLastName,'') employeeLastName,Consolidation,IMPORT,Export,Freight,Transport,Warehousing,Authorizer,
Approver,Accounts,Hr,Operations,Payroll,PettyCash,Admin   
FROM users u INNER JOIN vwemployee em ON (u.employeeid = em.employeeid) where ((" & search & "))"
                    .CommandText = search
                    .CommandType = CommandType.Text
                    Dim users As User
                    Dim ulist As New ArrayList
                    Dim myDatareader As MySqlDataReader

                    myDatareader = .ExecuteReader
                    While myDatareader.Read
                        ' Arguments are positional. After the fourteen rights read from the row,
                        ' the constants set AccountingApprover through RFB to False, then Document
                        ' True, BLEntry True, Documentation False, Declaration True and
                        ' ThirdPartyTransport True. HRAuthorizer onward keep their False defaults.
                        ' The employee receives the employeeid, employeeName, employeeLastName and
                        ' employeeMiddleName columns, and every other employee argument is a
                        ' constant.
                        users = New User(myDatareader("userid"), myDatareader("fullname"), myDatareader("username"),
                                         myDatareader("password"), myDatareader("usergroup"),
                                         New employee(myDatareader("employeeid"), myDatareader("employeeName"), "", "", "", "", "", Nothing,
                                                      Nothing, "", myDatareader("employeeLastName"), myDatareader("employeeMiddleName"), "", "", "", "", "", "",
                                                      Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                                                      "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing,
                                                      "", False, False, String.Empty, String.Empty, String.Empty,
                                                                                          String.Empty, String.Empty,
                                                                                          False, False), "",
                                         myDatareader("Consolidation"), myDatareader("Import"), myDatareader("Export"),
                                         myDatareader("Freight"), myDatareader("Transport"), myDatareader("Warehousing"),
                                         myDatareader("Hr"), myDatareader("Approver"), myDatareader("Authorizer"), myDatareader("Accounts"),
                                         myDatareader("Operations"), myDatareader("Payroll"), myDatareader("PettyCash"), myDatareader("Admin"), False, False, False, False, False, False, False, False, False, False, True, True, False, True, True)
                        ulist.Add(users)
                    End While
                    myDatareader.Close()
                    Return ulist
                End With
            End If
        Catch ex As Exception
            ' After the message, control falls to the Return Nothing below, so callers must handle
            ' Nothing as well as an empty list.
            MsgBox(ex.Message)
        Finally
            ' This also runs after the Return inside the With block, so _cn is closed before the
            ' list reaches the caller.
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists every user through the selectusers procedure. All rights are filled from the row,
    ''' including the auto-implemented ones, and the employee gets a dept holding only the deptname
    ''' column. Returns Nothing on error or when connect() returns False.
    ''' </summary>
    Function selectusers() As ArrayList
        Dim _mysqlcmd As New MySqlCommand
        Dim myDatareader As MySqlDataReader

        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectusers"
                    myDatareader = .ExecuteReader
                    Dim users As User
                    Dim ulist As New ArrayList
                    While myDatareader.Read
                        ' Each right column is read by name into the matching positional
                        ' parameter, so the procedure's columns and this argument list must agree.
                        ' PurchaseOrder precedes POApprover here because that is the constructor's
                        ' order, and the FinanceMgtRpt and AddUser columns land in
                        ' FinanceMgtReport and CanAddUser.
                        users = New User(myDatareader("userid"), myDatareader("fullname"), myDatareader("username"),
                                         myDatareader("password"), myDatareader("usergroup"),
                                         New employee(myDatareader("employeeid"), myDatareader("employeeName"), "", "", "", "", "",
                                                      New dept(Nothing, myDatareader("deptname"), Nothing), Nothing,
                                                      "", myDatareader("employeeLastName"), myDatareader("employeeMiddleName"), "", "", "", "", "", "",
                                                      Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                                                      "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing,
                                                      "", False, False, String.Empty, String.Empty, String.Empty,
                                                                                          String.Empty, String.Empty,
                                                                                          False, False),
                                         "", myDatareader("Consolidation"), myDatareader("Import"),
                                         myDatareader("Export"), myDatareader("Freight"), myDatareader("Transport"), myDatareader("Warehousing"),
                                         myDatareader("Hr"), myDatareader("Approver"), myDatareader("Authorizer"),
                                         myDatareader("Accounts"), myDatareader("Operations"), myDatareader("Payroll"),
                                         myDatareader("PettyCash"), myDatareader("Admin"), myDatareader("AccountingApprover"),
                                         myDatareader("AccountingAuthorizer"), myDatareader("DeptHead"), myDatareader("Marketing"), myDatareader("GM"),
                                         myDatareader("MD"), myDatareader("AsstDeptHead"), myDatareader("Stevedore"),
                                         myDatareader("ContainerDeposits"), myDatareader("RFB"), myDatareader("Document"),
                                         myDatareader("BLEntry"), myDatareader("Documentation"), myDatareader("Declaration"), myDatareader("ThirdPartyTransport"),
                                         myDatareader("HRAuthorizer"), myDatareader("PurchaseOrder"), myDatareader("POApprover"), myDatareader("FinanceMgtRpt"), myDatareader("AuditTrail"),
                                         myDatareader("HRLimited"), myDatareader("DeleteBL"), myDatareader("AddUser"), myDatareader("AccountsReceivable"), myDatareader("AccountsPayable"), myDatareader("ChartOfAccounts"), myDatareader("Estimates"))
                        ulist.Add(users)
                    End While
                    myDatareader.Close()
                    Return ulist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Looks up the row whose username equals this instance's UserName and returns a User with that
    ''' row's id, full name, username and group; rights are not read from the row. When no row
    ''' matches, it returns the fresh default User created first, whose userid is 0. Nothing comes
    ''' back only on error or when connect() returns False.
    ''' </summary>
    Function selectuserID() As User
        Dim _mysqlcmd As New MySqlCommand
        Dim myDatareader As MySqlDataReader

        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from users where username = @username"
                    .Parameters.AddWithValue("@username", UserName)
                    myDatareader = .ExecuteReader
                    Dim users As User = New User
                    While myDatareader.Read
                        ' When several rows match, each overwrites the previous one, so the last
                        ' row wins. The double comma leaves Employee at Nothing, Password is
                        ' empty, and the explicit rights equal the constructor defaults:
                        ' Consolidation through Warehousing True, Hr through RFB False, then
                        ' Document and BLEntry True, Documentation False, and Declaration and
                        ' ThirdPartyTransport True.
                        users = New User(myDatareader("userid"), myDatareader("fullname"),
                                         myDatareader("username"), "",
                                         myDatareader("usergroup"),, "",
                                         True, True, True, True, True, True,
                                         False, False, False, False, False, False, False, False, False,
                                         False, False, False, False, False, False, False, False, False,
                                         True, True, False, True, True)
                    End While
                    myDatareader.Close()
                    Return users

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Sends this user's name and IPNumber to adduserip. name, not UserName or userid, is the key
    ''' here, matching DeleteUserip and selectUserIPAddress.
    ''' </summary>
    Function adduserip() As Boolean
        Dim _mysqlcmd As New MySqlCommand
        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adduserip"
                    .Parameters.AddWithValue("pname", name)
                    .Parameters.AddWithValue("pIPAddress", IPNumber)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Calls deleteuserip with name as its only parameter. Returns True on success and False on an
    ''' exception or when connect() returns False.
    ''' </summary>
    Function DeleteUserip() As Boolean
        Dim _mysqlcmd As New MySqlCommand
        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteuserip"
                    .Parameters.AddWithValue("pname", name)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception

            MsgBox(ex.Message)
            Return False
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Lists the rows that selectUserIPAddress returns for this instance's name. Each result is a
    ''' User that carries only a name and an IP address, with every right at its constructor
    ''' default. Returns Nothing on error or when connect() returns False.
    ''' </summary>
    Function selectUserIPAddress() As ArrayList
        Dim _mysqlcmd As New MySqlCommand
        Dim myDatareader As MySqlDataReader

        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectUserIPAddress"
                    .Parameters.AddWithValue("pName", name)
                    myDatareader = .ExecuteReader
                    Dim users As User
                    Dim ulist As New ArrayList
                    While myDatareader.Read
                        ' Nothing for puserid converts to 0. The username column fills the second
                        ' position, which is pname, so results expose it through name rather than
                        ' UserName, and the IPAddress column fills IPNumber.
                        users = New User(Nothing, myDatareader("username"), "", "",
                                         "", Nothing,
                                         myDatareader("IPAddress"), True, True, True, True, True, True,
                                         False, False, False, False, False, False, False, False, False,
                                         False, False, False, False, False, False, False, False, False,
                                         True, True, False, True, True)
                        ulist.Add(users)

                    End While
                    myDatareader.Close()
                    Return ulist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists users with their employee's id and names from selectEmployeeUsers. Password is left
    ''' empty, and every right is a constant equal to its constructor default, so rights on these
    ''' objects do not reflect stored values. Returns Nothing on error or when connect() returns
    ''' False.
    ''' </summary>
    Function selectEmployeeUsers() As ArrayList
        Dim _mysqlcmd As New MySqlCommand
        Dim myDatareader As MySqlDataReader

        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectEmployeeUsers"
                    myDatareader = .ExecuteReader
                    Dim users As User
                    Dim ulist As New ArrayList
                    While myDatareader.Read
                        ' The trailing twelve False values cover HRAuthorizer through Estimates in
                        ' constructor order.
                        users = New User(myDatareader("userid"), myDatareader("fullname"), myDatareader("username"), "", myDatareader("usergroup"),
                                         New employee(myDatareader("EmployeeID"), myDatareader("EmployeeName"), "", "", "", "", "",
                                                      Nothing, Nothing,
                                                      "", myDatareader("EmployeeLastName"), myDatareader("employeeMiddleName"), "", "", "", "", "", "",
                                                      Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                                                      "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing,
                                                      "", False, False, String.Empty, String.Empty, String.Empty,
                                                                                          String.Empty, String.Empty,
                                                                                          False, False),
                                         "", True, True, True, True, True, True,
                                         False, False, False, False, False, False, False, False, False,
                                         False, False, False, False, False, False, False, False, False,
                                         True, True, False, True, True,
                                         False, False, False, False, False, False, False, False, False, False, False, False
                                         )
                        ulist.Add(users)

                    End While
                    myDatareader.Close()
                    Return ulist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
        Return Nothing
    End Function


    ''' <summary>
    ''' Sends userid and the current Password to resetuserpassword, so Password must hold the new
    ''' value before this call. Returns True on success and False on an exception or when connect()
    ''' returns False.
    ''' </summary>
    Function resetuserpassword() As Boolean
        Dim _mysqlcmd As New MySqlCommand
        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "resetuserpassword"
                    .Parameters.AddWithValue("puserid", userid)
                    .Parameters.AddWithValue("ppassword", Password)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Updates the identity fields for userid through edituser and leaves rights untouched. Unlike
    ''' adduser1, name and UserName are sent exactly as set, with no title-casing or lowercasing.
    ''' </summary>
    Function edituser() As Boolean
        Dim _mysqlcmd As New MySqlCommand
        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edituser"
                    .Parameters.AddWithValue("puserid", userid)
                    .Parameters.AddWithValue("pusername", UserName)
                    .Parameters.AddWithValue("pname", name)
                    .Parameters.AddWithValue("pusergroup", usergroup)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Updates the identity fields and every right for userid through edituserRights. It uses the
    ''' same right parameter names as addUserAndRights, including pMgtFinanceRpt and pAddUser, but
    ''' sends no password or employee id and names the group parameter pusergroup. name and UserName
    ''' are sent as set.
    ''' </summary>
    Function EditUserAndRights() As Boolean
        Dim _mysqlcmd As New MySqlCommand

        Try
            If connect() Then

                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edituserRights"
                    .Parameters.AddWithValue("puserid", userid)
                    .Parameters.AddWithValue("pusername", UserName)
                    .Parameters.AddWithValue("pname", name)
                    .Parameters.AddWithValue("pusergroup", usergroup)
                    .Parameters.AddWithValue("pConsolidation", Consolidation)
                    .Parameters.AddWithValue("pImport", Import)
                    .Parameters.AddWithValue("pExport", Export)
                    .Parameters.AddWithValue("pFreight", Freight)
                    .Parameters.AddWithValue("pTransport", Transport)
                    .Parameters.AddWithValue("pWarehousing", Warehousing)
                    .Parameters.AddWithValue("pAuthorizer", Authorizer)
                    .Parameters.AddWithValue("pApprover", Approver)
                    .Parameters.AddWithValue("pAccountingAuthorizer", AccountingAuthorizer)
                    .Parameters.AddWithValue("pAccountingApprover", AccountingApprover)
                    .Parameters.AddWithValue("pAccounts", Accounts)
                    .Parameters.AddWithValue("pHr", Hr)
                    .Parameters.AddWithValue("pOperations", Operations)
                    .Parameters.AddWithValue("pPayroll", Payroll)
                    .Parameters.AddWithValue("pPettyCash", PettyCash)
                    .Parameters.AddWithValue("pAdmin", Admin)
                    .Parameters.AddWithValue("pDeptHead", DeptHead)
                    .Parameters.AddWithValue("pMarketing", Marketing)
                    .Parameters.AddWithValue("pMD", MD)
                    .Parameters.AddWithValue("pGM", GM)
                    .Parameters.AddWithValue("pAsstDeptHead", AsstDeptHead)
                    .Parameters.AddWithValue("pStevedore", Stevedore)
                    .Parameters.AddWithValue("pContainerDeposits", ContainerDeposits)
                    .Parameters.AddWithValue("pRFB", RFB)
                    .Parameters.AddWithValue("pDocument", Document)
                    .Parameters.AddWithValue("pDocumentation", Documentation)
                    .Parameters.AddWithValue("pDeclaration", Declaration)
                    .Parameters.AddWithValue("pBLEntry", BLEntry)
                    .Parameters.AddWithValue("pThirdPartyTransport", ThirdPartyTransport)
                    .Parameters.AddWithValue("pHRAuthorizer", HRAuthorizer)
                    .Parameters.AddWithValue("pPOApprover", POApprover)
                    .Parameters.AddWithValue("pPurchaseOrder", PurchaseOrder)
                    .Parameters.AddWithValue("pMgtFinanceRpt", FinanceMgtReport)
                    .Parameters.AddWithValue("pAuditTrail", AuditTrail)
                    .Parameters.AddWithValue("pHRLimited", HRLimited)
                    .Parameters.AddWithValue("pDeleteBL", DeleteBL)
                    .Parameters.AddWithValue("pAddUser", CanAddUser)
                    .Parameters.AddWithValue("pAccountsReceivable", AccountsReceivable)
                    .Parameters.AddWithValue("pAccountsPayable", AccountsPayable)
                    .Parameters.AddWithValue("pChartOfAccounts", ChartOfAccounts)
                    .Parameters.AddWithValue("pEstimates", Estimates)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Returns an Integer rather than a Boolean: 1 after the deleteuser procedure runs and 0 when
    ''' it throws. It also returns 0, the Integer default, when connect() returns False, because
    ''' control then reaches End Function without a Return.
    ''' </summary>
    Function deleteuser() As Integer
        Dim _mysqlcmd As New MySqlCommand
        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteuser"
                    .Parameters.AddWithValue("puserid", userid)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbExclamation, "")
            Return 0
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
    End Function

    ''' <summary>
    ''' Looks up a login by username through the loginuser procedure on _cn and returns the first
    ''' row as a User with its password column and an employee id. The rights are constants equal to
    ''' the constructor defaults, not row values. It never returns Nothing: no row, a failed
    ''' connect() and an error all end at the default User at the bottom.
    ''' </summary>
    Function loginuser1(ByVal vusername As String) As User
        Dim _mysqlcmd As New MySqlCommand
        Try
            If connect() Then
                With _mysqlcmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "loginuser"
                    .Parameters.AddWithValue("pusername", vusername)
                    Dim myDatareader As MySqlDataReader
                    Dim userlogin As User
                    myDatareader = .ExecuteReader
                    While myDatareader.Read
                        ' The employee id is read by ordinal 1, the second column of the
                        ' procedure's result, rather than by name, so reordering the procedure's
                        ' columns changes what lands in the employee.
                        userlogin = New User(myDatareader("userid"), myDatareader("fullname"), myDatareader("username"),
                                             myDatareader("password"), myDatareader("usergroup"),
                                             New employee(myDatareader(1), "", "", "", "", "", "",
                                                          Nothing, Nothing, "", "", "", "", "", "", "", "", "", Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing, "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing, "", False, False, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty, False, False),
                                             "", True, True, True, True, True, True,
                                             False, False, False, False, False, False, False, False, False,
                                             False, False, False, False, False, False, False, False, False,
                                             True, True, False, True, True,
                                             False, False, False, False, False, False, False, False, False, False, False, False)
                        ' Returning inside the loop takes only the first row, and Finally still
                        ' runs and closes _cn.
                        Return userlogin

                    End While
                    myDatareader.Close()
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Something went wrong")
        Finally
            If _mysqlcmd.Connection IsNot Nothing Then _mysqlcmd.Connection.Close()
            _mysqlcmd.Dispose()
        End Try
        ' Reached when no row came back, after an error, or when connect() returned False. userid
        ' is 0 and every string is empty, so callers detect failure by userid rather than by
        ' Nothing.
        Return New User(Nothing, "", "", "", "", Nothing, "", True, True, True, True, True, True,
                        False, False, False, False, False, False, False, False, False,
                        False, False, False, False, False, False, False, False, False,
                        True, True, False, True, True,
                        False, False, False, False, False, False, False, False, False, False, False, False)
    End Function

    ''' <summary>
    ''' Same lookup as loginuser1 but fully populated. Every right comes from the row, and so do the
    ''' employee's names, email, department id and name, and the ReleaseClerk and DeliveryClerk
    ''' values. The nested Using blocks close the reader, command and connection in that order, even
    ''' when an exception leaves them. Returns Nothing when no row matches or on error.
    ''' </summary>
    Function LoginUser(ByVal vusername As String) As User
        Dim foundUser As User = Nothing
        ' Each call opens a fresh connection from this string and never opens or closes _cn.
        Dim connstring As String = GetConnectionString()
        Try

            Using conn As New MySqlConnection(connstring)
                conn.Open()

                Using cmd As New MySqlCommand("loginuser", conn)
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.Parameters.AddWithValue("pusername", vusername)

                    Using myDatareader As MySqlDataReader = cmd.ExecuteReader
                        While myDatareader.Read
                            ' When the procedure returns several rows, each replaces foundUser, so
                            ' the last row wins. A NULL in a column bound to a Boolean parameter
                            ' makes the implicit conversion throw, which ends in the Catch and
                            ' returns Nothing.
                            foundUser = New User(myDatareader("userid"), myDatareader("fullname"), myDatareader("username"), myDatareader("password"), myDatareader("usergroup"),
                                             New employee(myDatareader("employeeID"), myDatareader("employeeName"), "", "", myDatareader("employeeemail"), "", "",
                                                          New dept(myDatareader("DeptID"), myDatareader("DeptName"), Nothing), Nothing,
                                                          "", myDatareader("employeeLastName"), myDatareader("employeeMiddleName"), "", "", "", "", "", "",
                                                          Date.MinValue, Date.MinValue, Nothing, Nothing, Nothing, Nothing, Nothing, Date.MinValue, Nothing, Nothing,
                                                          "", "ON DUTY", Nothing, Date.MinValue, "", Date.MinValue, Nothing, "", Nothing,
                                                          "", False, False, String.Empty, String.Empty, String.Empty, String.Empty, String.Empty,
                                                          myDatareader("ReleaseClerk"), myDatareader("DeliveryClerk")),
                                             "", myDatareader("Consolidation"), myDatareader("Import"), myDatareader("Export"), myDatareader("Freight"), myDatareader("Transport"), myDatareader("Warehousing"), myDatareader("Hr"), myDatareader("Approver"), myDatareader("Authorizer"), myDatareader("Accounts"), myDatareader("Operations"), myDatareader("Payroll"), myDatareader("PettyCash"), myDatareader("Admin"), myDatareader("AccountingApprover"), myDatareader("AccountingAuthorizer"), myDatareader("DeptHead"), myDatareader("Marketing"), myDatareader("GM"), myDatareader("MD"), myDatareader("AsstDeptHead"), myDatareader("Stevedore"), myDatareader("ContainerDeposits"), myDatareader("RFB"), myDatareader("Document"), myDatareader("BLEntry"), myDatareader("Documentation"), myDatareader("Declaration"), myDatareader("ThirdPartyTransport"), myDatareader("HRAuthorizer"), myDatareader("PurchaseOrder"), myDatareader("POApprover"), myDatareader("FinanceMgtRpt"), myDatareader("AuditTrail"), myDatareader("HRLimited"), myDatareader("DeleteBL"), myDatareader("AddUser"), myDatareader("AccountsReceivable"), myDatareader("AccountsPayable"), myDatareader("ChartOfAccounts"), myDatareader("Estimates"))
                        End While
                    End Using
                End Using
            End Using

            ' By this point the Using blocks have closed the connection, and foundUser is still
            ' Nothing if the reader produced no rows.
            Return foundUser

        Catch ex As Exception
            MsgBox(ex.Message, vbInformation, "Something went wrong")
            Return Nothing
        End Try
    End Function


End Class
