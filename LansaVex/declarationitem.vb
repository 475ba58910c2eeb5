''' <summary>
''' Holds one customs declaration line for a package (weights, quantity, FOB, freight, insurance,
''' CIF, duty, VAT, NHIL, exchange rate, CPC code and declaration number) and moves it to and from
''' MySQL through stored procedures and a few plain queries. Every data method follows one pattern.
''' It builds a MySqlCommand and runs it on _cn only when connect() returns True. It reads what it
''' sends from this object's current properties. In Finally it closes the connection and disposes
''' the command. Callers therefore set the needed properties, usually through the long constructor,
''' before calling. Most writers return True (delete returns 1) once the command has run. The
''' readers turn each row into a new declarationitem, list or DataTable, and return Nothing on
''' failure.
''' </summary>
<Serializable> Public Class declarationitem
    ''' <summary>
    ''' Identifies the item to the edit, date-edit and delete procedures. It stays 0 for items built
    ''' with defaults or by the readers that skip the DeclarationItemid column.
    ''' </summary>
    Private _declarationitemid As Integer
    Private _Quantity As Integer
    Private _GrossWeight As Decimal
    Private _NetWeight As Decimal
    ''' <summary>
    ''' Besides its own value, this field receives the DeclarationNoid column in
    ''' selectDeclarationNoid, because that value is passed in the constructor's SuppUnit position.
    ''' </summary>
    Private _SuppUnit As Decimal
    ''' <summary>
    ''' Sent as pdeclarationdate by adddeclarationitem and EditDeclarationItem, and as pdatepaid by
    ''' every other writer. The constructor default leaves it at Date.MinValue.
    ''' </summary>
    Private _datepaid As Date
    ''' <summary>
    ''' Writers read only userid from this User. If it is Nothing, any method that sends puserid or
    ''' pUserID throws a NullReferenceException, and its Catch turns that into False.
    ''' </summary>
    Private _user As User
    Private _FOB As Decimal
    ''' <summary>
    ''' Also used by selectCPCCodes as the only filled field, carrying one CPC code per returned
    ''' item.
    ''' </summary>
    Private _CPC As String
    ''' <summary>
    ''' Serves as the lookup key for checkWHT and is the value sent by EnterDeclarationNoid.
    ''' </summary>
    Private _DeclarationNo As String
    Private _ReferenceNo As String
    Private _Freight As Decimal
    Private _Insurance As Decimal
    Private _CIF As Decimal
    Private _VAT As Decimal
    Private _NHIL As Decimal
    Private _ExchangeRate As Decimal
    Private _Duty As Decimal


    ''' <summary>
    ''' Package.packageid filters the package-scoped readers and is written on add and edit. Items
    ''' returned by selectdeclarationitemLast, selectdeclarationQuantitiesLeft, selectCPCCodes and
    ''' selectDeclarationNoid leave it Nothing, so a package must be set on them before they can
    ''' drive those calls.
    ''' </summary>
    Private _Package As package
    ''' <summary>
    ''' Written as pMasterDocument by add and edit. The payment list readers always set it to False
    ''' instead of reading a column.
    ''' </summary>
    Private _MasterDocument As Boolean


    Public Property declarationitemid() As Integer
        Get
            Return _declarationitemid
        End Get
        Set(value As Integer)
            _declarationitemid = value
        End Set
    End Property
    Public Property GrossWeight() As Decimal
        Get
            Return _GrossWeight
        End Get
        Set(value As Decimal)
            _GrossWeight = value
        End Set
    End Property

    Public Property NetWeight() As Decimal
        Get
            Return _NetWeight
        End Get
        Set(value As Decimal)
            _NetWeight = value
        End Set
    End Property

    Public Property Freight() As Decimal
        Get
            Return _Freight
        End Get
        Set(value As Decimal)
            _Freight = value
        End Set
    End Property
    Public Property SuppUnit() As Decimal
        Get
            Return _SuppUnit
        End Get
        Set(value As Decimal)
            _SuppUnit = value
        End Set
    End Property
    Public Property datepaid() As Date
        Get
            Return _datepaid
        End Get
        Set(value As Date)
            _datepaid = value
        End Set
    End Property


    ''' <summary>
    ''' Exposes the _user field under the name userdetail; writers reach the id through
    ''' userdetail.userid.
    ''' </summary>
    Public Property userdetail() As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property
    Public Property FOB() As Decimal
        Get
            Return _FOB
        End Get
        Set(value As Decimal)
            _FOB = value
        End Set
    End Property
    Public Property CPC() As String
        Get
            Return _CPC
        End Get
        Set(value As String)
            _CPC = value
        End Set
    End Property

    Public Property DeclarationNo() As String
        Get
            Return _DeclarationNo
        End Get
        Set(value As String)
            _DeclarationNo = value
        End Set
    End Property

    Public Property Insurance() As Decimal
        Get
            Return _Insurance
        End Get
        Set(value As Decimal)
            _Insurance = value
        End Set
    End Property
    Public Property CIF() As Decimal
        Get
            Return _CIF
        End Get
        Set(value As Decimal)
            _CIF = value
        End Set
    End Property
    Public Property VAT() As Decimal
        Get
            Return _VAT
        End Get
        Set(value As Decimal)
            _VAT = value
        End Set
    End Property


    Public Property NHIL() As Decimal
        Get
            Return _NHIL
        End Get
        Set(value As Decimal)
            _NHIL = value
        End Set
    End Property
    Public Property ExchangeRate() As Decimal
        Get
            Return _ExchangeRate
        End Get
        Set(value As Decimal)
            _ExchangeRate = value
        End Set
    End Property
    Public Property Duty() As Decimal
        Get
            Return _Duty
        End Get
        Set(value As Decimal)
            _Duty = value
        End Set
    End Property
    Public Property Package() As package
        Get
            Return _Package
        End Get
        Set(value As package)
            _Package = value
        End Set
    End Property

    Public Property Quantity() As Integer
        Get
            Return _Quantity
        End Get
        Set(value As Integer)
            _Quantity = value
        End Set
    End Property

    Public Property MasterDocument() As Boolean
        Get
            Return _MasterDocument
        End Get
        Set(value As Boolean)
            _MasterDocument = value
        End Set
    End Property


    Public Property ReferenceNo() As String
        Get
            Return _ReferenceNo
        End Get
        Set(value As String)
            _ReferenceNo = value
        End Set
    End Property


    ''' <summary>
    ''' Every parameter is optional, so New declarationitem() gives an all-default item. The
    ''' positional order (id, ReferenceNo, Quantity, NetWeight, GrossWeight, SuppUnit, date, user,
    ''' FOB, CPC, DeclarationNo, Freight, Insurance, CIF, VAT, Package, NHIL, ExchangeRate, Duty,
    ''' master flag) differs from the field order. Every reader in this class calls it positionally,
    ''' so reordering or inserting a parameter silently shifts values into the wrong properties.
    ''' </summary>
    Public Sub New(Optional ByVal pdeclarationitemid As Integer = 0,
                   Optional ByVal pReferenceNo As String = "",
                   Optional ByVal pQuantity As Integer = 0,
                   Optional ByVal pNetWeight As Decimal = 0,
                   Optional ByVal pGrossWeight As Decimal = 0,
                   Optional ByVal pSuppUnit As Decimal = 0,
                   Optional ByVal pdatepaid As Date = #12:00:00 AM#,
                   Optional ByVal puser As User = Nothing,
                   Optional ByVal pFOB As Decimal = 0.00,
                   Optional ByVal pCPC As String = "",
                   Optional ByVal pDeclarationNo As String = "",
                   Optional ByVal pFreight As Decimal = 0.00,
                   Optional ByVal pInsurance As Decimal = 0.00,
                   Optional ByVal pCIF As Decimal = 0.00,
                   Optional ByVal pVAT As Decimal = 0.00,
                   Optional ByVal pPackage As package = Nothing,
                   Optional ByVal pNHIL As Decimal = 0.00,
                   Optional ByVal pExchangeRate As Decimal = 0.00,
                   Optional ByVal pDuty As Decimal = 0.00,
                   Optional ByVal pMaster As Boolean = False)
        ' Each assignment goes through a plain property setter with no side effects, so the order
        ' of these lines does not matter.
        declarationitemid = pdeclarationitemid
        GrossWeight = pGrossWeight
        SuppUnit = pSuppUnit
        datepaid = pdatepaid
        userdetail = puser
        FOB = pFOB
        CPC = pCPC
        DeclarationNo = pDeclarationNo
        NetWeight = pNetWeight
        Freight = pFreight
        Insurance = pInsurance
        CIF = pCIF
        VAT = pVAT
        Package = pPackage
        NHIL = pNHIL
        ExchangeRate = pExchangeRate
        Duty = pDuty
        Quantity = pQuantity
        MasterDocument = pMaster
        ReferenceNo = pReferenceNo

    End Sub
    ''' <summary>
    ''' Writes every property, plus the package remarks, to addDeclarationItem. Returns True after
    ''' ExecuteNonQuery completes. Returns False without sending anything when connect() fails. On
    ''' any exception, including a missing userdetail or Package, it shows the message and returns
    ''' False.
    ''' </summary>
    Public Function adddeclarationitem() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    ' The command borrows _cn instead of owning its own connection. Connection is
                    ' assigned only after connect() succeeds, so the Nothing check in Finally
                    ' skips closing when connect() returned False.
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addDeclarationItem"
                    .Parameters.AddWithValue("pGrossWeight", GrossWeight)
                    ' The date goes out as pdeclarationdate here and in EditDeclarationItem but as
                    ' pdatepaid in the other writers. Each name has to match the parameter of its
                    ' own procedure.
                    .Parameters.AddWithValue("pdeclarationdate", datepaid)
                    .Parameters.AddWithValue("pNetWeight", NetWeight)
                    .Parameters.AddWithValue("pFOB", FOB)
                    ' userdetail must be set before calling. Otherwise this line throws and the
                    ' method ends in the message box and False.
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pDeclarationNumber", DeclarationNo)
                    .Parameters.AddWithValue("pCPC", CPC)
                    .Parameters.AddWithValue("pSuppUnit", SuppUnit)
                    .Parameters.AddWithValue("pFreight", Freight)
                    .Parameters.AddWithValue("pInsurance", Insurance)
                    .Parameters.AddWithValue("pMasterDocument", MasterDocument)
                    ' Both Package reads throw when Package is Nothing. The exception reaches the
                    ' Catch below, so the caller sees only False after the message box.
                    .Parameters.AddWithValue("pPackageID", Package.packageid)
                    .Parameters.AddWithValue("pPackageRemarks", Package.PackageRemarks)
                    .Parameters.AddWithValue("pReferenceNo", ReferenceNo)

                    .Parameters.AddWithValue("pQuantity", Quantity)
                    .Parameters.AddWithValue("pCIF", CIF)
                    .Parameters.AddWithValue("pVAT", VAT)
                    .Parameters.AddWithValue("pExchangeRate", ExchangeRate)
                    .Parameters.AddWithValue("pDuty", Duty)


                    ' declarationitemid is sent even when adding. An item built with the
                    ' constructor default carries 0 here.
                    .Parameters.AddWithValue("pDeclarationItemID", declarationitemid)


                    .ExecuteNonQuery()
                End With


                ' True means the call finished without an exception, not that a certain number of
                ' rows changed, because the count from ExecuteNonQuery is discarded.
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            ' The error text is shown to the user in a message box, and the caller receives only
            ' False, not the exception.
            MsgBox(ex.Message)

            Return False
        Finally
            ' Finally runs after the Return inside Try, so an assigned connection is closed on every
            ' path, including success.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends the same values as adddeclarationitem to EditDeclarationItem, except pPackageRemarks,
    ''' so remarks are not changed through this method. declarationitemid must hold the item's id,
    ''' typically taken from a row read by selectdeclarationitem. The True and False results follow
    ''' the same rules as the add method.
    ''' </summary>
    Public Function EditDeclarationItem() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "EditDeclarationItem"
                    .Parameters.AddWithValue("pGrossWeight", GrossWeight)
                    .Parameters.AddWithValue("pdeclarationdate", datepaid)
                    .Parameters.AddWithValue("pNetWeight", NetWeight)
                    .Parameters.AddWithValue("pFOB", FOB)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pDeclarationNumber", DeclarationNo)
                    .Parameters.AddWithValue("pCPC", CPC)
                    .Parameters.AddWithValue("pSuppUnit", SuppUnit)
                    .Parameters.AddWithValue("pFreight", Freight)
                    .Parameters.AddWithValue("pInsurance", Insurance)
                    .Parameters.AddWithValue("pMasterDocument", MasterDocument)
                    .Parameters.AddWithValue("pPackageID", Package.packageid)

                    .Parameters.AddWithValue("pReferenceNo", ReferenceNo)

                    .Parameters.AddWithValue("pQuantity", Quantity)
                    .Parameters.AddWithValue("pCIF", CIF)
                    .Parameters.AddWithValue("pVAT", VAT)
                    .Parameters.AddWithValue("pExchangeRate", ExchangeRate)
                    .Parameters.AddWithValue("pDuty", Duty)


                    .Parameters.AddWithValue("pDeclarationItemID", declarationitemid)


                    .ExecuteNonQuery()
                End With


                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            ' Runs whether the edit succeeded or failed, so no path that assigned _cn to the
            ' command leaves it open after returning.
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' This overload takes account details from the caller. bankid goes out as pSuppUnitID, and the
    ''' debit account id, item id, type and name go out as pDrAccountID, pDrAccountItemID,
    ''' pDrAccountType and pAccountName. Of the item's own values, only the weights, date, user,
    ''' declaration number, CPC, CIF and freight are sent. DraccType and accName are typed Decimal,
    ''' so callers pass numbers for them.
    ''' </summary>
    Public Function adddeclarationitem(ByVal bankid As Short, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As Decimal, ByVal accName As Decimal) As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "adddeclarationitem"
                    .Parameters.AddWithValue("pGrossWeight", GrossWeight)
                    ' Unlike the parameterless add, the date here is named pdatepaid and the
                    ' declaration number pDeclarationNo.
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pNetWeight", NetWeight)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pDeclarationNo", DeclarationNo)
                    .Parameters.AddWithValue("pCPC", CPC)
                    .Parameters.AddWithValue("pSuppUnitID", bankid)
                    .Parameters.AddWithValue("pCIF", CIF)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.AddWithValue("pFreight", Freight)

                    .ExecuteNonQuery()
                End With
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends the same caller-supplied account parameters as the overload above, this time to
    ''' addclientTransportPayment. It includes FOB but does not send Freight. It returns True after
    ''' the call, or False on connect() failure or an exception.
    ''' </summary>
    Public Function addclientTransportpayment(ByVal bankid As Short, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As Decimal, ByVal accName As Decimal) As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientTransportPayment"
                    .Parameters.AddWithValue("pGrossWeight", GrossWeight)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pNetWeight", NetWeight)
                    .Parameters.AddWithValue("pFOB", FOB)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pDeclarationNo", DeclarationNo)
                    .Parameters.AddWithValue("pCPC", CPC)
                    .Parameters.AddWithValue("pSuppUnitID", bankid)
                    .Parameters.AddWithValue("pCIF", CIF)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)

                    .ExecuteNonQuery()
                End With
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Needs no arguments and sends only the weights, date, FOB, user, declaration number, freight
    ''' and CIF to addclientcreditnote. Its results follow the same True and False rules as the
    ''' other writers.
    ''' </summary>
    Public Function addclientcreditNote() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim tInfo As Globalization.TextInfo = New Globalization.CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientcreditnote"
                    .Parameters.AddWithValue("pGrossWeight", GrossWeight)
                    .Parameters.AddWithValue("pdatepaid", datepaid)
                    .Parameters.AddWithValue("pNetWeight", NetWeight)
                    .Parameters.AddWithValue("pFOB", FOB)
                    .Parameters.AddWithValue("puserid", userdetail.userid)
                    .Parameters.AddWithValue("pDeclarationNo", DeclarationNo)
                    .Parameters.AddWithValue("pFreight", Freight)
                    .Parameters.AddWithValue("pCIF", CIF)

                    .ExecuteNonQuery()
                End With
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Caller-supplied values take the place of several item fields. chqNo is sent under pCPC,
    ''' pCredit under pFreight, and trnsNo as pTransNo. GrossWeight, DeclarationNo, the user,
    ''' datepaid and CIF still come from this item. Every path inside Try, Catch and Finally returns
    ''' a value, so the function needs no trailing Return.
    ''' </summary>
    Public Function AccountDeclarationNoUpdates(ByVal bankid As Short, ByVal DrAccID As Integer, ByVal DrAccItemID As Integer, ByVal DraccType As Decimal, ByVal accName As Decimal, ByVal trnsNo As Integer, ByVal chqNo As Decimal, ByVal pCredit As Decimal) As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientAccountDeclarationNoUpdatesNew"
                    .Parameters.AddWithValue("pGrossWeight", GrossWeight)

                    .Parameters.AddWithValue("pDeclarationNo", DeclarationNo)
                    .Parameters.AddWithValue("pUserID", userdetail.userid)
                    .Parameters.AddWithValue("pDrAccountID", DrAccID)
                    .Parameters.AddWithValue("pDrAccountItemID", DrAccItemID)
                    .Parameters.AddWithValue("pDrAccountType", DraccType)
                    .Parameters.AddWithValue("pAccountName", accName)
                    .Parameters.AddWithValue("pSuppUnitID", bankid)
                    .Parameters.AddWithValue("pTransNo", trnsNo)

                    .Parameters.AddWithValue("pCPC", chqNo)
                    .Parameters.AddWithValue("pdatepaid", datepaid)

                    .Parameters.AddWithValue("pFreight", pCredit)
                    .Parameters.AddWithValue("pCIF", CIF)
                    .ExecuteNonQuery()
                End With


                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' This short overload calls addclientAccountDeclarationNoUpdates with only the gross weight,
    ''' declaration number, user id and the caller's transaction number. Its failure handling
    ''' matches the longer overload.
    ''' </summary>
    Public Function AccountDeclarationNoUpdates(ByVal trnsNo As Integer) As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addclientAccountDeclarationNoUpdates"
                    .Parameters.AddWithValue("pGrossWeight", GrossWeight)

                    .Parameters.AddWithValue("pDeclarationNo", DeclarationNo)
                    .Parameters.AddWithValue("pUserID", userdetail.userid)
                    .Parameters.AddWithValue("pTransNo", trnsNo)

                    .ExecuteNonQuery()
                End With


                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
    End Function
    ''' <summary>
    ''' Returns one fully populated declarationitem for each row of selectdeclarationitems for this
    ''' item's Package.packageid, so Package must be set first. The user and package on each result
    ''' are built by passing only the UserID and PackageID columns to their constructors.
    ''' </summary>
    Public Function selectdeclarationitem() As ArrayList
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdeclarationitems"
                    .Parameters.AddWithValue("ppackageid", Package.packageid)

                    ' The reader is closed before the Return, and Finally then closes the
                    ' connection. On the normal path the reader never outlives the connection.
                    rd = .ExecuteReader
                    Dim res As New ArrayList
                    Dim dr As declarationitem
                    Do While rd.Read
                        ' Arguments are positional against the constructor, and the
                        ' DeclarationDate column fills datepaid. Each rd(...) Object is converted
                        ' implicitly, so a NULL in a numeric or date column raises
                        ' InvalidCastException. The empty Catch then turns that into a Nothing
                        ' result.
                        dr = New declarationitem(rd("DeclarationItemid"), rd("ReferenceNo"), rd("Quantity"), rd("NetWeight"), rd("GrossWeight"), rd("SuppUnit"),
                                                 rd("DeclarationDate"), New User(rd("UserID")), rd("FOB"), rd("CPC"), rd("Declarationnumber"), rd("Freight"),
                                                 rd("Insurance"), rd("CIF"), rd("VAT"), New package(rd("PackageID")), rd("NHIL"), rd("ExchangeRate"), rd("Duty"), rd("MasterDocument"))
                        res.Add(dr)
                    Loop
                    rd.Close()

                    ' An empty result set returns an empty list. Callers can tell that apart from
                    ' the Nothing returned on connect() failure or an exception.
                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        ' Reached when connect() returns False or when the empty Catch has swallowed an exception.
        ' In either case the caller gets Nothing and no error detail.
        Return Nothing
    End Function
    ''' <summary>
    ''' Reads only quantity, weights, supplementary unit, FOB, CPC, freight, insurance and CIF from
    ''' selectdeclarationitemLast. The id, reference, date, user, declaration number, VAT, package
    ''' and remaining amounts stay at their defaults. These items therefore cannot go straight to
    ''' writers that read userdetail or Package.
    ''' </summary>
    Public Function selectdeclarationitemLast() As ArrayList
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectdeclarationitemLast"
                    .Parameters.AddWithValue("ppackageid", Package.packageid)

                    rd = .ExecuteReader
                    Dim res As New ArrayList
                    Dim dr As declarationitem
                    Do While rd.Read
                        dr = New declarationitem(0, "", rd("Quantity"), rd("NetWeight"), rd("GrossWeight"), rd("SuppUnit"),
                                                 #12:00:00 AM#, Nothing, rd("FOB"), rd("CPC"), "", rd("Freight"),
                                                 rd("Insurance"), rd("CIF"), 0.00, Nothing, 0.00, 0.00, 0.00, False)
                        res.Add(dr)
                    Loop
                    rd.Close()

                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Has the same shape as selectdeclarationitemLast but calls SelectTotalExwarehousingLeft. It
    ''' also reads VAT and Duty, while CPC stays empty and the user and package stay Nothing.
    ''' </summary>
    Public Function selectdeclarationQuantitiesLeft() As ArrayList
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "SelectTotalExwarehousingLeft"
                    .Parameters.AddWithValue("ppackageid", Package.packageid)

                    rd = .ExecuteReader
                    Dim res As New ArrayList
                    Dim dr As declarationitem
                    Do While rd.Read
                        dr = New declarationitem(0, "", rd("Quantity"), rd("NetWeight"), rd("GrossWeight"), rd("SuppUnit"),
                                                 #12:00:00 AM#, Nothing, rd("FOB"), "", "", rd("Freight"),
                                                 rd("Insurance"), rd("CIF"), rd("VAT"), Nothing, 0.00, 0.00, rd("Duty"), False)
                        res.Add(dr)
                    Loop
                    rd.Close()

                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs a plain query over declarationcpcs and wraps each CPCCode in an otherwise default
    ''' declarationitem, so callers read each code back from its CPC property.
    ''' </summary>
    Public Function selectCPCCodes() As ArrayList
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from declarationcpcs"

                    rd = .ExecuteReader
                    Dim res As New ArrayList
                    Dim dr As declarationitem
                    Do While rd.Read
                        dr = New declarationitem(0, "", 0, 0, 0, 0, #12:00:00 AM#, Nothing, 0.00, rd("CPCCode"), "", 0.00,
                                                 0.00, 0.00, 0.00, Nothing, 0.00, 0.00, 0.00, False)
                        res.Add(dr)
                    Loop
                    rd.Close()

                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the same query shaped for data binding. The result is a one-column DataTable named
    ''' CPCCode, with one row per code in the order the server returns them.
    ''' </summary>
    Public Function selectCPCCodesDT() As DataTable
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    .CommandText = "select * from declarationcpcs"

                    rd = .ExecuteReader
                    Dim res As New DataTable
                    ' The column has to exist before any row is added, so that Rows.Add can place
                    ' each value into it as a String.
                    res.Columns.Add(New DataColumn With {.ColumnName = "CPCCode", .DataType = GetType(String)})

                    Do While rd.Read
                        res.Rows.Add(rd("CPCCode"))

                    Loop
                    rd.Close()

                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Collects the with_holdingtax column of every checkWHT row for this DeclarationNo. The list
    ''' holds one value per row, so its Count is the number of matching rows, and an empty list
    ''' means none matched.
    ''' </summary>
    Public Function checkWHT() As ArrayList
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "checkWHT"
                    .Parameters.AddWithValue("pDeclarationNo", DeclarationNo)

                    rd = .ExecuteReader
                    Dim res As New ArrayList

                    Do While rd.Read

                        ' A NULL becomes 0, so every matching row adds an entry. That boxed 0 is
                        ' an Integer, while non-NULL values keep whatever type the reader returns,
                        ' so callers that add them up should convert each element first.
                        res.Add(IIf(rd("with_holdingtax") Is System.DBNull.Value, 0, rd("with_holdingtax")))

                    Loop
                    rd.Close()

                    Return res
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads every DeclarationNoid from DeclarationNos but keeps only the last row's value. That
    ''' value is passed in the constructor's SuppUnit position, so callers find it in SuppUnit. With
    ''' no rows, the default item built first is returned with SuppUnit 0. Nothing comes back only
    ''' on connect() failure or an exception.
    ''' </summary>
    Public Function selectDeclarationNoid() As declarationitem
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.Text
                    ' The query has no ORDER BY, so the row that ends up last is whichever the
                    ' server happens to return last.
                    .CommandText = "select DeclarationNoid from DeclarationNos"

                    rd = .ExecuteReader
                    Dim dr As declarationitem = New declarationitem(0, "", 0, 0, 0, 0, #12:00:00 AM#, Nothing, 0.00, "", "", 0.00,
                                                 0.00, 0.00, 0.00, Nothing, 0.00, 0.00, 0.00, False)


                    Do While rd.Read

                        dr = New declarationitem(0, "", 0, 0, 0, rd("DeclarationNoid"), #12:00:00 AM#, Nothing, 0.00, "", "", 0.00,
                                                0.00, 0.00, 0.00, Nothing, 0.00, 0.00, 0.00, False)

                    Loop
                    rd.Close()

                    Return dr
                End With
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Sends DeclarationNo to editdeclarationitemDeclarationNo and reports whether any row was
    ''' affected. Exceptions and a failed connect() both give False, with no message.
    ''' </summary>
    Public Function EnterDeclarationNoid() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim Intrecord As Integer = 0
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdeclarationitemDeclarationNo"

                    .Parameters.AddWithValue("pDeclarationNo", DeclarationNo)


                    Intrecord = .ExecuteNonQuery()

                End With
                ' Returning the Integer count from a Boolean function converts it implicitly: 0
                ' rows gives False, and any other count, such as 1 or 3, gives True.
                Return Intrecord
            End If
        Catch ex As Exception
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Updates only the date of the item identified by declarationitemid. Unlike most writers, it
    ''' shows nothing on an exception and just returns False.
    ''' </summary>
    Public Function editdeclarationitemDate() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editdeclarationitemDate"

                    .Parameters.AddWithValue("pDeclarationItemid", declarationitemid)
                    .Parameters.AddWithValue("pdatepaid", datepaid)

                    .ExecuteNonQuery()
                End With


                Return True
            Else
                Return False
            End If
        Catch ex As Exception

            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Sends the id, gross weight, FOB, user id and date to editGrossWeight. userdetail must be
    ''' set, or the call ends in the message box and False.
    ''' </summary>
    Public Function editGrossWeight() As Boolean
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editGrossWeight"

                    .Parameters.AddWithValue("pdeclarationitemid", declarationitemid)


                    .Parameters.AddWithValue("pGrossWeight", GrossWeight)
                    .Parameters.AddWithValue("pFOB", FOB)

                    .Parameters.AddWithValue("puserid", userdetail.userid)

                    .Parameters.AddWithValue("pdatepaid", datepaid)


                    .ExecuteNonQuery()
                End With


                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Returns 1 once deletedeclarationitem has run. Returns 0 when connect() fails or an exception
    ''' occurs, which is shown as an exclamation message box. A 1 does not show that a row existed,
    ''' because the affected-row count is discarded.
    ''' </summary>
    Public Function deletedeclarationitem() As Integer
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand

        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletedeclarationitem"
                    .Parameters.AddWithValue("pDeclarationItemid", declarationitemid)

                    .ExecuteNonQuery()
                End With


                Return 1
            Else
                Return 0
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
    ''' <summary>
    ''' Calls selectPaymentList with pmonth and pyear, both passed as Decimal, instead of a date
    ''' range. Each row fills the item with the datepaid column and the ids and amounts, while
    ''' ReferenceNo stays empty and MasterDocument stays False.
    ''' </summary>
    Public Function selectPaymentList1(ByVal month As Decimal, ByVal year As Decimal) As ArrayList
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pmonth", month)
                    .Parameters.AddWithValue("pyear", year)

                    rd = .ExecuteReader
                    Dim res As New ArrayList
                    Dim dr As declarationitem
                    Do While rd.Read
                        dr = New declarationitem(rd("DeclarationItemid"), "", rd("Quantity"), rd("NetWeight"), rd("GrossWeight"), rd("SuppUnit"),
                                                 rd("datepaid"), New User(rd("UserID")), rd("FOB"), rd("CPC"), rd("Declarationnumber"), rd("Freight"),
                                                 rd("Insurance"), rd("CIF"), rd("VAT"), New package(rd("PackageID")), rd("NHIL"), rd("ExchangeRate"), rd("Duty"), False)
                        res.Add(dr)
                    Loop
                    rd.Close()

                    Return res
                End With
            End If
        Catch ex As Exception
            ' Unlike most readers, this one shows the exception to the user before falling through
            ' to Return Nothing.
            MsgBox(ex.Message)
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' The date-range variant sends datefrom and dateto as pdatefrom and pdateto. Each returned row
    ''' becomes a declarationitem with its id, user and package ids, the datepaid column and all
    ''' amounts. ReferenceNo stays empty and MasterDocument stays False.
    ''' </summary>
    Public Function selectPaymentList(ByVal datefrom As Date, ByVal dateto As Date) As ArrayList
        Dim rd As MySql.Data.MySqlClient.MySqlDataReader
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Try
            If connect() = True Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectPaymentList"
                    .Parameters.AddWithValue("pdatefrom", datefrom)
                    .Parameters.AddWithValue("pdateto", dateto)

                    rd = .ExecuteReader
                    Dim res As New ArrayList
                    Dim dr As declarationitem
                    Do While rd.Read
                        ' As in selectdeclarationitem, the arguments are positional, so any change
                        ' to the constructor's parameter order has to be repeated here and in
                        ' every other reader.
                        dr = New declarationitem(rd("DeclarationItemid"), "", rd("Quantity"), rd("NetWeight"), rd("GrossWeight"), rd("SuppUnit"),
                                                 rd("datepaid"), New User(rd("UserID")), rd("FOB"), rd("CPC"), rd("Declarationnumber"), rd("Freight"),
                                                 rd("Insurance"), rd("CIF"), rd("VAT"), New package(rd("PackageID")), rd("NHIL"), rd("ExchangeRate"), rd("Duty"), False)
                        res.Add(dr)
                    Loop
                    rd.Close()

                    Return res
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

End Class
