Imports MySql.Data.MySqlClient
Imports System.Globalization

<Serializable()> Public Class trackingboe
    Private _item As norrarix
    Private _boenumber As String
    Private _dateendorsed As Date
    Private _datedutypaid As Date
    Private _duty As Decimal
    Private _dutyCurrency As String
    Private _BOERemarks As String
    Private _UnifiedManifest As Boolean
    Private _dutyPaid As Boolean
    Private _OfficeTrackingNo As String
    Private _DutyAdviceDate As Date
    Private _BOEStatus As String
    Private _DateUpdated As Date
    Private _user As User
    Private _trackingComment As String
    Private _DateSentForDuty As Date
    Private _DutyPaidBy As employee
    Private _OffenceReason As String
    Private _PenaltyRaised As String
    Private _DutyDifference As Decimal
    Private _OffenseDate As Date
    Private _FOB As Decimal
    Private _FOBCurrency As String
    Private _CurrencyRate As Decimal
    Property DutyPaidBy As employee
        Get
            Return _DutyPaidBy
        End Get
        Set(value As employee)
            _DutyPaidBy = value
        End Set
    End Property
    Property myitem As norrarix
        Get
            Return _item
        End Get
        Set(value As norrarix)
            _item = value
        End Set
    End Property
    Property dateendorsed As Date
        Get
            Return _dateendorsed
        End Get
        Set(value As Date)
            _dateendorsed = value
        End Set
    End Property
    Property boenumber As String
        Get
            Return _boenumber
        End Get
        Set(value As String)
            _boenumber = value
        End Set
    End Property
    Property datedutypaid As Date
        Get
            Return _datedutypaid
        End Get
        Set(value As Date)
            _datedutypaid = value
        End Set
    End Property

    Property DutyAmount As Decimal
        Get
            Return _duty
        End Get
        Set(value As Decimal)
            _duty = value
        End Set
    End Property
    Property BOERemarks As String
        Get
            Return _BOERemarks.ToUpper
        End Get
        Set(value As String)
            _BOERemarks = value.ToUpper
        End Set
    End Property


    Property UnifiedManifest As Boolean
        Get
            Return _UnifiedManifest
        End Get
        Set(value As Boolean)
            _UnifiedManifest = value
        End Set
    End Property
    Property OfficeTrackingNo As String
        Get
            Return _OfficeTrackingNo
        End Get
        Set(value As String)
            _OfficeTrackingNo = value
        End Set
    End Property
    Property DutyAdviceDate As Date
        Get
            Return _DutyAdviceDate
        End Get
        Set(value As Date)
            _DutyAdviceDate = value
        End Set
    End Property

    Property BOEStatus As String
        Get
            Return _BOEStatus
        End Get
        Set(value As String)
            _BOEStatus = value
        End Set
    End Property
    Property DutyCurrency As String

        Get
            Return _dutyCurrency
        End Get
        Set(value As String)
            _dutyCurrency = value
        End Set
    End Property
    Property BOEDateUpdated As Date
        Get
            Return _DateUpdated
        End Get
        Set(value As Date)
            _DateUpdated = value
        End Set
    End Property
    Property User As User
        Get
            Return _user
        End Get
        Set(value As User)
            _user = value
        End Set
    End Property

    Property DutyPaid As Boolean

        Get
            Return _dutyPaid
        End Get
        Set(value As Boolean)
            _dutyPaid = value
        End Set
    End Property
    Property TrackingComment As String

        Get
            Return _trackingComment
        End Get
        Set(value As String)
            _trackingComment = value
        End Set
    End Property
    Property DateSentForDuty As Date

        Get
            Return _DateSentForDuty
        End Get
        Set(value As Date)
            _DateSentForDuty = value
        End Set
    End Property

    Property OffenceReason As String

        Get
            Return _OffenceReason.ToUpper
        End Get
        Set(value As String)
            _OffenceReason = value.ToUpper
        End Set
    End Property

    Property PenaltyRaised As String

        Get
            Return _PenaltyRaised.ToUpper
        End Get
        Set(value As String)
            _PenaltyRaised = value.ToUpper
        End Set
    End Property

    Property DutyDifference As Decimal

        Get
            Return _DutyDifference
        End Get
        Set(value As Decimal)
            _DutyDifference = value
        End Set
    End Property
    Property OffenseDate As Date

        Get
            Return _OffenseDate
        End Get
        Set(value As Date)
            _OffenseDate = value
        End Set
    End Property

    Property FOB As Decimal
        Get
            Return _FOB
        End Get
        Set(value As Decimal)
            _FOB = value
        End Set
    End Property
    Property FOBCurrency As String
        Get
            Return _FOBCurrency
        End Get
        Set(value As String)
            _FOBCurrency = value
        End Set
    End Property
    Property CurrencyRate As Decimal
        Get
            Return _CurrencyRate
        End Get
        Set(value As Decimal)
            _CurrencyRate = value
        End Set
    End Property
    Property DutyPaidByEntity As String

    Public Sub New(Optional ByVal pitem As norrarix = Nothing, Optional ByVal pboenumber As String = "",
                   Optional ByVal pdateendorsed As Date = Nothing,
                   Optional ByVal pdatedutypaid As Date = Nothing,
                   Optional ByVal pDuty As Decimal = 0,
                   Optional ByVal pBOERemarks As String = "",
                   Optional ByVal pUnifiedManifest As Boolean = True,
                   Optional ByVal pOfficeTrackingNo As String = "",
                   Optional ByVal pDutyAdviceDate As Date = Nothing,
                   Optional ByVal pBOEStatus As String = "",
                   Optional ByVal pDutyCurrency As String = "",
                   Optional ByVal pDateUpdated As Date = Nothing,
                   Optional ByVal pUser As User = Nothing,
                   Optional ByVal pdutyPaid As Boolean = False,
                   Optional ByVal pTrackingComment As String = "",
                   Optional ByVal pDateSentForDuty As Date = Nothing,
                   Optional ByVal pDutyPaidBy As employee = Nothing,
                   Optional ByVal pOffenceReason As String = "",
                   Optional ByVal pPenaltyRaised As String = "",
                   Optional ByVal pDutyDifference As Decimal = 0,
                   Optional ByVal pOfenseDate As Date = Nothing,
                    Optional pFOB As Decimal = 0,
                  Optional pFOBCurrency As String = "",
                  Optional pCurrencyRate As Decimal = 1,
                  Optional pDutyPaidByEntity As String = ""
                    )


        Me._item = pitem
        Me._boenumber = pboenumber
        Me._dateendorsed = pdateendorsed
        Me._datedutypaid = pdatedutypaid
        Me.DutyPaid = pdutyPaid
        Me.DutyAmount = pDuty
        Me.BOERemarks = pBOERemarks
        Me.UnifiedManifest = pUnifiedManifest
        Me.OfficeTrackingNo = pOfficeTrackingNo
        Me.DutyAdviceDate = pDutyAdviceDate
        Me.BOEStatus = pBOEStatus
        Me.DutyCurrency = pDutyCurrency
        Me.BOEDateUpdated = pDateUpdated
        Me.User = pUser
        Me.TrackingComment = pTrackingComment
        Me.DateSentForDuty = pDateSentForDuty
        Me.DutyPaidBy = pDutyPaidBy
        Me.OffenceReason = pOffenceReason
        Me.PenaltyRaised = pPenaltyRaised
        Me.DutyDifference = pDutyDifference
        Me.OffenseDate = pOfenseDate
        Me.FOB = pFOB
        Me.FOBCurrency = pFOBCurrency
        Me.CurrencyRate = pCurrencyRate
        Me.DutyPaidByEntity = pDutyPaidByEntity


    End Sub

    Function addtrackingboe() As Boolean
        Dim mycmd As New MySqlCommand
        Dim ti = New CultureInfo("en-US", False).TextInfo
        Try
            If connect() = True Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addtrackingboe"
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)
                    .Parameters.AddWithValue("pbillofentrynumber", boenumber)
                    .Parameters.AddWithValue("pdateendorsed", dateendorsed)
                    .Parameters.AddWithValue("pdatedutypaid", datedutypaid)
                    .Parameters.AddWithValue("pDuty", DutyAmount)
                    .Parameters.AddWithValue("pDutyCurrency", DutyCurrency)
                    .Parameters.AddWithValue("pBOERemarks", BOERemarks)

                    .Parameters.AddWithValue("pUnifiedManifest", UnifiedManifest)
                    .Parameters.AddWithValue("pDutyPaid", DutyPaid)
                    .Parameters.AddWithValue("pDutyAdviceDate", DutyAdviceDate)
                    .Parameters.AddWithValue("pBOEStatus", BOEStatus)
                    .Parameters.AddWithValue("pDateUpdated", BOEDateUpdated)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .ExecuteNonQuery()
                    Return True
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Information, "BOE")
            Return False
        Finally
            mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

    End Function

    Public Function selecttrackingboe(ByVal pitemid As Integer) As ArrayList


        Dim mycmd As New MySqlCommand
        Try
            If connect() = True Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selecttrackingboe"
                    .Parameters.AddWithValue("pitemid", pitemid)

                    Dim myreader As MySqlDataReader
                    myreader = .ExecuteReader
                    Dim myarraylist As New ArrayList

                    While myreader.Read
                        'New boe
                        Dim ptrackingboe As New trackingboe(New norrarix(myreader("norrarixid")), IIf(myreader("billofentrynumber") Is DBNull.Value, " ", myreader("billofentrynumber")), myreader("dateendorsed"), IIf(myreader("datedutypaid") Is DBNull.Value, CDate("01/01/2001"), myreader("datedutypaid")), myreader("DutyAmount"), myreader("BOERemarks"), myreader("UnifiedManifest"), myreader("OfficeTrackingNo"), myreader("DutyAdviceDate"), myreader("BOEStatus"), myreader("DutyCurrency"), myreader("BOEStamp"), , , , , , myreader("OffenceReason"), myreader("PenaltyRaised"), myreader("DutyDifference"), myreader("OffenseDate"), myreader("FOB"), myreader("FOBCurrency"), myreader("CurrencyRate"), myreader("DutyPaidByEntity"))
                        myarraylist.Add(ptrackingboe)

                    End While
                    myreader.Close()
                    .Connection.Close()
                    Return myarraylist


                End With
            End If


        Catch ex As Exception

        Finally
            mycmd.Dispose()

        End Try

        Return Nothing
    End Function

    Public Function edittrackingboe() As Boolean

        Dim mycmd As New MySqlCommand
        Try
            If connect() = True Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "edittrackingboe1"
                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)
                    .Parameters.AddWithValue("pbillofentrynumber", boenumber)
                    .Parameters.AddWithValue("pdateendorsed", dateendorsed)
                    .Parameters.AddWithValue("pdatedutypaid", datedutypaid)
                    .Parameters.AddWithValue("pDuty", DutyAmount)
                    .Parameters.AddWithValue("pBOERemarks", BOERemarks)
                    .Parameters.AddWithValue("pUnifiedManifest", UnifiedManifest)
                    .Parameters.AddWithValue("pOfficeTrackingNo", OfficeTrackingNo)
                    .Parameters.AddWithValue("pDutyCurrency", DutyCurrency)
                    .Parameters.AddWithValue("pDutyAdviceDate", DutyAdviceDate)
                    .Parameters.AddWithValue("pBOEStatus", BOEStatus)
                    .Parameters.AddWithValue("pDateUpdated", BOEDateUpdated)
                    .Parameters.AddWithValue("pUserID", User.userid)
                    .Parameters.AddWithValue("pDutyPaid", DutyPaid)
                    .Parameters.AddWithValue("pEmployeeID", DutyPaidBy.employeeid)
                    .Parameters.AddWithValue("pOffenceReason", OffenceReason)
                    .Parameters.AddWithValue("pPenaltyRaised", PenaltyRaised)
                    .Parameters.AddWithValue("pDutyDifference", DutyDifference)
                    .Parameters.AddWithValue("pOffenseDate", OffenseDate)
                    .Parameters.AddWithValue("pFOB", FOB)
                    .Parameters.AddWithValue("pFOBCurrency", FOBCurrency)
                    .Parameters.AddWithValue("pCurrencyRate", CurrencyRate)
                    .Parameters.AddWithValue("pDutyPaidByEntity", DutyPaidByEntity)
                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return True
                End With
            End If


        Catch ex As Exception
            Return False
        Finally
            mycmd.Dispose()

        End Try

        Return Nothing
    End Function

    Public Function addBOENumberDebitNote() As Boolean

        Dim mycmd As New MySqlCommand
        Try
            If connect() = True Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "rptInvoiceDeliveredStatus"
                    .Parameters.AddWithValue("phouseid", myitem.norrarixid)
                    .Parameters.AddWithValue("pbillofentrynumber", boenumber)

                    .ExecuteNonQuery()
                    Return True
                End With
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            mycmd.Connection.Close()
            mycmd.Dispose()

        End Try

        Return Nothing
    End Function

    Function deletetrackingidf() As Integer


        Dim mycmd As New MySqlCommand
        Try
            If connect() = True Then
                With mycmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deletetrackingidf"

                    .Parameters.AddWithValue("pitemid", myitem.norrarixid)

                    .ExecuteNonQuery()
                    .Connection.Close()
                    Return 1

                End With
            End If
        Catch myex As MySqlException
            If myex.Number = 1451 Then

                MsgBox("trackingidf in use", MsgBoxStyle.Critical, "Cannot delete")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            mycmd.Dispose()
        End Try
        Return 0
    End Function
End Class
