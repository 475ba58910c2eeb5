Imports MySql.Data.MySqlClient
''' <summary>
''' One item (sub-ledger line) of a ledger account, with its balance. account inherits it, so it
''' must stay serializable and keep a constructor that takes no arguments.
''' </summary>
<Serializable()>
Public Class accountItem
    Private _accountItemId As Integer
    Private _accountItemName As String
    Private _accountItemType As String
    Private _accountItemBalance As Decimal
    Private _account As account
    Private _accountItemDescription As String

    Public Property AccountItemId() As Integer
        Get
            Return _accountItemId
        End Get
        Set(ByVal value As Integer)
            _accountItemId = value
        End Set
    End Property
    Public Property AccountItemName() As String
        Get
            Return _accountItemName
        End Get
        Set(ByVal value As String)
            _accountItemName = value
        End Set
    End Property
    Public Property AccountItemType() As String
        Get
            Return _accountItemType
        End Get
        Set(ByVal value As String)
            _accountItemType = value
        End Set
    End Property
    Public Property AccountItemBalance() As Decimal
        Get
            Return _accountItemBalance
        End Get
        Set(ByVal value As Decimal)
            _accountItemBalance = value
        End Set
    End Property
    Public Property Account() As account
        Get
            Return _account
        End Get
        Set(ByVal value As account)
            _account = value
        End Set
    End Property
    Public Property AccountItemDescription() As String
        Get
            Return _accountItemDescription
        End Get
        Set(ByVal value As String)
            _accountItemDescription = value
        End Set
    End Property

    ''' <summary>
    ''' Combo text "type : account : item", e.g. "Asset : Bank : Checking". Without an account only
    ''' the item name is shown.
    ''' </summary>
    Public ReadOnly Property AccountCombo() As String
        Get
            If _account Is Nothing Then Return _accountItemName
            Return _account.accountType & " : " & _account.accountName & " : " & _accountItemName
        End Get
    End Property
    ''' <summary>
    ''' Combo text of the liability list: "account : item".
    ''' </summary>
    Public ReadOnly Property LiabilityCombo() As String
        Get
            If _account Is Nothing Then Return _accountItemName
            Return _account.accountName & " : " & _accountItemName
        End Get
    End Property

    ''' <summary>
    ''' Every argument is optional, so New accountItem() gives id 0, empty strings, a zero balance
    ''' and no account.
    ''' </summary>
    Public Sub New(Optional ByVal pAccountItemId As Integer = 0, Optional ByVal pAccountItemName As String = "",
                   Optional ByVal pAccountItemType As String = "", Optional ByVal pAccountItemBalance As Decimal = 0D,
                   Optional ByVal pAccount As account = Nothing, Optional ByVal pAccountItemDescription As String = "")
        _accountItemId = pAccountItemId
        _accountItemName = pAccountItemName
        _accountItemType = pAccountItemType
        _accountItemBalance = pAccountItemBalance
        _account = pAccount
        _accountItemDescription = pAccountItemDescription
    End Sub

    ''' <summary>
    ''' Reads the cash item of one currency through SelectCashBalance. The result carries the
    ''' accountItemId and the balance; a zeroed item comes back when there is no row and Nothing on
    ''' failure.
    ''' </summary>
    Public Function selectcashbalance(ByVal curId As Integer) As accountItem
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectCashBalance"
                    .Parameters.AddWithValue("pCurrencyId", curId)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim cash As New accountItem(0, "", "", 0, Nothing, "")
                    While dr.Read
                        cash = New accountItem(dr.Item("accountItemId"), "", "", dr.Item("cashbalance"), Nothing, "")
                    End While
                    dr.Close()
                    Return cash
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads the petty cash item of the local currency (id 1) through SelectPettyCashBalance.
    ''' Nothing comes back on failure.
    ''' </summary>
    Public Function selectpettycash() As accountItem
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPettyCashBalance"
                    .Parameters.AddWithValue("pCurrencyId", 1)
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim cash As New accountItem(0, "", "", 0, Nothing, "")
                    While dr.Read
                        cash = New accountItem(dr.Item("accountItemId"), "", "", dr.Item("cashbalance"), Nothing, "")
                    End While
                    dr.Close()
                    Return cash
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' The liability account items, as account.SelectLiabilityAccount lists them.
    ''' </summary>
    Public Function SelectLiabilityAccounts() As ArrayList
        Return New account().SelectLiabilityAccount()
    End Function
End Class
