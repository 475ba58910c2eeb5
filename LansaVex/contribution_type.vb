' Represents a payroll contribution type and saves it to, or loads it from, a MySQL database.
' Callers fill the properties, directly or through the constructor, and then call Add, Edit or
' AddOpeningBalance; each of these copies the properties into stored-procedure parameters.
' selectcontributiontype works the other way: it builds a list of new instances from result rows,
' and gives each one account and accountItem objects rebuilt from joined columns. Every database
' method first calls connect() and then uses the shared _cn connection. Each one closes that
' connection in its Finally block, so the connection is left closed whichever path is taken.
Imports MySql.Data.MySqlClient
Public Class contribution_type
    Dim _ID As Integer
    Property ID() As Integer
        Get
            Return _ID
        End Get
        Set(ByVal value As Integer)
            _ID = value
        End Set
    End Property
    Dim _Name As String
    Property Name() As String
        Get
            Return _Name
        End Get
        Set(ByVal value As String)
            _Name = value
        End Set
    End Property

    Dim _Description As String
    Property Description() As String  'Database Field
        Get
            Return _Description
        End Get
        Set(ByVal value As String)
            ' The value is stored upper-cased, so "pension fund" is kept and sent as "PENSION
            ' FUND". Assigning Nothing throws, because ToUpper is called on the value.
            _Description = value.ToUpper
        End Set
    End Property

    Dim _Taxable As Boolean
    Property Taxable() As Boolean 'Database Field
        Get
            Return _Taxable
        End Get
        Set(ByVal value As Boolean)
            _Taxable = value
        End Set
    End Property
    Dim _cumulative As Boolean
    Property Cumulative() As Boolean 'Database Field
        Get
            Return _cumulative
        End Get
        Set(ByVal value As Boolean)
            _cumulative = value
        End Set
    End Property

    Dim _ssf As Boolean
    Property SSF() As Boolean
        Get
            Return _ssf
        End Get
        Set(ByVal value As Boolean)
            _ssf = value
        End Set
    End Property
    Dim _Variation As String
    Property Variation() As String
        Get
            Return _Variation
        End Get
        Set(ByVal value As String)
            _Variation = value
        End Set
    End Property

    Dim _Amount As Decimal
    Property Amount() As Decimal
        Get
            Return _Amount
        End Get
        Set(ByVal value As Decimal)
            _Amount = value
        End Set
    End Property

    Dim _Amount_By_Employer As Decimal
    Property Amount_By_Employer() As Decimal
        Get
            Return _Amount_By_Employer
        End Get
        Set(ByVal value As Decimal)
            _Amount_By_Employer = value
        End Set
    End Property

    ''' <summary>
    ''' This is the credit-side account. The save methods send only its accountId, so it must be set
    ''' before calling Add, Edit or AddOpeningBalance.
    ''' </summary>
    Dim _account As account
    Property CrAccount() As account
        Get
            Return _account
        End Get
        Set(ByVal value As account)
            _account = value
        End Set
    End Property
    ''' <summary>
    ''' This is the debit-side account item. The save methods read both its AccountItemId and its
    ''' Account.accountId, so the item and its Account must both be non-null before saving.
    ''' </summary>
    Dim _drAccountItem As accountItem
    Property DrAccountItem() As accountItem
        Get
            Return _drAccountItem
        End Get
        Set(ByVal value As accountItem)
            _drAccountItem = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so New contribution_type() gives ID 0, empty strings, zero
    ''' amounts, False flags and no accounts. The values go through the property setters, so
    ''' Description is upper-cased here as well.
    ''' </summary>
    Sub New(Optional pContributionTypeID As Integer = 0, Optional pname As String = "", Optional pDescription As String = "", Optional pTaxable As Boolean = False, Optional pVariation As String = "", Optional pAmount As Decimal = 0, Optional pEmployerAmount As Decimal = 0, Optional pssf As Boolean = False,
                   Optional pCrAccount As account = Nothing, Optional pDrAccountItem As accountItem = Nothing, Optional pCumulative As Boolean = False)
        ID = pContributionTypeID
        Name = pname
        Description = pDescription
        Taxable = pTaxable
        Variation = pVariation
        Amount = pAmount
        Amount_By_Employer = pEmployerAmount
        SSF = pssf
        CrAccount = pCrAccount
        DrAccountItem = pDrAccountItem
        Cumulative = pCumulative
    End Sub

    ''' <summary>
    ''' Inserts a new row through the addcontributiontype procedure; ID is not sent. It returns True
    ''' only when the procedure runs without throwing. If connect() returns False, the function
    ''' falls through and returns the default False.
    ''' </summary>
    Public Function Add() As Boolean
        Dim cmd As New MySqlCommand
        If connect() Then
            With cmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "addcontributiontype"
                .Parameters.AddWithValue("pName", Name)
                .Parameters.AddWithValue("pDescription", Description)
                .Parameters.AddWithValue("pTaxable", Taxable)
                .Parameters.AddWithValue("pVariation", Variation)
                .Parameters.AddWithValue("pAmount", Amount)
                .Parameters.AddWithValue("pEmployerAmount", Amount_By_Employer)
                .Parameters.AddWithValue("pSSF", SSF)
                ' These dereferences happen before the Try. A missing DrAccountItem or CrAccount
                ' therefore throws out of the method instead of making it return False.
                .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                .Parameters.AddWithValue("pCrAccountID", CrAccount.accountId)
                .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                .Parameters.AddWithValue("pCumulative", Cumulative)
                Try
                    .ExecuteNonQuery()
                    Return True
                Catch ex As Exception
                    Return False
                Finally
                    cmd.Parameters.Clear()
                    ' This runs on success and on failure alike, so the connection is closed
                    ' whether the insert worked or not.
                    If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                    cmd.Dispose()

                End Try
            End With
        End If
    End Function
    ''' <summary>
    ''' Records an opening balance for an existing contribution type, identified by ID, through
    ''' AddContributionOpeningBalance. Unlike Add and Edit, it sends neither Name nor Cumulative. It
    ''' follows the same True/False rules as Add.
    ''' </summary>
    Public Function AddOpeningBalance() As Boolean
        Dim cmd As New MySqlCommand
        If connect() Then
            With cmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "AddContributionOpeningBalance"
                .Parameters.AddWithValue("pcontributionID", ID)
                .Parameters.AddWithValue("pDescription", Description)
                .Parameters.AddWithValue("pTaxable", Taxable)
                .Parameters.AddWithValue("pVariation", Variation)
                .Parameters.AddWithValue("pAmount", Amount)
                .Parameters.AddWithValue("pEmployerAmount", Amount_By_Employer)
                .Parameters.AddWithValue("pSSF", SSF)
                .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                .Parameters.AddWithValue("pCrAccountID", CrAccount.accountId)
                Try
                    .ExecuteNonQuery()
                    Return True
                Catch ex As Exception
                    Return False
                Finally
                    If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                    cmd.Dispose()

                End Try
            End With
        End If
    End Function
    ''' <summary>
    ''' Updates the row whose key is ID through editcontributiontype and sends every field,
    ''' including Cumulative. An ID of 0, the constructor default, is passed as it is. Return values
    ''' follow the same rules as Add.
    ''' </summary>
    Public Function Edit() As Boolean
        Dim cmd As New MySqlCommand
        If connect() Then
            With cmd
                .Connection = _cn
                .CommandType = CommandType.StoredProcedure
                .CommandText = "editcontributiontype"
                .Parameters.AddWithValue("pID", ID)
                .Parameters.AddWithValue("pName", Name)
                .Parameters.AddWithValue("pDescription", Description)
                .Parameters.AddWithValue("pTaxable", Taxable)
                .Parameters.AddWithValue("pVariation", Variation)
                .Parameters.AddWithValue("pAmount", Amount)
                .Parameters.AddWithValue("pEmployerAmount", Amount_By_Employer)
                .Parameters.AddWithValue("pSSF", SSF)
                .Parameters.AddWithValue("pDrAccountID", DrAccountItem.Account.accountId)
                .Parameters.AddWithValue("pDrAccountItemID", DrAccountItem.AccountItemId)
                .Parameters.AddWithValue("pCrAccountID", CrAccount.accountId)
                .Parameters.AddWithValue("pCumulative", Cumulative)
                Try
                    .ExecuteNonQuery()
                    Return True
                Catch ex As Exception
                    Return False
                Finally
                    If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
                    cmd.Dispose()
                End Try
            End With
        End If
    End Function
    ''' <summary>
    ''' Loads all contribution types from selectPayrollContributionTypes into an ArrayList of
    ''' contribution_type. It returns Nothing if connect() fails, or if any step throws after
    ''' showing the error in a message box. Callers must therefore check for Nothing as well as for
    ''' an empty list.
    ''' </summary>
    Public Function selectcontributiontype() As ArrayList
        Dim cmd As New MySqlCommand
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPayrollContributionTypes"
                    dr = .ExecuteReader
                    Dim alst As New ArrayList
                    Do While dr.Read
                        ' Each column is converted with CInt, CStr, CDec or CBool, so a NULL in
                        ' any of them throws and ends the whole load. The credit account and the
                        ' debit item are rebuilt from joined columns with liab and exp prefixes.
                        ' The account constructor's remaining arguments are filled with zeros,
                        ' empty strings and Nothing.
                        Dim mypayrollall As New contribution_type(CInt(dr("Contribution_Type_ID")), CStr(dr("Contribution_Type_Name")), CStr(dr("Contribution_Type_Description")), CBool(dr("Contribution_Type_Taxable")), CStr(dr("Contribution_Type_Variation")), CDec(dr("Contribution_Type_Amount")), CDec(dr("Contribution_Type_Amount_By_Employer")), CBool(dr("SSF")),
                                                              New account(CInt(dr("CrAccountID")), CStr(dr("liabAccountName")), CStr(dr("liabAccountType")), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), New accountItem(CInt(dr("DrAccountItemID")), CStr(dr("expAccountItemName")), "", 0, New account(CInt(dr("DrAccountID")), CStr(dr("expAccountName")), CStr(dr("expAccountType")), 0, Nothing, Nothing, "", "", 0, 0, Nothing, "", "", ""), ""), CBool(dr("Cumulative")))
                        alst.Add(mypayrollall)
                    Loop
                    dr.Close()
                    Return alst
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Removes the row whose Contribution_Type_ID equals ID, using a plain SQL statement; for
    ''' example, ID 7 gives "... where Contribution_Type_ID = 7". It returns 1 when the statement
    ''' runs, even if no row matched. It returns 0 on error, after a message box, or when connect()
    ''' fails.
    ''' </summary>
    Public Function delete() As Integer
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "delete from pay_contribution_type where Contribution_Type_ID = " & ID
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return 0
    End Function
End Class
