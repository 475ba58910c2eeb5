' Holds one shipment record: consignee and notify parties, an OceanMaster, bill of lading text,
' cargo figures, permit counts, and a set of tracking-stage objects whose dates feed a family of
' read-only day counters. Most members are plain stored properties, but several text properties
' uppercase on both write and read. The counters read the stage objects and oceanmaster on every
' call, so those objects must be assigned before a counter is read. Throughout, a Date equal to
' the literal compared against is treated as not yet reached and replaced by today, and
' GettingWorkingDaysBetween supplies the working-day counts.
Imports System.Globalization

<Serializable()> _
Partial Public Class norrarix
    Private _norrarixid As Integer
    Private _consignee As client
    Private _notify As String
    Private _oceanmaster As OceanMaster
    Private _billoflading As String
    Private _trackingstatus As String
    Private _dateofunstuffing As Date
    Private _unstuffwarehouse As warehouse
    Private _container_status As String
    Private _weight As Decimal
    Private _volume As Decimal
    Private _isdeliveryallowed As Boolean
    Private _gateout As String
    Private _jobDescription As String
    Private _notes As String
    Private _user As User
    Private _stamp As Date
    Private _agentConsignee As Boolean
    Private _agentNotify As Boolean
    Private _idf As trackingidf
    Private _fcvr As trackingfcvr
    Private _boe As trackingboe
    Private _com As trackingcompliance
    Private _rel As trackingrelease
    Private _exm As trackingRelExam
    Private _bil As trackingBLBill
    Private _shipLine As trackingshippingline
    Private _trackingConso As trackingconsolidation
    Private _permit As permit
    Private _showinmanifest As Boolean
    Private _TotalPkgs As Integer
    Private _TotalPermits As Integer
    Private _QueriedPermits As Integer
    Private _ApprovedPermits As Integer
    Private _PendingPermits As Integer
    Private _SupplierInvoice As String
    Private _UCR As String
    Private _Declaration As String
    Private _Critical As Boolean = False
    Private _LastDateUpdated As Date
    Private _DateDocReceived As Date
    Private _FreightTerms As String
    Private _DateCleared As Date
    Private _PlaceOfDelivery As String
    Private _shipmentContainer As shipmentcontainer
    ''' <summary>
    ''' Starts as an empty string so DelayReason can be read before anything is assigned, because
    ''' its getter calls ToUpper on this field.
    ''' </summary>
    Private _delayReason As String = ""
    Private _DelayReasonUpdate As String
    Private _newBL As trackingNewBLsReceived
    Private _HouseStatus As String
    Private _ClientBLReference As String
    Private pname As TextInfo = New CultureInfo("en-US", False).TextInfo
    Private _incotem As String
    Property Incotem() As String
        Get
            Return _incotem
        End Get
        Set(ByVal value As String)
            _incotem = value
        End Set
    End Property



    Property norrarixid() As Integer
        Get
            Return _norrarixid
        End Get
        Set(ByVal value As Integer)
            _norrarixid = value
        End Set
    End Property

    Property consignee() As client
        Get
            Return _consignee
        End Get
        Set(ByVal value As client)
            _consignee = value
        End Set
    End Property

    Property notify() As String
        Get
            Return _notify
        End Get
        Set(ByVal value As String)
            _notify = value
        End Set
    End Property

    Property JobDescription() As String
        Get
            ' Uppercases on read as well as on write, so text placed in the field by any route
            ' comes back uppercase; the field must hold a string, not Nothing, when this is read.
            Return _jobDescription.ToUpper()
        End Get
        Set(ByVal value As String)
            ' The value must not be Nothing, since ToUpper is called on it; the constructor always
            ' routes pJobDescription through here.
            _jobDescription = value.ToUpper()
        End Set
    End Property

    Property oceanmaster() As OceanMaster
        Get
            Return _oceanmaster
        End Get
        Set(ByVal value As OceanMaster)
            _oceanmaster = value
        End Set
    End Property

    Property billoflading() As String
        Get
            Return _billoflading
        End Get
        Set(ByVal value As String)
            _billoflading = value
        End Set
    End Property

    Property dateofunstuffing() As Date
        Get
            Return _dateofunstuffing
        End Get
        Set(ByVal value As Date)
            _dateofunstuffing = value
        End Set
    End Property

    Property Exm() As trackingRelExam
        Get
            Return _exm
        End Get
        Set(ByVal value As trackingRelExam)
            _exm = value
        End Set
    End Property

    Property unstuffwarehouse() As warehouse
        Get
            Return _unstuffwarehouse
        End Get
        Set(ByVal value As warehouse)
            _unstuffwarehouse = value
        End Set
    End Property

    Property container_status() As String
        Get
            Return _container_status
        End Get
        Set(ByVal value As String)
            _container_status = value
        End Set
    End Property

    ReadOnly Property housecombo() As String
        Get
            ' Joins the bill of lading and the consignee name with two spaces and brackets, e.g.
            ' "ABC" and "X" give "ABC  ( X )"; consignee must be assigned or reading this throws.
            Return _billoflading & "  ( " & _consignee.name & " )"
        End Get
    End Property

    ReadOnly Property housecomboconsignee() As String
        Get
            ' Same layout as housecombo but takes the name from ConsignedTo rather than consignee,
            ' so ConsignedTo must be assigned.
            Return billoflading & "  ( " & ConsignedTo.name & " )"
        End Get
    End Property

    Property weight() As Decimal
        Get
            Return _weight
        End Get
        Set(ByVal value As Decimal)
            _weight = value
        End Set
    End Property

    Property volume() As Decimal
        Get
            Return _volume
        End Get
        Set(ByVal value As Decimal)
            _volume = value
        End Set
    End Property

    Property isdeliveryallowed() As Boolean
        Get
            Return _isdeliveryallowed
        End Get
        Set(ByVal value As Boolean)
            _isdeliveryallowed = value
        End Set
    End Property

    Property showInManifest() As Boolean
        Get
            Return _showinmanifest
        End Get
        Set(ByVal value As Boolean)
            _showinmanifest = value
        End Set
    End Property

    Property gateout() As String
        Get
            Return _gateout
        End Get
        Set(ByVal value As String)
            _gateout = value
        End Set
    End Property

    Property notes() As String
        Get
            ' The constructor writes pnotes straight into the field without uppercasing, so the
            ' uppercase form appears only when read through here.
            Return _notes.ToUpper
        End Get
        Set(ByVal value As String)
            _notes = value.ToUpper
        End Set
    End Property

    Property trackingstatus() As String
        Get
            Return _trackingstatus
        End Get
        Set(ByVal value As String)
            _trackingstatus = value
        End Set
    End Property


    Property user() As User
        Get
            Return _user
        End Get
        Set(ByVal value As User)
            _user = value
        End Set
    End Property

    Property stamp() As Date
        Get
            Return _stamp
        End Get
        Set(ByVal value As Date)
            _stamp = value
        End Set
    End Property

    Property agentConsignee() As Boolean
        Get
            Return _agentConsignee
        End Get
        Set(ByVal value As Boolean)
            _agentConsignee = value
        End Set
    End Property

    Property agentNotify() As Boolean
        Get
            Return _agentNotify
        End Get
        Set(ByVal value As Boolean)
            _agentNotify = value
        End Set
    End Property


    Property idf() As trackingidf
        Get
            Return _idf
        End Get
        Set(ByVal value As trackingidf)
            _idf = value
        End Set
    End Property

    Property fcvr() As trackingfcvr
        Get
            Return _fcvr
        End Get
        Set(ByVal value As trackingfcvr)
            _fcvr = value
        End Set
    End Property

    Property boe() As trackingboe
        Get
            Return _boe
        End Get
        Set(ByVal value As trackingboe)
            _boe = value
        End Set
    End Property

    Property com() As trackingcompliance
        Get
            Return _com
        End Get
        Set(ByVal value As trackingcompliance)
            _com = value
        End Set
    End Property

    Property rel() As trackingrelease
        Get
            Return _rel
        End Get
        Set(ByVal value As trackingrelease)
            _rel = value
        End Set
    End Property
    Property TotalPkgs() As Integer
        Get
            Return _TotalPkgs
        End Get
        Set(ByVal value As Integer)
            _TotalPkgs = value
        End Set
    End Property
    Property TotalPermits() As Integer
        Get
            Return _TotalPermits
        End Get
        Set(ByVal value As Integer)
            _TotalPermits = value
        End Set
    End Property

    Property Permit() As permit
        Get
            Return _permit
        End Get
        Set(ByVal value As permit)
            _permit = value
        End Set
    End Property

    Property QueriedPermits() As Integer
        Get
            Return _QueriedPermits
        End Get
        Set(ByVal value As Integer)
            _QueriedPermits = value
        End Set
    End Property
    Property ApprovedPermits() As Integer
        Get
            Return _ApprovedPermits
        End Get
        Set(ByVal value As Integer)
            _ApprovedPermits = value
        End Set
    End Property
    Property PendingPermits() As Integer
        Get
            Return _PendingPermits
        End Get
        Set(ByVal value As Integer)
            _PendingPermits = value
        End Set
    End Property
    Property SupplierInvoice() As String
        Get
            Return _SupplierInvoice
        End Get
        Set(ByVal value As String)
            _SupplierInvoice = value
        End Set
    End Property
    Property UCR() As String
        Get
            Return _UCR
        End Get
        Set(ByVal value As String)
            _UCR = value
        End Set
    End Property
    Property Declaration() As String
        Get
            Return _Declaration
        End Get
        Set(ByVal value As String)
            _Declaration = value
        End Set
    End Property

    ''' <summary>
    ''' No As clause, so the property is typed Object; Exm must be assigned.
    ''' </summary>
    ReadOnly Property ExamStatusRemarks()
        Get
            Return Exm.relNotes
        End Get
    End Property
    ReadOnly Property ComplianceDaysSpent()
        Get
            ' Working days from the compliance date to the DO issue date, or to today while the DO
            ' date still equals the literal. IIf evaluates both branches and yields Object, which
            ' late binding turns back into a Date for the helper.
            Return GettingWorkingDaysBetween(_com.compliancedate, IIf(_com.DateDOIssued = "01-01-2001", Now.Date, _com.DateDOIssued))
        End Get
    End Property
    ReadOnly Property CCVRDays()
        Get
            ' Working days from IDF submission until the FCVR was received, or until today if it
            ' has not been received yet.
            Return GettingWorkingDaysBetween(_idf.idfdatesubmitted, IIf(_fcvr.datereceived = "01-01-2001", Now.Date, _fcvr.datereceived))
        End Get
    End Property
    ReadOnly Property CCVRDelayDays()
        Get
            ' Calendar days since the FCVR arrived. While it has not arrived, both ends are today,
            ' so the result is 0; received three days ago gives 3.
            Return DateDiff(DateInterval.Day, IIf(_fcvr.datereceived = "01-01-2001", Now.Date, _fcvr.datereceived), Now.Date)
        End Get
    End Property
    ReadOnly Property WaitingForDutyDays()
        Get

            ' Any exception, such as an unassigned fcvr or boe, makes this return 0; the other
            ' counters have no such guard and throw instead.
            Try
                Return DateDiff(DateInterval.Day, fcvr.datereceived, IIf(boe.datedutypaid = "01-01-2001", Now.Date, boe.datedutypaid))
            Catch ex As Exception
                Return 0
            End Try
        End Get
    End Property
    ReadOnly Property DutyDelayDays()
        Get
            ' Calendar days since duty was paid, or 0 while the payment date still equals the
            ' literal.
            Return DateDiff(DateInterval.Day, IIf(boe.datedutypaid = "01-01-2001", Now.Date, boe.datedutypaid), Now.Date)
        End Get
    End Property

    ReadOnly Property NewBLDelayDays()
        Get
            ' Calendar days from document receipt until the new BL was sent for IDF, or until
            ' today if not yet sent.
            Return DateDiff(DateInterval.Day, DateDocReceived, IIf(NewBL.DateBLSentForIDF = "01-01-2001", Now.Date, NewBL.DateBLSentForIDF))
        End Get
    End Property
    ReadOnly Property BillDaysSpent()
        Get
            ' These Bil counters all run to today. An unset Bil date holds Date's default, which
            ' the helper remaps to the literal before counting.
            Return GettingWorkingDaysBetween(Bil.BillDate, Now.Date)
        End Get
    End Property
    ReadOnly Property DispatchedDaysSpent()
        Get
            Return GettingWorkingDaysBetween(Bil.DateDispatched, Now.Date)
        End Get
    End Property
    ReadOnly Property FileReceivedDaysSpent()
        Get
            Return GettingWorkingDaysBetween(Bil.AccountsDateFileReceived, Now.Date)
        End Get
    End Property

    ReadOnly Property deliveredDaysSpent()
        Get
            Return GettingWorkingDaysBetween(Bil.DateBillDelivered, Now.Date)
        End Get
    End Property

    Property Critical() As Boolean
        Get
            Return _Critical
        End Get
        Set(ByVal value As Boolean)
            _Critical = value
        End Set
    End Property

    Property LastDateUpdated() As Date
        Get
            Return _LastDateUpdated
        End Get
        Set(ByVal value As Date)
            _LastDateUpdated = value
        End Set
    End Property

    Property DateDocReceived() As Date
        Get
            Return _DateDocReceived
        End Get
        Set(ByVal value As Date)
            _DateDocReceived = value
        End Set
    End Property
    Property TrackingConso() As trackingconsolidation
        Get
            Return _trackingConso
        End Get
        Set(ByVal value As trackingconsolidation)
            _trackingConso = value
        End Set
    End Property

    Property FreightTerms() As String
        Get
            Return _FreightTerms
        End Get
        Set(ByVal value As String)
            _FreightTerms = value
        End Set
    End Property

    Property Bil() As trackingBLBill
        Get
            Return _bil
        End Get
        Set(ByVal value As trackingBLBill)
            _bil = value
        End Set
    End Property
    Property ShipLine() As trackingshippingline
        Get
            Return _shipLine
        End Get
        Set(ByVal value As trackingshippingline)
            _shipLine = value
        End Set
    End Property
    Property DateCleared() As Date
        Get
            Return _DateCleared
        End Get
        Set(ByVal value As Date)
            _DateCleared = value
        End Set
    End Property
    Property PlaceOfDelivery() As String
        Get
            Return _PlaceOfDelivery
        End Get
        Set(ByVal value As String)
            _PlaceOfDelivery = value
        End Set
    End Property
    Property DelayReason() As String
        Get
            Return _delayReason.ToUpper()

        End Get
        Set(ByVal value As String)
            _delayReason = value.ToUpper()
        End Set
    End Property
    Property DelayReasonUpdate() As String
        Get
            Return _DelayReasonUpdate.ToUpper()

        End Get
        Set(ByVal value As String)
            _DelayReasonUpdate = value.ToUpper()
        End Set
    End Property

    Property NewBL() As trackingNewBLsReceived
        Get
            Return _newBL
        End Get
        Set(ByVal value As trackingNewBLsReceived)
            _newBL = value
        End Set
    End Property
    ReadOnly Property DaysInPort() As Integer
        Get
            ' Calendar days from the vessel eta to clearance, or to today when DateCleared matches
            ' either literal. With eta ten days ago and no clearance this gives 10.
            Return DateDiff(DateInterval.Day, oceanmaster.eta, IIf(DateCleared = "01-01-2001" Or DateCleared = "01-01-001", Now.Date, DateCleared))
        End Get
    End Property
    ReadOnly Property DemDaysInPort() As Integer
        Get
            ' Picks the start point from a chain of payments: shipping line, then exam, then
            ' delivery. Each branch requires the later stage to follow the earlier one. E.g. eta
            ' day 0, shipping line paid day 5, exam and delivery unset (Date's default, earlier
            ' than any real date), not cleared, today day 12: the first branch applies and returns
            ' 7.
            If ShipLine.DateDemurragePaid > oceanmaster.eta And Exm.ExamDemurragePaidDate < ShipLine.DateDemurragePaid Then
                Return DateDiff(DateInterval.Day, ShipLine.DateDemurragePaid, IIf(DateCleared = "01-01-2001" Or DateCleared = "01-01-0001", Now.Date, DateCleared)) 'demurrage days will count from shipping line demurrage payment date
            ElseIf Exm.ExamDemurragePaidDate > ShipLine.DateDemurragePaid And rel.DelDemurragePaidDate < Exm.ExamDemurragePaidDate Then
                Return DateDiff(DateInterval.Day, Exm.ExamDemurragePaidDate, IIf(DateCleared = "01-01-2001" Or DateCleared = "01-01-0001", Now.Date, DateCleared)) 'demurrage days will count from exam demurrage payment date
            ElseIf rel.DelDemurragePaidDate > Exm.ExamDemurragePaidDate Then
                Return DateDiff(DateInterval.Day, rel.DelDemurragePaidDate, IIf(DateCleared = "01-01-2001" Or DateCleared = "01-01-0001", Now.Date, DateCleared)) 'demurrage days will count from Delivery demurrage payment date
            Else
                ' No payment in the chain follows its predecessor, so the count runs from eta, the
                ' same as DaysInPort.
                Return DateDiff(DateInterval.Day, oceanmaster.eta, IIf(DateCleared = "01-01-2001" Or DateCleared = "01-01-0001", Now.Date, DateCleared))
            End If

        End Get
    End Property




    ReadOnly Property DaysInDemurrage() As Integer
        Get
            ' If any payment in the chain is later than the one before it, demurrage counts from
            ' that payment with no free days deducted. Otherwise the free days come off the days
            ' in port.
            If ShipLine.DateDemurragePaid > oceanmaster.eta Or Exm.ExamDemurragePaidDate > ShipLine.DateDemurragePaid Or rel.DelDemurragePaidDate > Exm.ExamDemurragePaidDate Then
                Return DemDaysInPort
            Else
                ' E.g. 20 days in port with 14 free gives 6. Nothing clamps the result, so it is
                ' negative while the container is still inside its free period.
                Return DaysInPort - oceanmaster.FreeDemurrageDays
            End If

        End Get
    End Property


    ReadOnly Property FirstDaysInDemurrage() As Integer
        Get

            ' Always the free-period calculation, ignoring any demurrage payments.
            Return DaysInPort - oceanmaster.FreeDemurrageDays

        End Get
    End Property
    ReadOnly Property ExamDaysInDemurrage() As Integer
        Get
            ' Both payment dates must be later than Date's default, meaning both were recorded,
            ' and the exam payment must come after the shipping line payment.
            If Exm.ExamDemurragePaidDate > "01-01-0001" And ShipLine.DateDemurragePaid > "01-01-0001" And Exm.ExamDemurragePaidDate > ShipLine.DateDemurragePaid Then 'demurrage days will count from exam demurrage payment date
                ' Days between the two payments, e.g. shipping line paid on day 5 and exam paid on
                ' day 9 gives 4.
                Return DateDiff(DateInterval.Day, ShipLine.DateDemurragePaid, Exm.ExamDemurragePaidDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            Else
                Return DaysInDemurrage
            End If

        End Get
    End Property
    ReadOnly Property RelDaysInDemurrage() As Integer
        Get
            ' Only the delivery payment is checked for being recorded; it must then be later than
            ' the exam payment date.
            If rel.DelDemurragePaidDate > "01-01-0001" And rel.DelDemurragePaidDate > Exm.ExamDemurragePaidDate Then
                ' Days from the exam payment to the delivery payment, e.g. exam on day 9 and
                ' delivery on day 15 gives 6.
                Return DateDiff(DateInterval.Day, Exm.ExamDemurragePaidDate, rel.DelDemurragePaidDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1)
            Else
                Return DaysInDemurrage
            End If

        End Get
    End Property
    ReadOnly Property DaysInDemurrageTotalDem() As Integer
        Get
            ' Like DaysInDemurrage but considers only the shipping line payment. A payment after
            ' eta counts from that payment; otherwise free days are deducted from days in port.
            If ShipLine.DateDemurragePaid > oceanmaster.eta Then
                Return DemDaysInPort
            Else
                Return DaysInPort - oceanmaster.FreeDemurrageDays

            End If
        End Get
    End Property
    Property HouseStatus() As String
        Get
            Return _HouseStatus
        End Get
        Set(ByVal value As String)
            _HouseStatus = value
        End Set
    End Property
    Property ClientBLReference() As String
        Get
            Return _ClientBLReference
        End Get
        Set(ByVal value As String)
            _ClientBLReference = value
        End Set
    End Property

    Property BLJobNumber As String

    Property PONumber As String

    ''' <summary>
    ''' Read by housecomboconsignee; kept apart from consignee, which housecombo reads.
    ''' </summary>
    Property ConsignedTo As client

    ''' <summary>
    ''' Every argument is optional. Omitted Decimals become 0, Booleans False and Dates Date's
    ''' default, while TotalPkgs defaults to 1, FreightTerms to "PREPAID" and showInManifest to
    ''' True. Stage objects default to Nothing, which leaves the day counters unusable until they
    ''' are assigned.
    ''' </summary>
    Sub New(Optional pnorrarixid As Integer = 0,
            Optional pconsignee As client = Nothing,
            Optional pnotify As String = "",
            Optional poceanmaster As OceanMaster = Nothing,
            Optional pbilloflading As String = "",
            Optional pweight As Decimal = Nothing,
            Optional pvolume As Decimal = Nothing,
            Optional pnotes As String = "",
            Optional ptrackingstatus As String = "",
            Optional puser As User = Nothing,
            Optional pstamp As Date = Nothing,
            Optional pagentConsignee As Boolean = Nothing,
            Optional pagentNotify As Boolean = Nothing,
            Optional pcontainerStatus As String = "",
            Optional pidf As trackingidf = Nothing,
            Optional pfcvr As trackingfcvr = Nothing,
            Optional pboe As trackingboe = Nothing,
            Optional pcom As trackingcompliance = Nothing,
            Optional prel As trackingrelease = Nothing,
            Optional pShowInManifest As Boolean = True,
            Optional pExam As trackingRelExam = Nothing,
            Optional pJobDescription As String = "",
            Optional pPermit As permit = Nothing,
            Optional pTotalPkgs As Integer = 1,
            Optional pTotalPermits As Integer = 0,
            Optional pPendingPermits As Integer = 0,
            Optional pQueriedPermits As Integer = 0,
            Optional pApprovedPermits As Integer = 0,
            Optional pSupplierInvoice As String = "",
            Optional pUCR As String = "",
            Optional pDeclaration As String = "",
            Optional pCritical As Boolean = False,
            Optional pLastDateUpdated As Date = Nothing,
            Optional pDateDocReceived As Date = Nothing,
            Optional pTrackingConso As trackingconsolidation = Nothing,
            Optional pfreightTerms As String = "PREPAID",
            Optional pBill As trackingBLBill = Nothing,
            Optional pShpLine As trackingshippingline = Nothing,
            Optional pDateCleared As Date = Nothing, Optional pPlaceOfDelivery As String = "", Optional pDelayReason As String = "", Optional pDelayReasonUpdate As String = "", Optional pNewBL As trackingNewBLsReceived = Nothing, Optional pHouseStatus As String = "", Optional pClientBLReference As String = "", Optional pIncotem As String = "", Optional pBLJobNumber As String = "", Optional pPONumber As String = "", Optional pConsignedTo As client = Nothing)
        _norrarixid = pnorrarixid
        _consignee = pconsignee
        _notify = pnotify
        _oceanmaster = poceanmaster
        _billoflading = pbilloflading
        ' Some members are set through their fields and others through their properties. This
        ' matters only where a setter transforms the value, as the uppercasing setters do.
        trackingstatus = ptrackingstatus
        _weight = pweight
        _volume = pvolume
        ' Stored through the field, so the notes are not uppercased until they are read.
        _notes = pnotes
        _user = puser
        _stamp = pstamp
        _agentConsignee = pagentConsignee
        _agentNotify = pagentNotify
        _container_status = pcontainerStatus
        _showinmanifest = pShowInManifest
        _idf = pidf
        _fcvr = pfcvr
        _boe = pboe
        _com = pcom
        _rel = prel
        Exm = pExam
        ' Passes through the uppercasing setter, so pJobDescription must not be Nothing.
        JobDescription = pJobDescription
        TotalPermits = pTotalPermits
        TotalPkgs = pTotalPkgs
        Permit = pPermit
        ApprovedPermits = pApprovedPermits
        QueriedPermits = pQueriedPermits
        PendingPermits = pPendingPermits
        Declaration = pDeclaration
        UCR = pUCR
        SupplierInvoice = pSupplierInvoice
        Critical = pCritical
        LastDateUpdated = pLastDateUpdated
        DateDocReceived = pDateDocReceived
        TrackingConso = pTrackingConso
        FreightTerms = pfreightTerms
        Bil = pBill
        ShipLine = pShpLine
        DateCleared = pDateCleared
        PlaceOfDelivery = pPlaceOfDelivery
        ' Both delay setters uppercase, so Nothing must not be passed for pDelayReason or
        ' pDelayReasonUpdate.
        DelayReason = pDelayReason
        DelayReasonUpdate = pDelayReasonUpdate
        NewBL = pNewBL
        HouseStatus = pHouseStatus
        ClientBLReference = pClientBLReference
        Incotem = pIncotem
        BLJobNumber = pBLJobNumber
        PONumber = pPONumber
        ConsignedTo = pConsignedTo
    End Sub

    ''' <summary>
    ''' Counts days from startDate to endDate inclusive, minus the Sundays and Mondays crossed. Week
    ''' boundaries counted by DateDiff stand in for those days, so only the difference between the
    ''' dates matters.
    ''' </summary>
    Function GettingWorkingDaysBetween(startDate As Date, endDate As Date) As Integer
        ' Any exception leaves the Try without a Return, so the function yields Integer's default
        ' 0.
        Try
            Dim allDays As Integer
            Dim weekendDays As Integer
            Dim mondaysHoliday As Integer
            Dim workingdays As Integer

            ' Date's default value, which an unset Date holds, is remapped to the literal so that
            ' unset dates count from there instead.
            If startDate = "01-01-0001" Then startDate = "01-01-2001"
            If endDate = "01-01-0001" Then endDate = "01-01-2001"
            ' Plus one makes the range inclusive: equal start and end dates give 1.
            allDays = DateDiff(DateInterval.Day, startDate, endDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) + 1 'Including Sundays
            ' Counts the Sunday week boundaries crossed, which is the number of Sundays after
            ' startDate up to endDate.
            weekendDays = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Sunday, FirstWeekOfYear.Jan1) 'ie Sundays

            ' Counts the Monday week boundaries crossed in the same way, so each Monday in the
            ' range is also removed.
            mondaysHoliday = DateDiff(DateInterval.WeekOfYear, startDate, endDate, FirstDayOfWeek.Monday, FirstWeekOfYear.Jan1) 'ie mondaysHoliday

            ' E.g. Friday to the following Tuesday: allDays 5, one Sunday, one Monday, giving 3
            ' (Friday, Saturday, Tuesday). If endDate is before startDate, the terms go negative.
            workingdays = allDays - weekendDays - mondaysHoliday
            Return workingdays
        Catch
        End Try
    End Function

End Class
