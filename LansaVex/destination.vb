''' <summary>
''' Holds one destination record (ID, upper-cased name, a rate and a 40 rate) and reads and writes
''' it in MySQL. Each method works on _cn only after MainModule.connect returns True, and a Finally
''' block closes the connection whatever the outcome, so every call opens and closes it on its own.
''' Add, edit and delete run stored procedures through the instance command _cm. The search builds a
''' parameterised LIKE query, and the readers turn each row back into a new destination through the
''' constructor. Failures come back as False, 0 or Nothing, not as exceptions.
''' </summary>
<Serializable>
Public Class destination
	Private _destinationID As Integer
	Private _destinationName As String
	Private _destinationRate As Decimal
	Private _destination40Rate As Decimal
	''' <summary>
	''' Exposed as String but stored in an Integer field, so a set converts the text to a number and
	''' a get returns the number as text. The constructor's Integer argument makes that round trip
	''' through String.
	''' </summary>
	Public Property destinationID() As String
		Get
			Return _destinationID
		End Get
		Set(ByVal value As String)
			_destinationID = value
		End Set
	End Property
	''' <summary>
	''' Both the setter and the getter upper-case the name, and the setter turns Nothing into an
	''' empty string. The constructor always assigns this property, so the getter never reads a
	''' Nothing field.
	''' </summary>
	Public Property destinationName() As String
		Get
			Return _destinationName.ToUpper
		End Get
		Set(ByVal value As String)
			_destinationName = If(value, "").ToUpper
		End Set
	End Property
	Public Property destinationRate() As Decimal
		Get
			Return _destinationRate
		End Get
		Set(ByVal value As Decimal)
			_destinationRate = value
		End Set
	End Property
	Public Property destination40Rate() As Decimal
		Get
			Return _destination40Rate
		End Get
		Set(ByVal value As Decimal)
			_destination40Rate = value
		End Set
	End Property
	''' <summary>
	''' One command per instance, reused by most methods. NonSerialized leaves it out of
	''' serialization, so a deserialized copy holds Nothing here because field initializers do not
	''' run then.
	''' </summary>
	<NonSerialized>
	Dim _cm As New MySql.Data.MySqlClient.MySqlCommand
	Public Sub New(Optional ByVal pdestinationID As Integer = 0,
				   Optional ByVal pDestName As String = "",
				   Optional ByVal pRate As Decimal = 0.00D,
				   Optional ByVal p40Rate As Decimal = 0.00D)
		destinationID = pdestinationID
		destinationName = pDestName
		destinationRate = pRate
		destination40Rate = p40Rate
	End Sub
	''' <summary>
	''' Sends the name and both rates to adddestinationDetails; the ID is not passed. Returns True
	''' once the procedure runs, and False when MainModule.connect fails or after showing the error
	''' in a message box.
	''' </summary>
	Public Function adddestination() As Boolean
		Try
			If MainModule.connect Then
				With _cm
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "adddestinationDetails"
					.Parameters.Clear()
					.Parameters.AddWithValue("pDestination40Rate", destination40Rate)
					.Parameters.AddWithValue("pDestinationRate", destinationRate)
					.Parameters.AddWithValue("pdestinationName", destinationName)
					.ExecuteNonQuery()
					Return True
				End With
			End If
		Catch ex As Exception
			MsgBox(ex.Message)
			Return False
		Finally
			' Runs after every outcome, including the Return inside Try, so the connection is
			' never left open.
			If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
		End Try
		Return False
	End Function
	''' <summary>
	''' Matches each space-separated word against the rate and name columns and returns the rows
	''' where any word matches, ordered by name. Returns Nothing when the connection fails or any
	''' error occurs; a Nothing argument fails at Trim and also yields Nothing.
	''' </summary>
	Public Function searchdestination(ByVal sql As String) As ArrayList
		Try
			If MainModule.connect Then
				With _cm
					.Connection = _cn
					.Parameters.Clear()
					Dim sqlprep As String = "" : Dim sqlfields As String = "" : Dim stmt As String = ""
					Dim flds() As String = {"destinationRate", "destination"}
					' Extra spaces are dropped; only an empty search leaves a "" word. Its
					' pattern "%%" matches every non-null value.
					Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
					Dim critIndex As Integer = 0
					' For the input "nai mom" the loop builds destinationRate like @crit0 or
					' destination like @crit0) or (destinationRate like @crit1 or destination like
					' @crit1, with @crit0 = %nai% and @crit1 = %mom%. The outer double parentheses
					' then balance each group.
					For Each crit As String In words
						stmt += sqlprep
						sqlfields = ""
						Dim critName As String = "@crit" & critIndex
						.Parameters.AddWithValue(critName, "%" & crit & "%")
						For Each fld As String In flds
							stmt += sqlfields
							stmt += fld + " like " & critName
							sqlfields = " or "
						Next
						sqlprep = ") or ("
						critIndex += 1
					Next
					stmt = "select * from cardestinations where ((" & stmt & ")) order by destination"
					.CommandText = stmt
					.CommandType = CommandType.Text
					Dim ar As New ArrayList
					Dim ds As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
					While ds.Read
						' Columns are read by name, so the result must carry destinationID,
						' destination, destinationRate and destination40Rate.
						Dim object1 As New destination(ds("destinationID"), ds("destination"), ds("destinationRate"), ds("destination40Rate"))
						ar.Add(object1)
					End While
					ds.Close()
					Return ar
				End With
			End If
		Catch ex As Exception
		Finally
			If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
		End Try
		Return Nothing
	End Function
	Public Function selectdestination() As ArrayList
		Try
			If MainModule.connect Then
				With _cm
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "selectdestination"
					Dim ds As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
					Dim myArray As New ArrayList
					While ds.Read
						Dim object1 As New destination(ds("destinationID"), ds("destination"), ds("destinationRate"), ds("destination40Rate"))
						myArray.Add(object1)
					End While
					ds.Close()
					Return myArray
				End With
			End If
		Catch ex As Exception
		Finally
			If _cm.Connection IsNot Nothing Then _cm.Connection.Close()
		End Try
		Return Nothing
	End Function
	''' <summary>
	''' Uses its own command rather than _cm and reads only the destination column, so each result
	''' has ID 0 and both rates 0.
	''' </summary>
	Public Function selectpackageDestination() As ArrayList
		Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim dr As MySql.Data.MySqlClient.MySqlDataReader
		Try
			If MainModule.connect Then
				With Cmd
					.Connection = _cn
					.CommandType = CommandType.Text
					.CommandText = "select * from packageexportdestination"
					dr = .ExecuteReader()
					Dim myArray As New ArrayList
					While dr.Read()
						Dim objectd As New destination(0, dr("destination"))
						myArray.Add(objectd)
					End While
					dr.Close()
					Return myArray
				End With
			End If
		Catch ex As Exception
			Return Nothing
		Finally
			If Cmd.Connection IsNot Nothing Then Cmd.Connection.Close()
		End Try
		Return Nothing
	End Function
	''' <summary>
	''' Updates the row that matches destinationID with the current name and rates. Any error
	''' returns False silently, with no message box.
	''' </summary>
	Public Function editdestination() As Boolean
		Try
			If MainModule.connect Then
				With _cm
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "editdestinationDetails"
					.Parameters.Clear()
					.Parameters.AddWithValue("pdestinationID", destinationID)
					.Parameters.AddWithValue("pdestinationName", destinationName)
					.Parameters.AddWithValue("pdestinationRate", destinationRate)
					.Parameters.AddWithValue("pDestination40Rate", destination40Rate)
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
	''' Deletes by destinationID. Returns 1 on success, and 0 on a failed connect or an error,
	''' showing the error text only in the error case.
	''' </summary>
	Public Function deletedestination() As Integer
		Try
			If MainModule.connect Then
				With _cm
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "deletedestination"
					.Parameters.Clear()
					.Parameters.AddWithValue("pdestinationID", destinationID)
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
