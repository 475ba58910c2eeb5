' Carries one bank transaction's amount, bank, date, cheque number, id and recipient, and hands
' them to MySQL stored procedures that add, read, edit and delete bank balances and manage petty
' cash currency. Every data method follows the same path: call connect(), bind the instance's
' single MySqlCommand to _cn, name the stored procedure, clear and refill its parameters from the
' properties and the method's arguments, execute, then close the connection in Finally. The
' properties a method reads must be set before it is called. Failure shows up as False, Nothing or
' 0, sometimes after a message box.
Option Explicit On
Imports LansaVex.MainModule
Imports MySql.Data.MySqlClient
''' <summary>
''' Only the data properties take part in serialization; the command field is excluded below.
''' </summary>
<Serializable()> _
Public Class banktransactions
    ''' <summary>
    ''' Backing field for Recipient; the 18-parameter Editbankbalance reads its employeeid, so it
    ''' must be set before that call.
    ''' </summary>
    Private recpnt As employee 
        Private _banktransid As Integer
    
    Private _bank As bank
    ''' <summary>
    ''' The decimal sent as pbankbalance to most procedures and as pAmount to IncreasePettyCash.
    ''' </summary>
    Private _bankbalance As Decimal
    Private _transDate As Date
    ''' <summary>
    ''' Sent as pChequeNo by the edit and petty cash procedures; it stays Nothing unless set,
    ''' because the constructor does not take it.
    ''' </summary>
    Private _ChequeNo As String
    Public Property ChequeNo() As String
        Get
            Return _ChequeNo
        End Get
        Set(ByVal value As String)
            _ChequeNo = value
        End Set
    End Property
    Public Property TransDate() As Date
        Get
            Return _transDate
        End Get
        Set(ByVal value As Date)
            _transDate = value
        End Set
    End Property
    Public Property banktransid() As Integer
        Get
            Return _banktransid
        End Get
        Set(ByVal value As Integer)
            _banktransid = value
        End Set
    End Property
    Public Property mybank() As bank
        Get
            Return _bank
        End Get
        Set(ByVal value As bank)
            _bank = value
        End Set
    End Property
    Public Property bankbalance() As Decimal
        Get
            Return _bankbalance
        End Get
        Set(ByVal value As Decimal)
            _bankbalance = value
        End Set
    End Property
 
    
    ''' <summary>
    ''' One command object is reused by every method of the instance, which is why each method
    ''' reassigns its connection, type and text before executing.
    ''' </summary>
    <NonSerialized()> Private _cm As New MySqlCommand
    ''' <summary>
    ''' Omitted arguments give 0 for the id and amount, Date.MinValue for the date and Nothing for
    ''' bank and recipient. Assignments go through the property setters.
    ''' </summary>
    Public Sub New(Optional ByVal pbanktransid As Integer = 0, _
                   Optional ByVal pbankbalance As Decimal = Nothing, _
                    Optional ByVal pbank As bank = Nothing, _
                    Optional ByVal pTransDate As Date = Nothing,
                   Optional ByVal pRecipient As employee = Nothing)
        banktransid = pbanktransid
        bankbalance = pbankbalance
        mybank = pbank
        TransDate = pTransDate
        Recipient = pRecipient
    End Sub
    ''' <summary>
    ''' Adds bankbalance to the bank given by mybank.bankid. mybank must be set; otherwise the
    ''' NullReferenceException is caught, shown in a message box, and False is returned. True means
    ''' only that the procedure ran without error, not that a row changed.
    ''' </summary>
    Public Function addbankbalance() As Boolean
        Dim myTI As System.Globalization.TextInfo = New System.Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addbankbalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbankbalance", bankbalance)
                    .Parameters.AddWithValue("pbankid", mybank.bankid)
                    .ExecuteNonQuery()
                    ' Returning from inside the Try still runs the Finally block, so the
                    ' connection is closed before the caller sees True.
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' _cm.Connection is Nothing only if no method on this instance has bound it yet, so
            ' closing is skipped when connect() has never succeeded.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function
    ''' <summary>
    ''' Returns every bank with its balance as an ArrayList of bank objects. An empty result gives
    ''' an empty list, while any error gives Nothing with no message, so callers must check for both
    ''' cases.
    ''' </summary>
    Public Function selectbankbalance() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankbalances"
                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim nlist As New ArrayList()
                    ' This starting instance is never returned. Each row builds a fresh bank, so
                    ' the entries in the list are distinct objects.
                    Dim nbank As New bank

                    While dr.Read
                        ' The bank fields that this query does not supply are filled with Nothing,
                        ' empty strings and False. This overload fills in AccountNo, but the by-id
                        ' overload leaves it empty.
                        nbank = New bank(dr.Item("bankID"), dr.Item("bankName"), dr.Item("accounttype"), dr.Item("accountBalance"), Nothing, dr.Item("AccountNo"), Nothing, "", "", False, "", "")
                        nlist.Add(nbank)
                    End While
                    dr.Close()
                    Return nlist
                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up one bank's balance by id. If no row matches, the blank bank created below is
    ''' returned rather than Nothing. Nothing is returned only on error or when connect() fails.
    ''' </summary>
    Public Function selectbankbalance(ByVal bankid As Integer) As bank
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectbankbalancebybankid"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbankid", bankid)
                    ' SingleRow asks for at most one row. The loop keeps the last row it read,
                    ' which is the only one.
                    Dim dr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim nbank As New bank
                    While dr.Read
                        nbank = New bank(dr.Item("bankid"), dr.Item("bankname"), dr.Item("accounttype"), dr.Item("AccountBalance"), Nothing, "", Nothing, "", "", False, "", "")
                    End While
                    dr.Close()
                    Return nbank
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Posts a transfer through editbankbalance1. The amount, date, cheque number and recipient
    ''' come from the properties; the debit and credit banks, accounts, account items, account
    ''' types, fixed asset, exchange rate and currency come from the arguments. The item ids and
    ''' CrbankID are Int16, so callers must pass values that fit in 16 bits.
    ''' </summary>
    Public Function Editbankbalance(ByVal uid As Integer, ByVal type As String, ByVal charge As String, ByVal DrAccountID As Integer,
                                    ByVal DrAccountItemID As Int16, ByVal DrBankId As Integer, ByVal CrAccountID As Integer,
                                    ByVal CrAccountItemID As Int16, ByVal DracctType As String, ByVal CracctType As String, ByVal fAsstID As Integer, ByVal eRate As Decimal,
                                    ByVal CrbankID As Int16, ByVal curid As Integer) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editbankbalance1"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pDrbankId", DrBankId)
                    .Parameters.AddWithValue("pCrbankId", CrbankID)
                    .Parameters.AddWithValue("pbankbalance", bankbalance)
                    .Parameters.AddWithValue("puserid", uid)
                    .Parameters.AddWithValue("pdate", TransDate)
                    .Parameters.AddWithValue("pType", type)
                    .Parameters.AddWithValue("pChequeNo", ChequeNo)
                    .Parameters.AddWithValue("pDescription", charge)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pFixedAssetID", fAsstID)
                    .Parameters.AddWithValue("pErate", eRate)
                    ' Recipient must be non-null here. Otherwise the exception is caught and
                    ' reported as an entry error with a False result.
                    .Parameters.AddWithValue("precipientid", Recipient.employeeid)
                    .Parameters.AddWithValue("pCurrencyId", curid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            ' Errors are shown as an information box titled Entry Error, and the method returns
            ' False.
            MsgBox(ex.Message, MsgBoxStyle.Information, "Entry Error")
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            ' This is the only method that also clears the shared command's 18 parameters in
            ' Finally, so they are not left attached to the command after the call.
            _cm.Parameters.Clear()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Same posting as the 18-parameter Editbankbalance but through editFreightbankbalance. It
    ''' sends 13 parameters with no bank ids, exchange rate, recipient or currency.
    ''' </summary>
    Public Function editFreightbankbalance(ByVal uid As Integer, ByVal type As String, ByVal charge As String, ByVal DrAccountID As Integer,
                                    ByVal DrAccountItemID As Int16, ByVal CrAccountID As Integer,
                                    ByVal CrAccountItemID As Int16, ByVal DracctType As String, ByVal CracctType As String, ByVal fAsstID As Integer) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editFreightbankbalance"
                    .Parameters.Clear()

                    .Parameters.AddWithValue("pbankbalance", bankbalance)
                    .Parameters.AddWithValue("puserid", uid)
                    .Parameters.AddWithValue("pdate", TransDate)
                    .Parameters.AddWithValue("pType", type)
                    .Parameters.AddWithValue("pChequeNo", ChequeNo)
                    .Parameters.AddWithValue("pDescription", charge)
                    .Parameters.AddWithValue("pDrAccountID", DrAccountID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pDrAccountType", DracctType)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pFixedAssetID", fAsstID)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "Entry Error")
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Moves bankbalance (sent as pAmount) from the bank in mybank into the petty cash account item
    ''' given by the credit arguments, using TransDate and ChequeNo. Any error, including a null
    ''' mybank, is swallowed and returns False without a message.
    ''' </summary>
    Public Function IncreasePettyCash(ByVal uid As Integer, ByVal CrAccountID As Integer,
                                    ByVal CrAccountItemID As Int16, ByVal CracctType As String, ByVal accName As String) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "IncreasePettyCash"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbankid", mybank.bankid)
                    .Parameters.AddWithValue("pAmount", bankbalance)
                    .Parameters.AddWithValue("puserid", uid)
                    .Parameters.AddWithValue("pdate", TransDate)
                    .Parameters.AddWithValue("pChequeNo", ChequeNo)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .Parameters.AddWithValue("pCrAccountType", CracctType)
                    .Parameters.AddWithValue("pCrAccountName", accName)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends a currency id for a petty cash account item to SetPettyCashCurrency. It takes the same
    ''' three parameters as UpdatePettyCashCurrency and differs only in the procedure name. Errors
    ''' return False silently.
    ''' </summary>
    Public Function SetPettyCashCurrency(ByVal CrAccountID As Integer, ByVal CrAccountItemID As Int16, ByVal CurID As Short) As Boolean
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SetPettyCashCurrency"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pCurID", CurID)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Same parameters as SetPettyCashCurrency, but routed to the UpdatePettyCashCurrency
    ''' procedure.
    ''' </summary>
    Public Function UpdatePettyCashCurrency(ByVal CrAccountID As Integer, ByVal CrAccountItemID As Int16, ByVal CurID As Short) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "UpdatePettyCashCurrency"
                    .Parameters.Clear()
                    '  pCurID, pCrAccountID, pCrAccountItemID
                    .Parameters.AddWithValue("pCurID", CurID)
                    .Parameters.AddWithValue("pCrAccountID", CrAccountID)
                    .Parameters.AddWithValue("pCrAccountItemID", CrAccountItemID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception

            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Reads the petty cash account's currency. Each returned bank is a shell with a zero id and
    ''' empty strings that carries only an accountItem (nested with its account) and a
    ''' freightcurrency holding the id and symbol. With SingleRow the list holds at most one entry;
    ''' on error it returns Nothing after a message box.
    ''' </summary>
    Public Function SelectPettyCashCurrency() As ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectPettyCashCurrency"
                    ' No Parameters.Clear() precedes this call, so the command executes with
                    ' whatever parameters are still attached to the shared command.
                    Dim dr As MySqlDataReader = .ExecuteReader(CommandBehavior.SingleRow)
                    Dim newbank As New bank
                    Dim nlist As New ArrayList
                    While dr.Read
                        newbank = New bank(0, "", "", 0,
                                           New accountItem(dr.Item("accountItemId"), dr.Item("accountItemName"), "", dr.Item("accountItemBalance"),
                                                           New account(dr.Item("accountId"), dr.Item("accountName"))), "",
                                           New freightcurrency(dr.Item("freightcurrencyid"), "", 0, dr.Item("currencysymbol")),
                                           "", "", False, "", "")
                        nlist.Add(newbank)
                    End While
                    dr.Close()
                    Return nlist
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Calls the editbankbalance procedure with the bank id, amount, user, transaction id and type.
    ''' mybank must be set, and errors return False silently.
    ''' </summary>
    Public Function Editbankbalance(ByVal uid As Integer, ByVal type As String) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editbankbalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbankid", mybank.bankid)
                    .Parameters.AddWithValue("pbankbalance", bankbalance)
                    .Parameters.AddWithValue("puserid", uid)
                    .Parameters.AddWithValue("pbanktransid", banktransid)
                    .Parameters.AddWithValue("pType", type)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception

            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Calls the same editbankbalance procedure name as the two-argument overload, but sends
    ''' pcharge instead of pbanktransid. The parameter names differ between the two calls.
    ''' </summary>
    Public Function Editbankbalance(ByVal uid As Integer, ByVal type As String, ByVal charge As String) As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editbankbalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbankid", mybank.bankid)
                    .Parameters.AddWithValue("pbankbalance", bankbalance)
                    .Parameters.AddWithValue("puserid", uid)
                    .Parameters.AddWithValue("pType", type)
                    .Parameters.AddWithValue("pcharge", charge)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception

            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Deletes the transaction identified by banktransid and returns the affected-row count from
    ''' ExecuteNonQuery. Return Nothing in an Integer function yields 0, so an error, a failed
    ''' connect() and a missing row all return 0.
    ''' </summary>
    Public Function deletebankbalance() As Integer
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletebankbalance"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pbanktransid", banktransid)
                    Return .ExecuteNonQuery()

                End With
            End If
        Catch ex As Exception
            ' The exception message is shown in an exclamation box with an empty title before 0 is
            ' returned.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
#Region "currency"
    ''' <summary>
    ''' Exposes recpnt. It is not passed to any procedure except editbankbalance1, which sends it as
    ''' precipientid.
    ''' </summary>
    Public Property Recipient() As employee
        Get
            Return recpnt
        End Get
        Set(ByVal value As employee)
            recpnt = value
        End Set
    End Property


#End Region
End Class
