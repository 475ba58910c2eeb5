' Reads and writes import declaration form records through MySQL stored procedures, with one
' trackingidf object per row. Each database method calls connect(), points a stored procedure
' command at the shared _cn, fills its parameters from this object's properties or from its own
' arguments, and closes the connection and disposes the command in Finally. Add and edit report
' success as a Boolean, delete returns 1 or 0, and the two select methods turn reader rows into
' new trackingidf objects returned in an ArrayList. Exceptions are caught inside every method, so
' callers learn of failure only through the return value or a message box.
Imports MySql.Data.MySqlClient
Imports System.Globalization
''' <summary>
''' One shipment's import declaration form record. Add, edit and list go through myitem, while
''' delete goes through mynorrarix, so the two must point at the same shipment.
''' </summary>
<Serializable()> Public Class trackingidf
    ''' <summary>
    ''' The constructor never sets this. Assign it before calling deletetrackingidf, which reads its
    ''' norrarixid.
    ''' </summary>
    Private _norrarix As norrarix
    Private _idfnumber As String
    Private _invoicenumber As String
    ''' <summary>
    ''' Shipment whose norrarixid add and edit send as pitemid. Rows read by selecttrackingidf hold
    ''' a norrarix built from the item id alone.
    ''' </summary>
    Private _item As norrarix
    Private _idfdate As Date
    ''' <summary>
    ''' Nothing for a Date is its default value, midnight on 1 January 0001. The constructor
    ''' overwrites this field anyway.
    ''' </summary>
    Private _idfdatesubmitted As Date = Nothing
    Private _InvoiceSubmitted As Boolean
    Private _DateInvoiceSubmitted As Date
    Private _IncompleteIDF As Boolean
    Private _IDFRemarks As String
    Private _DateAdvice As Date
    Private _dateUpdated As Date
    ''' <summary>
    ''' None of the database methods read this. Add and edit take the user id as a usID argument
    ''' instead.
    ''' </summary>
    Private _user As User
    Public Property mynorrarix() As norrarix
        Get
            Return _norrarix
        End Get
        Set(ByVal Value As norrarix)
            _norrarix = Value
        End Set
    End Property
    Public Property idfdate() As Date
        Get
            Return _idfdate
        End Get
        Set(ByVal Value As Date)
            _idfdate = Value
        End Set
    End Property
    Public Property idfnumber() As String
        Get
            Return _idfnumber
        End Get
        Set(ByVal Value As String)
            _idfnumber = Value
        End Set
    End Property
    Public Property invoicenumber() As String
        Get
            Return _invoicenumber
        End Get
        Set(ByVal Value As String)
            _invoicenumber = Value
        End Set
    End Property
    Public Property myitem() As norrarix
        Get
            Return _item
        End Get
        Set(ByVal Value As norrarix)
            _item = Value
        End Set
    End Property
    Public Property idfdatesubmitted() As Date
        Get
            Return _idfdatesubmitted
        End Get
        Set(ByVal Value As Date)
            _idfdatesubmitted = Value
        End Set
    End Property
    Public Property IDFRemarks() As String
        Get
            Return _IDFRemarks
        End Get
        Set(ByVal Value As String)
            _IDFRemarks = Value
        End Set
    End Property
    Public Property IncompleteIDF() As Boolean
        Get
            Return _IncompleteIDF
        End Get
        Set(ByVal Value As Boolean)
            _IncompleteIDF = Value
        End Set
    End Property
    Public Property DateInvoiceSubmitted() As Date
        Get
            Return _DateInvoiceSubmitted
        End Get
        Set(ByVal Value As Date)
            _DateInvoiceSubmitted = Value
        End Set
    End Property
    Public Property InvoiceSubmitted() As Boolean
        Get
            Return _InvoiceSubmitted
        End Get
        Set(ByVal Value As Boolean)
            _InvoiceSubmitted = Value
        End Set
    End Property
    Public Property DateAdvice() As Date
        Get
            Return _DateAdvice
        End Get
        Set(ByVal Value As Date)
            _DateAdvice = Value
        End Set
    End Property
    Public Property DateUpdated() As Date
        Get
            Return _dateUpdated
        End Get
        Set(ByVal Value As Date)
            _dateUpdated = Value
        End Set
    End Property

    Public Property User() As User
        Get
            Return _user
        End Get
        Set(ByVal Value As User)
            _user = Value
        End Set
    End Property

    ''' <summary>
    ''' Every parameter is optional, and the fields are set through their properties.
    ''' InvoiceSubmitted defaults to True, while the other flag defaults to False and the dates
    ''' default to Date's zero value. The order of the parameters matters, because both select
    ''' methods pass their values by position.
    ''' </summary>
    Public Sub New(Optional ByVal pidfnumber As String = "", Optional ByVal pinvoicenumber As String = "", Optional ByVal pitem As norrarix = Nothing _
    , Optional ByVal pidfdate As Date = Nothing, Optional ByVal pidfdatesubmitted As Date = Nothing, Optional ByVal pIDFRemarks As String = "" _
    , Optional ByVal pIncomplteIDF As Boolean = False _
    , Optional ByVal pDateInvoiceSubmitted As Date = Nothing, Optional ByVal pInvoiceSubmitted As Boolean = True, Optional ByVal pDateAdvice As Date = Nothing _
    , Optional ByVal pDateUpdated As Date = Nothing _
    , Optional pUser As User = Nothing)
        invoicenumber = pinvoicenumber
        idfnumber = pidfnumber
        myitem = pitem
        idfdate = pidfdate
        idfdatesubmitted = pidfdatesubmitted
        IDFRemarks = pIDFRemarks
        IncompleteIDF = pIncomplteIDF
        DateInvoiceSubmitted = pDateInvoiceSubmitted
        InvoiceSubmitted = pInvoiceSubmitted
        DateAdvice = pDateAdvice
        DateUpdated = pDateUpdated
        Me.User = pUser
    End Sub

    ''' <summary>
    ''' Returns True only when ExecuteNonQuery completes without an exception. If connect() returns
    ''' False, RES keeps its default of False and no message appears.
    ''' </summary>
    Public Function addtrackingidf(ByVal usID As Integer) As Boolean
        Dim RES As Boolean
        Dim mycommand As New MySqlCommand
        Dim myCLDT As CultureInfo = New CultureInfo("en-US", False)
        Dim myTI As TextInfo = myCLDT.TextInfo

        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingidf"
                    .Parameters.AddWithValue("pidfnumber", idfnumber)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)

                    .Parameters.AddWithValue("pidfdate", idfdate)
                    .Parameters.AddWithValue("pidfdatesubmitted", idfdatesubmitted)

                    ' myitem must be set before this call. If it is Nothing, a
                    ' NullReferenceException is caught below, reported in a message box, and the
                    ' method returns False.
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)

                    .Parameters.AddWithValue("puserID", usID)

                    .Parameters.AddWithValue("pIncompleteIDF", IncompleteIDF)
                    .Parameters.AddWithValue("pIDFRemarks", IDFRemarks)
                    .Parameters.AddWithValue("pDateInvoiceSubmitted", DateInvoiceSubmitted)
                    .Parameters.AddWithValue("pInvoiceSubmitted", InvoiceSubmitted)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    ' Reaches through myitem to its consignee, so a missing consignee also ends in
                    ' the Catch and a False result.
                    .Parameters.AddWithValue("pConsigneeEmail", Me.myitem.consignee.email)
                    .ExecuteNonQuery()
                    RES = True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            RES = False
        Finally
            ' Connection is still Nothing only when connect() failed or threw before the With
            ' block assigned it. Otherwise the connection is closed here on both success and
            ' failure.
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try

        Return RES
    End Function

    ''' <summary>
    ''' Lists the records for one item id. If connect() fails or any exception occurs, the function
    ''' ends without reaching a Return, so VB hands back Nothing rather than an empty list. Callers
    ''' must tell those two outcomes apart.
    ''' </summary>
    Public Function selecttrackingidf(ByVal pitemid As Integer) As ArrayList
        Dim dr As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingidf"
                    .Parameters.AddWithValue("pitemid", pitemid)

                    dr = .ExecuteReader

                    Dim myarraylist As New ArrayList
                    Do While dr.Read
                        ' A NULL invoice number becomes "", and a NULL submitted date becomes 1
                        ' January 2001. Other columns are converted without a NULL check, so a
                        ' NULL in one of them makes the conversion throw and the call returns
                        ' Nothing. Passed by position, IDFStamp lands in DateUpdated, while
                        ' DateAdvice and User are Nothing.
                        Dim myitem As New trackingidf(dr("idfnumber"), IIf(dr("idfinvoicenumber") Is DBNull.Value, "", dr("idfinvoicenumber")), New norrarix(dr("idfitemid")), dr("idfdate"), IIf(dr("idfdatesubmitted") Is DBNull.Value, CDate("01/01/2001"), dr("idfdatesubmitted")), dr("IDFRemarks"), dr("IncompleteIDF"), dr("DateInvoiceSubmitted"), dr("InvoiceSubmitted"), Nothing, dr("IDFStamp"), Nothing)
                        myarraylist.Add(myitem)

                    Loop
                    ' Reader and connection are closed before the return. Finally then closes the
                    ' connection again.
                    dr.Close()
                    .Connection.Close()
                    Return myarraylist
                End With
            End If
        Catch ex As Exception

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Reuses the trackingidf shape to carry activity rows for the range pdt1 to pdt2. It returns
    ''' Nothing, not an empty list, on connection failure or any exception.
    ''' </summary>
    Public Function selectActivities(ByVal pdt1 As Date, ByVal pdt2 As Date) As ArrayList
        Dim dr As MySqlDataReader
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectDailyActivities"
                    .Parameters.AddWithValue("pdate1", pdt1)
                    .Parameters.AddWithValue("pdate2", pdt2)

                    dr = .ExecuteReader

                    Dim myarraylist As New ArrayList
                    Do While dr.Read
                        ' Passed by position, EventName fills idfnumber, Details fills
                        ' invoicenumber, and TrackingDate fills idfdate. The client name and both
                        ' bill-of-lading columns are wrapped in a nested norrarix built with zero
                        ' ids. All later fields take the constructor defaults, so InvoiceSubmitted
                        ' reads True on every row.
                        Dim myitem As New trackingidf(dr("EventName"), dr("Details"), New norrarix(0, New client(0, dr("clientname")), "", New OceanMaster(0, Nothing, "", 0, dr("Billoflading")), dr("HouseBilloflading")), dr("TrackingDate"))
                        myarraylist.Add(myitem)

                    Loop
                    dr.Close()
                    .Connection.Close()
                    Return myarraylist
                End With
            End If
        Catch ex As Exception

        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Sends the same fields as addtrackingidf plus poNum, which is "" when omitted, and no
    ''' consignee email. Any exception is swallowed without a message and yields False, just like a
    ''' failed connect().
    ''' </summary>
    Function edittrackingidf(ByVal usID As Integer, Optional poNum As String = "") As Boolean
        Dim RES As Boolean

        Dim mycommand As New MySqlCommand
        Try
            If connect() Then
                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingidf"
                    .Parameters.AddWithValue("pidfnumber", idfnumber)
                    .Parameters.AddWithValue("pidfdate", idfdate)
                    .Parameters.AddWithValue("pidfdatesubmitted", idfdatesubmitted)
                    .Parameters.AddWithValue("pinvoicenumber", invoicenumber)
                    ' myitem must be set, just as in addtrackingidf. A Nothing here turns into a
                    ' silent False.
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)

                    .Parameters.AddWithValue("puserID", usID)
                    .Parameters.AddWithValue("pIncompleteIDF", IncompleteIDF)
                    .Parameters.AddWithValue("pIDFRemarks", IDFRemarks)
                    .Parameters.AddWithValue("pDateInvoiceSubmitted", DateInvoiceSubmitted)
                    .Parameters.AddWithValue("pInvoiceSubmitted", InvoiceSubmitted)
                    .Parameters.AddWithValue("pDateUpdated", DateUpdated)
                    .Parameters.AddWithValue("pPONumber", poNum)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    RES = True
                End With
            End If
        Catch ex As Exception
            RES = False
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try

        Return RES
    End Function
    ''' <summary>
    ''' Returns 1 after the procedure runs. Every other path reaches a Return 0: a failed connect(),
    ''' any MySqlException, or any other exception.
    ''' </summary>
    Function deletetrackingidf() As Integer
        Dim mycommand As New MySqlCommand
        Try
            If connect() Then

                With mycommand
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingidf"
                    .Parameters.AddWithValue("pnorrarixid", mynorrarix.norrarixid)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1
                End With
            End If
        Catch ex As MySqlException
            ' MySQL error 1451 is raised when a row cannot be deleted because a foreign key in
            ' another table still references it. Only that number gets a message. Other
            ' MySqlExceptions fall through silently to the final Return 0.
            If ex.Number = 1451 Then
                MsgBox("trackingidf in use", MsgBoxStyle.Critical, "Cannot delete")
            End If

        Catch er As Exception
            ' Non-MySQL exceptions are shown with their own message before returning 0. Finally
            ' still runs first and closes the connection.
            MsgBox(er.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If mycommand.Connection IsNot Nothing Then mycommand.Connection.Close()
            mycommand.Dispose()
        End Try
        ' Reached when connect() returns False or after a MySqlException has been handled above.
        Return 0

    End Function
End Class
