' Holds one export or import permit record and moves it to and from a MySQL database, mostly
' through stored procedures plus one text query built at run time. Property setters normalise some
' values as they are stored, and the add, edit, select and delete methods read those properties
' into parameters of the instance's shared command _cm. Every database method calls connect(),
' points _cm at _cn, runs the command and closes the connection in its Finally block. Read methods
' turn each result row into a new exportpermit and collect them in an ArrayList. Errors are shown
' in a message box and returned to the caller as Nothing, False or 0 instead of being thrown.
Imports MySql.Data.MySqlClient
<Serializable()> _
Public Class exportpermit


    ''' <summary>
    ''' Holds the export permit id; EditImportPermit and deleteImportPermit send this same value as
    ''' the import permit id, and SelectImportPermitByHouseID fills it from ImportPermitID.
    ''' </summary>
    Dim _exportPermitID As Integer
    ''' <summary>
    ''' Stored as an Integer even though the NoOfContainers property exposes it as a Decimal, so any
    ''' fractional part is lost when the value is set.
    ''' </summary>
    Dim _NoOfContainers As Integer
    Dim _permitDate As Date
    Dim _dateApplied As Date
    ''' <summary>
    ''' Read methods fill this with a new logbook built with id 0 and default values.
    ''' SelectLoadingAllPendingExportPermits uses the row's logID as the id instead, and
    ''' SelectImportPermitByHouseID leaves it Nothing.
    ''' </summary>
    Dim _logBook As logbook
    Dim _shipAgent As shippingagent
    ''' <summary>
    ''' Always holds an upper-cased value, because the only writer is the permitNumber setter.
    ''' </summary>
    Dim _permitNumber As String
    Dim _contractNumber As String
    Dim _totalQty As Integer
    Dim _permitDescription As String
    Dim _declarationNumber As String
    ''' <summary>
    ''' The add and edit methods read user.userid, so this must be set before they are called.
    ''' </summary>
    Dim _user As User
    Dim _status As String
    Dim _companyCode As String
    Dim _remarks As String
    ''' <summary>
    ''' The import-permit methods send permitid from this object, so it must be set before
    ''' addImportPermit or EditImportPermit.
    ''' </summary>
    Dim _permit As permit
    ''' <summary>
    ''' A single command object is shared by all database methods of this instance. Each method that
    ''' sends parameters clears them first, so values from an earlier call are not sent again.
    ''' </summary>
    Dim _cm As New MySqlCommand
    ''' <summary>
    ''' The import-permit methods send this object's norrarixid to link the permit to that record.
    ''' </summary>
    Dim _shipment As norrarix
    Public Property Remarks() As String
        Get
            Return _remarks
        End Get
        Set(ByVal Value As String)
            _remarks = Value
        End Set

    End Property
    Public Property Permit() As permit
        Get
            Return _permit
        End Get
        Set(ByVal Value As permit)
            _permit = Value
        End Set
    End Property

    Public Property DeclarationNumber() As String
        Get
            Return _declarationNumber
        End Get
        Set(ByVal Value As String)
            _declarationNumber = Value
        End Set
    End Property

    Public Property Agency() As shippingagent
        Get
            Return _shipAgent
        End Get
        Set(ByVal Value As shippingagent)
            _shipAgent = Value
        End Set
    End Property

    Public Property contractNumber() As String
        Get
            Return _contractNumber
        End Get
        Set(ByVal Value As String)
            _contractNumber = Value
        End Set
    End Property

    Public Property CompanyCode() As String
        Get
            Return _companyCode
        End Get
        Set(ByVal Value As String)
            _companyCode = Value
        End Set
    End Property

    Public Property PermitStatus() As String
        Get
            Return _status
        End Get
        Set(ByVal Value As String)
            _status = Value
        End Set
    End Property
    ''' <summary>
    ''' Holds the export permit id for export calls and the import permit id for import calls.
    ''' </summary>
    Public Property exportPermitID() As Integer
        Get
            Return _exportPermitID
        End Get
        Set(ByVal Value As Integer)
            _exportPermitID = Value
        End Set

    End Property
    ''' <summary>
    ''' The Decimal passes through Convert.ToInt32, which rounds half to even: 2.5 is stored as 2
    ''' and 3.5 as 4. A value outside the Int32 range throws OverflowException. The getter always
    ''' returns a whole number.
    ''' </summary>
    Public Property NoOfContainers() As Decimal
        Get
            Return New Decimal(_NoOfContainers)
        End Get
        Set(ByVal Value As Decimal)
            _NoOfContainers = Convert.ToInt32(Value)
        End Set

    End Property

    ''' <summary>
    ''' Upper-cases the value both when it is set and when it is read, so "ep-12a" is stored and
    ''' returned as "EP-12A". Setting Nothing throws, because ToUpper is called on the value.
    ''' </summary>
    Public Property permitNumber() As String
        Get
            Return _permitNumber.ToUpper()
        End Get
        Set(ByVal Value As String)
            _permitNumber = Value.ToUpper()
        End Set
    End Property

    Public Property totalQty() As Integer
        Get
            Return _totalQty
        End Get
        Set(ByVal Value As Integer)
            _totalQty = Value
        End Set
    End Property
    ''' <summary>
    ''' Upper-cases the value in the same way as permitNumber, and setting Nothing also throws here.
    ''' </summary>
    Public Property permitDescription() As String
        Get
            Return _permitDescription.ToUpper()
        End Get
        Set(ByVal Value As String)
            _permitDescription = Value.ToUpper()
        End Set
    End Property
    ''' <summary>
    ''' The import-permit methods read norrarixid from this object. SelectImportPermitByHouseID
    ''' fills it with a norrarix that carries only the house bill of lading and the job description.
    ''' </summary>
    Public Property ImportShipment() As norrarix
        Get
            Return _shipment
        End Get
        Set(ByVal Value As norrarix)
            _shipment = Value
        End Set
    End Property
    Public Property logBook() As logbook
        Get
            Return _logBook

        End Get
        Set(ByVal Value As logbook)
            _logBook = Value
        End Set


    End Property
    Public Property user() As User
        Get
            Return _user
        End Get
            Set(ByVal Value As User)
                _user = Value
            End Set
        End Property
        Public Property permitDate() As Date
            Get
                Return _permitDate
            End Get
            Set(ByVal Value As Date)
                _permitDate = Value
            End Set
        End Property
        Public Property DateApplied() As Date
            Get
                Return _dateApplied
            End Get
            Set(ByVal Value As Date)
                _dateApplied = Value
            End Set
        End Property


    ''' <summary>
    ''' Every argument is optional, so New exportpermit() gives id 0, empty strings, Nothing
    ''' references and default dates. Read methods pass the first twelve arguments positionally, up
    ''' to the company code, and leave remarks, permit, shipment, agency and date applied at their
    ''' defaults. A ptotalQty of Nothing becomes 0. pDeclarationNo defaults to Nothing, which
    ''' DeclarationNumber stores without change.
    ''' </summary>
    Sub New(Optional ByVal pexportPermitID As Integer = 0, Optional ByVal plogBook As logbook = Nothing, Optional ByVal pNoOfContainers As Integer = 0, Optional ByVal puser As User = Nothing, Optional ByVal ppermitDate As Date = Nothing, Optional ByVal pDeclarationNo As String = Nothing, Optional ByVal ppermitNumber As String = "", Optional ByVal pcontractNumber As String = "", Optional ByVal ptotalQty As Integer = Nothing, Optional ByVal pPermitDescription As String = "", Optional ByVal pStatus As String = "", Optional ByVal pCode As String = "", Optional ByVal pRemarks As String = "", Optional ByVal pPermit As permit = Nothing, Optional ByVal pShipment As norrarix = Nothing, Optional ByVal pAgency As shippingagent = Nothing, Optional ByVal pDateApplied As Date = Nothing)
        ' Values are assigned through the properties rather than the fields so the setters'
        ' conversions apply. For example, the container count is converted to an Integer and the
        ' permit number and description are upper-cased.
        Me.NoOfContainers = pNoOfContainers
        Me.logBook = plogBook
        Me.permitDate = ppermitDate

        Me.exportPermitID = pexportPermitID
        Me.DeclarationNumber = pDeclarationNo
        Me.user = puser
        ' ppermitNumber and pPermitDescription must not be Nothing, because their setters call
        ' ToUpper. Their "" defaults avoid that.
        Me.permitNumber = ppermitNumber
        Me.permitDescription = pPermitDescription
        Me.totalQty = ptotalQty
        Me.contractNumber = pcontractNumber
        Me.PermitStatus = pStatus
        Me.CompanyCode = pCode
        Me.Remarks = pRemarks
        Me.Permit = pPermit
        Me.ImportShipment = pShipment
        Me.Agency = pAgency
        Me.DateApplied = pDateApplied
    End Sub
    ''' <summary>
    ''' Sends the export permit fields to the "addexportpermits" procedure and returns the rows it
    ''' produces as new exportpermit objects. Remarks, company code, agency, permit and shipment are
    ''' not sent. Returns Nothing when connect() returns False or when any step throws.
    ''' </summary>
    Public Function addExportPermit() As ArrayList
        Dim dr As MySqlDataReader = Nothing
        Dim returnArr As New ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addexportpermits"
                    ' Clears any parameters left on the shared command by an earlier call on this
                    ' instance before the new ones are added.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pNoOfContainers", Me.NoOfContainers)
                    .Parameters.AddWithValue("pPermitDate", Me.permitDate)
                    .Parameters.AddWithValue("pPermitNumber", Me.permitNumber)
                    .Parameters.AddWithValue("pPermitStatus", Me.PermitStatus)
                    ' Reads userid from the user, so a user of Nothing throws here. The Catch then
                    ' reports the error and the method returns Nothing.
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .Parameters.AddWithValue("pcontractNumber", Me.contractNumber)
                    .Parameters.AddWithValue("pTotalQty", Me.totalQty)
                    .Parameters.AddWithValue("pDeclarationNo", Me.DeclarationNumber)
                    .Parameters.AddWithValue("pPermitDescription", Me.permitDescription)
                    ' The procedure is run with ExecuteReader because it returns rows. Those rows
                    ' are mapped back into objects.
                    dr = .ExecuteReader
                    Dim bd As exportpermit
                    Do While dr.Read
                        ' The id, container count, date, declaration, permit number, contract
                        ' number, description, status and company code come from the row. The
                        ' logbook and user are new objects with id 0, and totalQty is 0. dr
                        ' returns Object values that are converted to the parameter types when the
                        ' call is made. A DBNull in a typed column fails that conversion and ends
                        ' in the Catch.
                        bd = New exportpermit(dr("exportPermitID"), _
                                     New logbook(0, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing), _
                                     dr("NoOfContainers"), _
                                   New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                               dr("PermitDate"), _
                                dr("DeclarationNo"), _
                               (dr("permitNumber")), _
                               (dr("contractNumber")), 0, _
                                     dr("permitDescription"), dr("ExportPermitStatus"), dr("CompanyCode"))
                        returnArr.Add(bd)
                    Loop
                    ' The reader is closed before the method returns. The Finally block then
                    ' closes the connection.
                    dr.Close()
                    Return (returnArr)
                End With
            End If
        Catch ex As Exception
            ' Errors are shown to the user rather than thrown, so a caller only sees Nothing.
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Runs on success, on error and on an early Return. The check skips the close when no
            ' connection was ever assigned to the command.
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        ' This line is reached only when connect() returns False.
        Return Nothing
    End Function

    ''' <summary>
    ''' Inserts an import permit through "addimportpermits" using the linked shipment id, the permit
    ''' id, the user, the dates, the remarks and the description. Returns True once the procedure
    ''' has run. Returns False on any error or when connect() returns False.
    ''' </summary>
    Public Function addImportPermit() As Boolean
        Dim dr As MySqlDataReader = Nothing

        Dim returnArr As New ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "addimportpermits"
                    .Parameters.Clear()
                    ' ImportShipment must already be set. A Nothing value throws here and the
                    ' method returns False.
                    .Parameters.AddWithValue("pNorrarixID", ImportShipment.norrarixid)
                    .Parameters.AddWithValue("pPermitDate", Me.permitDate)
                    .Parameters.AddWithValue("pPermitNumber", Me.permitNumber)
                    .Parameters.AddWithValue("pPermitStatus", Me.PermitStatus)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .Parameters.AddWithValue("pDateApplied", Me.DateApplied)
                    .Parameters.AddWithValue("pPermitRemarks", Me.Remarks)
                    .Parameters.AddWithValue("pPermitDescription", Me.permitDescription)
                    ' Permit must be set, because its permitid identifies which permit type this
                    ' import permit belongs to.
                    .Parameters.AddWithValue("pPermitID", Me.Permit.permitid)
                    ' No rows are read back, so the new row's id does not reach this object.
                    .ExecuteNonQuery()
                    ' Returning from inside Try still runs the Finally block before control leaves
                    ' the method.
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            ' Once this call ends, whether it succeeded or failed, the parameters are cleared and
            ' the shared command is disposed.
            _cm.Parameters.Clear()
            _cm.Dispose()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Updates an import permit through "editimportpermits". It sends the same values as
    ''' addImportPermit plus exportPermitID as pImportPermitID, which identifies the row to change.
    ''' Returns True after the procedure runs and False on error or when connect() returns False.
    ''' </summary>
    Public Function EditImportPermit() As Boolean
        Dim dr As MySqlDataReader = Nothing

        Dim returnArr As New ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editimportpermits"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pNorrarixID", ImportShipment.norrarixid)
                    .Parameters.AddWithValue("pPermitDate", Me.permitDate)
                    .Parameters.AddWithValue("pPermitNumber", Me.permitNumber)
                    .Parameters.AddWithValue("pPermitStatus", Me.PermitStatus)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .Parameters.AddWithValue("pDateApplied", Me.DateApplied)
                    .Parameters.AddWithValue("pPermitDescription", Me.permitDescription)
                    .Parameters.AddWithValue("pPermitID", Me.Permit.permitid)
                    ' The import permit's own id is carried in exportPermitID.
                    .Parameters.AddWithValue("pImportPermitID", Me.exportPermitID)
                    .Parameters.AddWithValue("pPermitRemarks", Me.Remarks)
                    .ExecuteNonQuery()
                    Return True

                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            ' Parameters are cleared here as well as before the call, so this instance's next
            ' command starts empty.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return False
    End Function
    ''' <summary>
    ''' Updates the export permit identified by exportPermitID through "editexportpermits" and
    ''' returns the rows the procedure yields, mapped the same way as in addExportPermit. Returns
    ''' Nothing on error or when connect() returns False.
    ''' </summary>
    Public Function EditExportPermit() As ArrayList
        Dim dr As MySqlDataReader = Nothing
        Dim returnArr As New ArrayList
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "editexportpermits"
                    .Parameters.Clear()
                    ' exportPermitID selects the row to update, so it must be loaded before this
                    ' call.
                    .Parameters.AddWithValue("pexportPermitID", Me.exportPermitID)
                    .Parameters.AddWithValue("pNoOfContainers", Me.NoOfContainers)
                    .Parameters.AddWithValue("pPermitDate", Me.permitDate)
                    .Parameters.AddWithValue("pUserID", Me.user.userid)
                    .Parameters.AddWithValue("pPermitNumber", Me.permitNumber)
                    .Parameters.AddWithValue("pDeclarationNo", Me.DeclarationNumber)
                    .Parameters.AddWithValue("pcontractNumber", Me.contractNumber)
                    .Parameters.AddWithValue("pPermitStatus", Me.PermitStatus)
                    .Parameters.AddWithValue("pPermitDescription", Me.permitDescription)
                    ' The procedure returns rows, so ExecuteReader is used rather than
                    ' ExecuteNonQuery.
                    dr = .ExecuteReader
                    Dim bd As exportpermit
                    Do While dr.Read
                        ' Mapped the same way as in addExportPermit: the logbook and user are new
                        ' objects with id 0, and totalQty is 0.
                        bd = New exportpermit(dr("exportPermitID"), _
                                     New logbook(0, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing), _
                                     dr("NoOfContainers"), _
                                   New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                               dr("PermitDate"), _
                               dr("DeclarationNo"), _
                               (dr("permitNumber")), _
                               (dr("contractNumber")), 0, _
                               dr("permitDescription"), dr("ExportPermitStatus"), dr("CompanyCode"))
                        returnArr.Add(bd)
                    Loop
                    dr.Close()
                    Return (returnArr)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Splits the search text into words and builds a SELECT over ExportPermits joined to
    ''' oceanmasters. A row matches when any word appears anywhere in any of three columns. Each
    ''' word becomes a parameter, so the command text contains only parameter names. Returns one
    ''' list entry per matching row, or Nothing on error.
    ''' </summary>
    Public Function searchExportPermit(ByVal sql As String) As ArrayList
        Dim dr As MySqlDataReader
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    Dim fsql As String = ""
                    Dim isql As String = ""
                    Dim headersql As String = ""
                    ' These columns are compared with LIKE for every word. The om. prefix refers
                    ' to the oceanmasters alias in the FROM clause.
                    Dim fields As String() = New String() {"ExportPermitbalance", "om.ExportPermitoflading", "vendor"}
                    ' Empty words from repeated or trailing spaces are dropped. A blank search
                    ' keeps one empty word, whose pattern "%%" matches every non-null value in
                    ' the three fields.
                    Dim srcstr As String() = sql.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
                    If srcstr.Length = 0 Then srcstr = New String() {""}
                    Dim wordIndex As Integer = 0
                    ' Clears the parameters before @w0, @w1 and so on are added, so an earlier
                    ' call's parameters are not mixed in.
                    .Parameters.Clear()
                    For Each word As String In srcstr
                        ' fsql is empty for the first word and ") or (" afterwards, so each word's
                        ' conditions form their own bracketed group.
                        headersql += fsql
                        isql = ""
                        For Each field As String In fields
                            ' isql is empty before the first column and " or " before each later
                            ' one, which joins the three LIKE tests for one word.
                            headersql += isql
                            headersql += field + " like @w" & wordIndex
                            isql = " or "
                        Next
                        ' The word's text goes in only as a parameter value, wrapped in % on both
                        ' sides. A % or _ typed by the user still acts as a LIKE wildcard.
                        .Parameters.AddWithValue("@w" & wordIndex, "%" + word + "%")
                        wordIndex += 1
                        fsql = ") or ("
                    Next
                    ' For the search "acme 12" this builds: select * ... and ((ExportPermitbalance
                    ' like @w0 or om.ExportPermitoflading like @w0 or vendor like @w0) or
                    ' (ExportPermitbalance like @w1 or ... vendor like @w1)), with @w0 = "%acme%"
                    ' and @w1 = "%12%".
                    headersql = "select * from ExportPermits bl,oceanmasters om where bl.oceanmasterid=om.oceanmasterid and ((" + headersql + "))"
                    .CommandText = headersql
                    ' The command type is set to Text because _cm may still be set to
                    ' StoredProcedure from an earlier call on this instance.
                    .CommandType = CommandType.Text
                    Dim returnarray As New ArrayList
                    dr = .ExecuteReader
                    Dim g As exportpermit
                    Do While dr.Read
                        g = New exportpermit()
                        returnarray.Add(g)
                    Loop
                    dr.Close()
                    Return (returnarray)
                End With
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs the "selectExportPermitbyMaster" procedure without adding any parameters. Returns one
    ''' exportpermit per row, each built with the constructor's defaults. Returns Nothing on error
    ''' or when connect() returns False.
    ''' </summary>
    Public Function selectExportPermitbyMaster() As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExportPermitbyMaster"

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim arrayL As New ArrayList

                    Dim g As exportpermit

                    Do While dr.Read

                        g = New exportpermit()
                        arrayL.Add(g)
                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs "selectunpaidExportPermits" without adding parameters. Returns one default-built
    ''' exportpermit per row, or Nothing on error or when connect() returns False.
    ''' </summary>
    Public Function selectunpaidExportPermits() As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectunpaidExportPermits"

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim arrayL As New ArrayList

                    Dim g As exportpermit

                    Do While dr.Read

                        g = New exportpermit()
                        arrayL.Add(g)
                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs "selectpaidunpaidExportPermits" without adding parameters. Returns one default-built
    ''' exportpermit per row, or Nothing on error or when connect() returns False.
    ''' </summary>
    Public Function selectpaidunpaidExportPermits() As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectpaidunpaidExportPermits"

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim arrayL As New ArrayList

                    Dim g As exportpermit

                    Do While dr.Read

                        g = New exportpermit()
                        arrayL.Add(g)
                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Lists export permits between two dates by passing adate1 and adate2 to
    ''' "selectExportPermitList" as pdatefrom and pdateto. Rows are mapped the same way as in
    ''' addExportPermit.
    ''' </summary>
    Public Function selectExportPermitList(ByVal adate1 As Date, ByVal adate2 As Date) As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectExportPermitList"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pdatefrom", adate1)
                    .Parameters.AddWithValue("pdateto", adate2)

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim arrayL As New ArrayList

                    Dim g As exportpermit

                    Do While dr.Read

                        ' The logbook and user are new objects with id 0, and totalQty is 0. The
                        ' remaining constructor arguments keep their defaults.
                        g = New exportpermit(dr("exportPermitID"), _
                                           New logbook(0, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing), _
                                              dr("NoOfContainers"), _
                                 New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                              dr("PermitDate"), dr("DeclarationNo"), dr("permitNumber"), dr("contractNumber"), 0, _
                                              dr("permitDescription"), dr("ExportPermitStatus"), dr("CompanyCode"))

                        arrayL.Add(g)
                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            ' The Catch does not return. After Finally closes the connection, control reaches the
            ' Return Nothing below.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, "ExportPermit List")

        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs "selectvendors4payment" without adding parameters. Returns one default-built
    ''' exportpermit per row, or Nothing on error or when connect() returns False.
    ''' </summary>
    Public Function selectvendors4payment() As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectvendors4payment"

                    Dim dr As MySqlDataReader = .ExecuteReader
                    Dim arrayL As New ArrayList

                    Dim g As exportpermit

                    Do While dr.Read

                        g = New exportpermit()
                        arrayL.Add(g)
                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Runs "selectPendingExportPermits" without adding parameters. Rows are mapped the same way as
    ''' in addExportPermit.
    ''' </summary>
    Public Function selectPendingExportPermits() As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandText = "selectPendingExportPermits"
                    .CommandType = CommandType.StoredProcedure
                    Dim arrayL As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim g As exportpermit
                    Do While dr.Read
                        g = New exportpermit(dr("exportPermitID"), _
                                           New logbook(0, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing), _
                                           dr("NoOfContainers"), _
                                         New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                     dr("PermitDate"), _
                                      dr("DeclarationNo"), _
                                     (dr("permitNumber")), _
                                     (dr("contractNumber")), 0, _
                                           dr("permitDescription"), dr("ExportPermitStatus"), dr("CompanyCode"))
                        arrayL.Add(g)
                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Looks up export permits by this object's permitNumber, so that property must be set first.
    ''' Because the getter upper-cases the value, setting "ep-12" sends "EP-12". Rows are mapped the
    ''' same way as in addExportPermit.
    ''' </summary>
    Public Function SelectExportPermitByPermitNumber() As ArrayList

        Try
            Dim arrayL As New ArrayList
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandText = "SelectExportPermitByPermitNumber"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    With .Parameters
                        ' The permit number is the procedure's only input.
                        .AddWithValue("pPermitNumber", Me.permitNumber)
                    End With
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim g As exportpermit
                    Do While dr.Read
                        g = New exportpermit(dr("exportPermitID"), _
                                           New logbook(0, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing), _
                                           dr("NoOfContainers"), _
                                 New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                    dr("PermitDate"), _
                                      dr("DeclarationNo"), _
                                     (dr("permitNumber")), _
                                     (dr("contractNumber")), 0, _
                                               dr("permitDescription"), dr("ExportPermitStatus"), dr("CompanyCode"))
                        arrayL.Add(g)
                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' An overload with no date arguments that runs "SelectExportPermitList" without adding
    ''' parameters. Rows are mapped the same way as in the dated overload.
    ''' </summary>
    Public Function selectExportPermitList() As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandText = "SelectExportPermitList"
                    .CommandType = CommandType.StoredProcedure
                    Dim arrayL As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim g As exportpermit
                    Do While dr.Read
                        g = New exportpermit(dr("exportPermitID"), _
                                           New logbook(0, Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing), _
                                           dr("NoOfContainers"), _
                                 New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                    dr("PermitDate"), _
                                      dr("DeclarationNo"), _
                                     (dr("permitNumber")), _
                                     (dr("contractNumber")), 0, _
                                               dr("permitDescription"), dr("ExportPermitStatus"), dr("CompanyCode"))
                        arrayL.Add(g)
                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Runs the "SelectExportPermitsNotAllowed" procedure. Each row's logbook gets the row's logID,
    ''' the description comes from LoadingpermitDescription, and status and company code are set to
    ''' "". Returns Nothing on error or when connect() returns False.
    ''' </summary>
    Public Function SelectLoadingAllPendingExportPermits() As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandText = "SelectExportPermitsNotAllowed"
                    .CommandType = CommandType.StoredProcedure
                    Dim arrayL As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim g As exportpermit
                    Do While dr.Read

                        ' Unlike the other readers, this one keeps a real logbook id so callers
                        ' can tell which log entry each permit belongs to.
                        g = New exportpermit(dr("exportPermitID"), _
                                                New logbook(dr("logID"), Nothing, Nothing, Date.MinValue, Nothing, Date.MinValue, Nothing, Nothing, Nothing, "", "", Nothing, True, "", 0D, "", False, Nothing, 0D, 0D, 0D, "", 1, Nothing), dr("NoOfContainers"), _
                                                New User(0, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                                                    dr("PermitDate"), _
                                                      dr("DeclarationNo"), _
                                                      (dr("permitNumber")), _
                                                    (dr("contractNumber")), 0, _
                                                    (dr("LoadingpermitDescription")), _
                                                    "", "")


                        arrayL.Add(g)

                    Loop

                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()

        End Try
        Return Nothing
    End Function

    ''' <summary>
    ''' Lists import permits for the linked shipment. Each row becomes an exportpermit that carries
    ''' the import permit id, the user's full name, a permit with its name and shipping agent name,
    ''' and a norrarix with the house bill of lading and job description. Returns Nothing on error
    ''' or when connect() returns False.
    ''' </summary>
    Public Function SelectImportPermitByHouseID() As ArrayList
        Try
            If connect() Then

                With _cm
                    .Connection = _cn
                    .CommandText = "SelectImportPermitByHouseID"
                    .CommandType = CommandType.StoredProcedure
                    .Parameters.Clear()
                    ' ImportShipment must be set before this call; only its norrarixid is sent.
                    .Parameters.AddWithValue("pNorrarixID", Me.ImportShipment.norrarixid)
                    Dim arrayL As New ArrayList
                    Dim dr As MySqlDataReader
                    dr = .ExecuteReader
                    Dim g As exportpermit
                    Do While dr.Read

                        ' ImportPermitID goes into exportPermitID. The logbook, declaration and
                        ' agency are Nothing, containers and totalQty are 0, and the contract
                        ' number and company code are "". The status is taken from PermitStatus
                        ' and the remarks from PermitRemarks.
                        g = New exportpermit(dr("ImportPermitID"), Nothing, 0, _
                                          New User(0, dr("Fullname"), "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), _
                               dr("PermitDate"), _
                                        Nothing, _
                               dr("permitNumber"), "", _
                                       0, _
                                        dr("permitDescription"), _
                                         dr("PermitStatus"), "", _
                                     dr("PermitRemarks"), _
                                         New permit(dr("PermitID"), dr("PermitName"), New shippingagent(0, dr("Shippingagentname"), "", "", "", "", "", "", ""), "", Nothing), _
                                         New norrarix(0, Nothing, "", Nothing, dr("Housebilloflading"), 0D, 0D, "", "", Nothing, Date.MinValue, False, False, "", Nothing, Nothing, Nothing, Nothing, Nothing, True, Nothing, dr("JobDescription"), Nothing, 1, 0, 0, 0, 0, "", "", "", False, Date.MinValue, Date.MinValue, Nothing, "PREPAID", Nothing, Nothing, Date.MinValue, "", "", "", Nothing, "", "", "", "", "", Nothing), Nothing, _
                                            dr("DateApplied"))
                        arrayL.Add(g)


                    Loop
                    dr.Close()
                    Return (arrayL)
                End With
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            Return Nothing
        Finally
            ' Parameters are cleared, the connection closed and the shared command disposed,
            ' whether the read succeeded or failed.
            _cm.Parameters.Clear()
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
            _cm.Dispose()
        End Try
        Return Nothing
    End Function
    ''' <summary>
    ''' Deletes the import permit whose id is held in exportPermitID. Returns 1 after the procedure
    ''' runs and 0 when it throws. When connect() returns False, no Return is reached and the
    ''' function gives the Integer default 0.
    ''' </summary>
    Public Function deleteImportPermit() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteImportPermit"
                    .Parameters.Clear()
                    ' exportPermitID must hold the import permit id, as it does for objects
                    ' returned by SelectImportPermitByHouseID.
                    .Parameters.AddWithValue("pImportPermitID", exportPermitID)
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
    End Function

    ''' <summary>
    ''' Deletes the export permit identified by exportPermitID through "deleteExportPermit". Returns
    ''' 1 after the procedure runs and 0 on error. When connect() returns False, no Return is
    ''' reached and the function also gives 0.
    ''' </summary>
    Public Function deleteExportPermit() As Integer
        Try
            If connect() Then
                With _cm
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "deleteExportPermit"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pexportPermitID", exportPermitID)
                    .ExecuteNonQuery()
                    Return 1
                End With
            End If
        Catch ex As Exception
            ' The message box uses an empty title, and the method reports failure by returning 0
            ' instead of throwing.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, "")
            Return 0
        Finally
            If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
        End Try
    End Function


End Class
