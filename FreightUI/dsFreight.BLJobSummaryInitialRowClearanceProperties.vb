' Exposes the columns of a dtBLJobSummaryInitial row as typed properties, so callers can read and
' write clearance, delivery, client and shipping fields without indexing columns by hand. Every
' getter fetches the raw Object through the row indexer, using a column object reached through the
' tabledtBLJobSummaryInitial field. It converts that Object with CType to the property's type. Any
' InvalidCastException, such as the one raised for DBNull, becomes a StrongTypingException that
' keeps the original as its inner exception. Every setter writes straight back through the same
' indexer. The properties share no state besides the row and that table field, and need no call
' order.
Option Strict Off
Option Explicit On

Partial Public Class dsFreight
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtBLJobSummaryInitialRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' On a row whose billofentrynumber column holds DBNull.Value, the conversion below fails,
        ''' so this getter throws instead of returning Nothing or an empty string. Code that may
        ''' meet a missing value has to test the column for DBNull before reading the property.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property billofentrynumber() As String
            Get
                ' Only InvalidCastException is caught. A failure from the indexer itself, such as
                ' reading a row that has been deleted, is a different exception type and passes
                ' through unwrapped.
                Try 
                    ' CType from Object runs the Visual Basic runtime conversion. If the column
                    ' held a non-string value such as the integer 42, the getter would return the
                    ' text "42" rather than fail.
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.billofentrynumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The two literals joined by & _ form one constant message, split only for
                    ' line length. Passing e as the inner exception keeps the original cast
                    ' failure, which is the only way to tell DBNull from some other unconvertible
                    ' value, since the message names DBNull either way.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'billofentrynumber' in table 'dtBLJobSummaryInitial' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                ' Writing through the DataRow indexer lets the column check the value and raises
                ' the table's ColumnChanging and ColumnChanged events. It also records the change
                ' in the row state, so a later GetChanges or adapter update sees it. Any of these
                ' steps may throw from this assignment.
                Me(Me.tabledtBLJobSummaryInitial.billofentrynumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date is a value type, so the getter has no Nothing to hand back for an empty column, and
        ''' the StrongTypingException is its only answer to DBNull. The DebuggerNonUserCode
        ''' attribute on each property lets a debugger with Just My Code step over the accessor and
        ''' report its exceptions at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dateendorsed() As Date
            Get
                Try 
                    ' If the column held a string instead of a Date, the VB runtime would parse it
                    ' under the current culture. The same text could then give different dates on
                    ' machines with different regional settings.
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.dateendorsedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    ' StrongTypingException derives from DataException, so a caller catching
                    ' DataException also catches this failure.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dateendorsed' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                ' A Date argument can never be DBNull, so this setter can fill the column but
                ' never empty it. Clearing it requires writing DBNull.Value through the row
                ' indexer directly.
                Me(Me.tabledtBLJobSummaryInitial.dateendorsedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing to datedutypaid passes Date's default, Date.MinValue, which is stored
        ''' as a real value. The column then reads back Date.MinValue instead of raising the DBNull
        ''' exception, so Nothing does not clear the column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedutypaid() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.datedutypaidColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedutypaid' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.datedutypaidColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Stored text of any length, zero included, reads back as is. Only DBNull makes this
        ''' getter throw, so a blank idfnumber and a missing one are distinct states.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.idfnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfnumber' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.idfnumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Date property converts and stores its own column alone. Nothing here compares
        ''' idfdate with idfdatesubmitted or any other date, so keeping their order sensible is left
        ''' to callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.idfdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdate' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.idfdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reading idfdatesubmitted on a row where it was never set throws even when idfdate on the
        ''' same row is filled, because each getter checks only its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfdatesubmitted() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.idfdatesubmittedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfdatesubmitted' in table 'dtBLJobSummaryInitial' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.idfdatesubmittedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The text is returned as stored, without trimming or case changes, so any padding or
        ''' casing in the data reaches the caller unchanged.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property idfinvoicenumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.idfinvoicenumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'idfinvoicenumber' in table 'dtBLJobSummaryInitial' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.idfinvoicenumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property keeps no length or format rule of its own. Any MaxLength set on
        ''' fcvrnumberColumn is enforced by the column when the setter writes, and shows up as an
        ''' exception from that assignment.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrnumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.fcvrnumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrnumber' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.fcvrnumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' fcvrdateissued and fcvrdatereceived follow the same Date pattern: reading either one on
        ''' an empty column throws, and neither setter can put DBNull back.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdateissued() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.fcvrdateissuedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdateissued' in table 'dtBLJobSummaryInitial' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.fcvrdateissuedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property fcvrdatereceived() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.fcvrdatereceivedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fcvrdatereceived' in table 'dtBLJobSummaryInitial' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.fcvrdatereceivedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' compliancedate keeps any time-of-day part that is stored, because neither the getter nor
        ''' the setter truncates the value to a whole day.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property compliancedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.compliancedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'compliancedate' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.compliancedateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' complianceofficer and examinationofficer are independent text columns. This code does
        ''' not require one to be set before the other, and it ties neither to compliancedate.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property complianceofficer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.complianceofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'complianceofficer' in table 'dtBLJobSummaryInitial' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.complianceofficerColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property examinationofficer() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.examinationofficerColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'examinationofficer' in table 'dtBLJobSummaryInitial' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.examinationofficerColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' scan is held as text rather than a flag or binary value, so callers get whatever string
        ''' is stored, with no interpretation here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property scan() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.scanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'scan' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.scanColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' deliveryallowed is a String, not a Boolean, so callers must compare its text themselves.
        ''' The setter accepts any text, since nothing here limits it to a fixed set of values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property deliveryallowed() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.deliveryallowedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deliveryallowed' in table 'dtBLJobSummaryInitial' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.deliveryallowedColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' nodeliveryreason is read and written independently of deliveryallowed, so nothing here
        ''' stops a reason being stored alongside any deliveryallowed value. Keeping the two
        ''' consistent falls to callers.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property nodeliveryreason() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.nodeliveryreasonColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'nodeliveryreason' in table 'dtBLJobSummaryInitial' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.nodeliveryreasonColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' releasedate follows the Date pattern: reading it before a value is stored throws
        ''' StrongTypingException, and the setter cannot reset it to DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property releasedate() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.releasedateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'releasedate' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.releasedateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' delivered is also text rather than a Boolean, and it is not kept in step with
        ''' datedelivered; setting one leaves the other as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property delivered() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.deliveredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'delivered' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.deliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with every Date setter here, assigning Nothing stores Date.MinValue rather than
        ''' leaving datedelivered empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property datedelivered() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.datedeliveredColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'datedelivered' in table 'dtBLJobSummaryInitial' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.datedeliveredColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each Client property maps one column with the same read and write pattern. The getters
        ''' never combine them, so name, address, city, country and phone are read separately and
        ''' any one can be DBNull while the others are filled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientname() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.ClientnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientname' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.ClientnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.ClientaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientaddress' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.ClientaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.ClientcityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcity' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.ClientcityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientcountry() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.ClientcountryColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientcountry' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.ClientcountryColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Clientphone is plain text, so no digit or format check happens on read or write.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Clientphone() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.ClientphoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Clientphone' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.ClientphoneColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Description is read and written as a whole string; this code neither splits nor shortens
        ''' it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.DescriptionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' NoOfPkgs holds the package count as text while Quantity is an Integer. No conversion
        ''' links them, so the two can disagree, and a non-numeric NoOfPkgs is accepted.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NoOfPkgs() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.NoOfPkgsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NoOfPkgs' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.NoOfPkgsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' housebilloflading is returned exactly as stored; the getter does not check it against
        ''' any other row or column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housebilloflading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.housebillofladingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housebilloflading' in table 'dtBLJobSummaryInitial' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.housebillofladingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property dischargePort() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.dischargePortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dischargePort' in table 'dtBLJobSummaryInitial' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.dischargePortColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Direction is stored as arbitrary text, and the property neither restricts nor interprets
        ''' the values written to it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Direction() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.DirectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Direction' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.DirectionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' DeclarationNumber is a String, so leading zeros or letters in a stored value survive the
        ''' round trip through the getter and setter.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DeclarationNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.DeclarationNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DeclarationNumber' in table 'dtBLJobSummaryInitial' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.DeclarationNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity is the only Integer property in this class. Like the Date properties, it cannot
        ''' be cleared through its setter because an Integer argument is never DBNull, and assigning
        ''' Nothing stores 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Quantity() As Integer
            Get
                Try 
                    ' If the column held a non-integral number, the VB conversion would round it
                    ' with banker's rounding, so 12.5 becomes 12 and 13.5 becomes 14. A value
                    ' beyond Integer's range would raise OverflowException, which this Catch does
                    ' not wrap.
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.QuantityColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quantity' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.QuantityColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' masterStamp gets no default from this code. A row whose column was never assigned throws
        ''' on read unless the column definition itself supplies a default value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property masterStamp() As Date
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.masterStampColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'masterStamp' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.masterStampColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ShippingLinename is returned as stored, and this property does no lookup against other
        ''' data.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ShippingLinename() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.ShippingLinenameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShippingLinename' in table 'dtBLJobSummaryInitial' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.ShippingLinenameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Notes is free text as far as this code goes. Reading it on a row with no note throws, so
        ''' display code that expects an empty note must check for DBNull first.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Notes() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.NotesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Notes' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.NotesColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' housestatus and TrackingStatus are separate text columns, each read and written on its
        ''' own, and a change to one never updates the other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property housestatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.housestatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'housestatus' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.housestatusColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like every property here, the TrackingStatus getter wraps only InvalidCastException, and
        ''' its setter relies entirely on the DataRow indexer for validation.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TrackingStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtBLJobSummaryInitial.TrackingStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TrackingStatus' in table 'dtBLJobSummaryInitial' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtBLJobSummaryInitial.TrackingStatusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
