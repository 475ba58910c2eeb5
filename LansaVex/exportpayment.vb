' Stores export payments and payment names in MySQL and reads them back. exportpaymentmade holds
' one payment made against a shipment container, along with its ocean house and currency. It sends
' or reads records through stored procedures keyed on the container's shipmentcontainerid. The
' payment class holds a plain id and name and has its own add, search, list, edit and delete
' calls. Each database call runs only after connect() returns True, binds a command to _cn,
' executes it and closes the connection in Finally. On errors the caller gets False, 0 or Nothing
' instead of an exception.
Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()>
Public Class exportpaymentmade
    Private _paymentid As Integer
    Private _payment As String
    Private _container As shipmentcontainer
    Private _amount As Decimal
    Private _oCeanhse As norrarix
    Private _curr As freightcurrency
    ''' <summary>
    ''' The command is left out of serialized state. addpayment, editpayment and deletepayment reuse
    ''' this one instance, while ExportcontainerPayments and SelectContainerPaymentsMade declare a
    ''' local _cm that hides it.
    ''' </summary>
    <NonSerialized()>
    Private _cm As New MySqlCommand
    ''' <summary>
    ''' The text is uppercased both when stored and when read, so anything sent to the database is
    ''' upper case. Assigning Nothing raises NullReferenceException because ToUpper is called on it.
    ''' </summary>
    Public Property payment As String
        Get
            Return _payment.ToUpper
        End Get
        Set(ByVal value As String)
            _payment = value.ToUpper
        End Set
    End Property
    Public Property container As shipmentcontainer
        Get
            Return _container
        End Get
        Set(ByVal value As shipmentcontainer)
            _container = value
        End Set
    End Property
    Public Property Amount As Decimal
        Get
            Return _amount
        End Get
        Set(ByVal value As Decimal)
            _amount = value
        End Set
    End Property
    Public Property OCeanhse As norrarix
        Get
            Return _oCeanhse
        End Get
        Set(ByVal value As norrarix)
            _oCeanhse = value
        End Set
    End Property
    Public Property Curr As freightcurrency
        Get
            Return _curr
        End Get
        Set(ByVal value As freightcurrency)
            _curr = value
        End Set
    End Property
    Public Property Paymentid As Integer
        Get
            Return _paymentid
        End Get
        Set(ByVal value As Integer)
            _paymentid = value
        End Set
    End Property
    ''' <summary>
    ''' Every argument is optional, so rows can be built from partial data, and the payment text
    ''' goes through the property and is uppercased. With the defaults there is no container, house
    ''' or currency, so any method that reads their ids raises inside its Try and reports False or
    ''' Nothing.
    ''' </summary>
    Public Sub New(Optional ByVal pPayID As Integer = 0, Optional ByVal pPayment As String = "", Optional ByVal pcontainer As shipmentcontainer = Nothing, Optional ByVal pAmount As Decimal = 0, Optional ByVal pHse As norrarix = Nothing, Optional ByVal pCurr As freightcurrency = Nothing)
        payment = pPayment
        container = pcontainer
        Amount = pAmount
        OCeanhse = pHse
        Curr = pCurr
        Paymentid = pPayID

    End Sub
    ''' <summary>
    ''' Passes only the container's id, as pcontainer. When connect() fails, the function reaches its end
    ''' without a Return and yields False.
    ''' </summary>
    Public Function addpayment() As Boolean
        Dim tinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "addpayment"
                    ' The field _cm is reused across calls on the same instance. Clearing it stops
                    ' a second call from also sending the parameters added by the first.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pcontainer", container.shipmentcontainerid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' This runs even after Return True, so _cn is closed after every call. Because the
            ' field command keeps its Connection, a later call whose connect() fails still closes
            ' _cn here.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    ''' <summary>
    ''' Sends the whole payment: container id, ocean house id, uppercased payment text, amount,
    ''' currency id and the acting user. Container, OCeanhse and Curr must all be set, and a missing
    ''' one gives a message box and False. When connect() fails, no Return is reached and the
    ''' Boolean default False comes back.
    ''' </summary>
    Public Function ExportcontainerPayments(ByVal userID As Integer) As Boolean
        ' The local command hides the field and is disposed in Finally. It starts with no
        ' parameters, so no Clear is needed.
        Dim _cm As New MySqlCommand
        Dim tinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "ExportcontainerPayments"
                    .Parameters.AddWithValue("pContainerID", container.shipmentcontainerid)
                    .Parameters.AddWithValue("pNorrarixid", OCeanhse.norrarixid)
                    .Parameters.AddWithValue("pPayment", Me.payment)
                    .Parameters.AddWithValue("pAmount", Me.Amount)
                    .Parameters.AddWithValue("pCurrencyID", Curr.freightcurrencyid)
                    .Parameters.AddWithValue("pUserID", userID)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Lists every payment recorded for this instance's container, and only container needs to be
    ''' set. Each row becomes a new exportpaymentmade whose container and currency are built from
    ''' their ids alone. No matching rows give an empty list. A failed connection, or any error
    ''' swallowed by the empty Catch, gives Nothing with no message.
    ''' </summary>
    Public Function SelectContainerPaymentsMade() As ArrayList
        Dim dbreader As MySqlDataReader = Nothing
        Dim _cm As New MySqlCommand

        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "SelectContainerPaymentsMade"
                    .Parameters.AddWithValue("pContainerID", container.shipmentcontainerid)
                    dbreader = .ExecuteReader

                    Dim Filess As New ArrayList

                    While dbreader.Read
                        ' The ocean house is not read back and is left as an empty norrarix. A
                        ' NULL in PayID, Payment, ContainerID, Amount or CurrencyID fails the
                        ' conversion, and the whole call returns Nothing.
                        Dim CS As New exportpaymentmade(dbreader("PayID"), dbreader("Payment"), New shipmentcontainer(dbreader("ContainerID")), dbreader("Amount"), New norrarix(), New freightcurrency(dbreader("CurrencyID")))
                        Filess.Add(CS)
                    End While
                    dbreader.Close()
                    ' Finally closes the reader and connection again. Closing an already closed
                    ' reader or connection has no effect.
                    .Connection.Close()

                    Return Filess
                End With
            End If
        Catch ex As Exception

        Finally
            If dbreader IsNot Nothing Then dbreader.Close()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        ' Reached only when connect() fails or an exception was swallowed.
        Return Nothing
    End Function
    ''' <summary>
    ''' Updates the record identified by Paymentid and sends the container's id as pcontainer. Returns
    ''' False on error or failed connection.
    ''' </summary>
    Public Function editpayment() As Boolean
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "editpayment"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppaymentid", Me.Paymentid)
                    .Parameters.AddWithValue("pcontainer", container.shipmentcontainerid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' Reached only when connect() returns False.
        Return False
    End Function

    ''' <summary>
    ''' Removes the record by Paymentid alone through deleteexportpayment, so container, house and
    ''' currency need not be set. The affected row count is ignored, so True comes back even when no
    ''' row had that id.
    ''' </summary>
    Public Function deletepayment() As Boolean
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "deleteexportpayment"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppaymentid", Me.Paymentid)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
End Class
''' <summary>
''' A plain id and name pair for payments, with its own lookups and its own reused command.
''' </summary>
<Serializable>
Public Class payment
    Private _paymentid As Integer
    Private _paymentname As String
    <NonSerialized()>
    Private _cm As New MySqlCommand
    Public Property paymentid As Integer
        Get
            Return _paymentid
        End Get
        Set(ByVal value As Integer)
            _paymentid = value
        End Set
    End Property
    Public Property paymentname As String
        Get
            Return _paymentname
        End Get
        Set(ByVal value As String)
            _paymentname = value
        End Set
    End Property
    ''' <summary>
    ''' Writes the fields directly, bypassing the properties. Neither property transforms its value,
    ''' so the result is the same.
    ''' </summary>
    Public Sub New(Optional ByVal ppaymentid As Integer = 0, Optional ByVal ppaymentname As String = "")
        _paymentid = ppaymentid
        _paymentname = ppaymentname
    End Sub
    ''' <summary>
    ''' Uses the same procedure name, addpayment, as exportpaymentmade.addpayment but passes
    ''' ppaymentname instead of a container id. With no connection it falls off the end and returns
    ''' False.
    ''' </summary>
    Public Function addpayment() As Boolean
        Dim tinfo As TextInfo = New CultureInfo("en-US", False).TextInfo
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "addpayment"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppaymentname", Me.paymentname)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function
    Public Function searchpayment(ByVal sql As String) As ArrayList
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    ' Parameters are named @w0, @w1 and so on from zero on each search. Clearing
                    ' keeps a second search on the same instance from adding @w0 again.
                    .Parameters.Clear()
                    Dim and1 As String = ""
                    Dim _or As String = ""
                    Dim sqlText As String = ""
                    Dim pno As Integer = 0
                    Dim sear As String() = {"paymentname"}
                    ' Extra spaces are dropped. Only a blank search gives an empty word, whose
                    ' pattern %% matches every non-null name.
                    Dim s As String() = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
                    For Each word In s

                        ' and1 is empty before the first word, so the first clause has no leading
                        ' joiner. Every later word opens a new bracketed clause joined by or.
                        sqlText = sqlText & and1
                        _or = ""
                        For Each field In sear
                            ' sear holds one field, so _or is still empty here each time. It would
                            ' only join fields if more were listed.
                            sqlText = sqlText & _or
                            sqlText = sqlText & field & " like @w" & pno
                            .Parameters.AddWithValue("@w" & pno, "%" & word & "%")
                            pno += 1
                            _or = " or "
                        Next
                        and1 = ") or ("
                    Next
                    ' For input "cash bank" the text becomes select * from payments where
                    ' ((paymentname like @w0) or (paymentname like @w1)), with @w0 = %cash% and
                    ' @w1 = %bank%. A row matching either word is returned.
                    sqlText = "select * from payments where ((" & sqlText & "))"
                    .CommandText = sqlText
                    .CommandType = CommandType.Text
                    Dim searchedp As New ArrayList
                    Dim dbreader As MySqlDataReader = .ExecuteReader
                    While dbreader.Read
                        ' A NULL paymentid or paymentname fails the conversion. The empty Catch
                        ' then makes the search return Nothing.
                        Dim p As New payment(dbreader("paymentid"), dbreader("paymentname"))
                        searchedp.Add(p)
                    End While
                    dbreader.Close()
                    Return searchedp

                End With
            End If
        Catch ex As Exception
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists rows from trackingexportpayments, taking the name from its Payments column. This is a
    ''' different table from the payments table that searchpayment queries. Any error is swallowed
    ''' and Nothing is returned.
    ''' </summary>
    Public Function selectpayments() As ArrayList
        Try
            If connect() Then
                Dim dbreader As MySqlDataReader
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from trackingexportpayments"
                    dbreader = .ExecuteReader
                    Dim paymentss As New ArrayList

                    While dbreader.Read
                        Dim p As New payment(dbreader("paymentid"), dbreader("Payments"))
                        paymentss.Add(p)
                    End While
                    dbreader.Close()
                    Return paymentss

                End With
            End If
        Catch ex As Exception

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends the id and the current name to editpayment, the same procedure name
    ''' exportpaymentmade.editpayment calls with other parameters. True means the call ran, not that
    ''' a row matched.
    ''' </summary>
    Public Function editpayment() As Boolean
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "editpayment"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppaymentid", Me.paymentid)
                    .Parameters.AddWithValue("ppaymentname", Me.paymentname)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Success is reported as 1 and failure or no connection as 0, rather than as a Boolean.
    ''' </summary>
    Public Function deletepayment() As Integer
        Try

            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure

                    .CommandText = "deletepayment"

                    .Parameters.Clear()
                    .Parameters.AddWithValue("ppaymentid", Me.paymentid)

                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return 0
    End Function
End Class
