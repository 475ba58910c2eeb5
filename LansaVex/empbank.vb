' Holds one payroll employee bank (id, name and bank code) and reads or writes its row in
' payrollempbanks. Every data method first calls MainModule.connect and uses the shared _cn
' connection only when that returns True. Each method closes that connection in Finally. Insert
' and edit report success as a Boolean and delete as 1 or 0. The search and list methods return an
' ArrayList of new empbank objects, or Nothing when connecting or querying fails.
Imports System.Globalization

<Serializable>
Public Class empbank
	Private _empbankid As Integer
	Private _name As String
	Private _BankCode As Integer
	Public Property empbankid() As Integer
		Get
			Return _empbankid
		End Get
		Set(ByVal value As Integer)
			_empbankid = value
		End Set
	End Property
	Public Property name() As String
		Get
			Return _name
		End Get
		Set(ByVal value As String)
			_name = value
		End Set
	End Property
	Public Property BankCode() As Integer
		Get
			Return _BankCode
		End Get
		Set(ByVal value As Integer)
			_BankCode = value
		End Set
	End Property
	''' <summary>
	''' The defaults leave the id at 0, the name "" and BankCode 0. addempbank never sends the id,
	''' so a record built for an insert needs only a name and a code.
	''' </summary>
	Public Sub New(Optional ByVal pempbankid As Integer = 0,
				   Optional ByVal pname As String = "", Optional ByVal pBankCode As Integer = 0)
		_empbankid = pempbankid
		_name = pname
		Me.BankCode = pBankCode
	End Sub

	''' <summary>
	''' The name is sent exactly as entered, with no upper-casing. Each method here creates its own
	''' command and disposes it in Finally.
	''' </summary>
	Public Function addempbank() As Boolean
		Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim UpprCase As TextInfo = New CultureInfo("en-US", False).TextInfo
		Try
			If MainModule.connect Then
				With cmd
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "addempbank"
					.Parameters.AddWithValue("pempbankname", name)
					.Parameters.AddWithValue("pBankCode", BankCode)
					.ExecuteNonQuery()
					' Returns True only once ExecuteNonQuery comes back without throwing. A failed
					' connect skips the With block and reaches the Return False below.
					Return True
				End With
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
	''' Same keyword scheme as the other searches, over the name column only. Any word matching is
	''' enough, and an empty search matches every non-null name. Results come back
	''' in no guaranteed order.
	''' </summary>
	Public Function searchempbank(ByVal sql As String) As ArrayList
		Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
		Try
			If MainModule.connect Then
				With cmd
					.Connection = _cn
					Dim sqlprep As String = "" : Dim sqlfields As String = "" : Dim stmt As String = ""
					Dim flds() As String = {"empbankname"}
					' For example, "  north  bank " splits into {"north","bank"}. The loop then
					' builds the condition ((empbankname like @crit0) or (empbankname like
					' @crit1)).
					Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
					Dim critIndex As Integer = 0
					For Each crit As String In words
						stmt += sqlprep
						sqlfields = ""
						Dim critName As String = "@crit" & critIndex
						' Each word goes in as a bound parameter with % on both sides. Only the
						' generated @critN names become part of the SQL text, never the word
						' itself.
						.Parameters.AddWithValue(critName, "%" & crit & "%")
						For Each fld As String In flds
							stmt += sqlfields
							stmt += fld + " like " & critName
							sqlfields = " or "
						Next
						sqlprep = ") or ("
						critIndex += 1
					Next
					stmt = "select * from payrollempbanks where ((" & stmt & "))"
					.CommandText = stmt
					.CommandType = CommandType.Text
					Dim ar As New ArrayList
					Dim ds As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
					While ds.Read
						' Built from id and name only, so BankCode stays 0 in search results.
						Dim object11 As New empbank(ds("empbankid"), ds("empbankname"))
						ar.Add(object11)
					End While
					' The reader is closed here, before Finally closes the connection it reads
					' from.
					ds.Close()
					Return ar
				End With
			End If
		Catch ex As Exception
			' Unlike the other two searches, an error here shows its message, then falls through
			' to Return Nothing.
			MsgBox(ex.Message)
		Finally
			If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
			cmd.Dispose()
		End Try
		' Callers get Nothing, not an empty list, when connect fails or the query throws. An empty
		' ArrayList means the query ran and matched nothing.
		Return Nothing
	End Function
	''' <summary>
	''' Lists every bank with its BankCode. Errors show a message box and give Nothing.
	''' </summary>
	Public Function selectempbank() As ArrayList
		Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim dr As MySql.Data.MySqlClient.MySqlDataReader
		Try
			If MainModule.connect Then
				With Cmd
					.Connection = _cn
					.CommandType = CommandType.Text
					.CommandText = "select * from payrollempbanks"
					dr = .ExecuteReader()
					Dim myArray As New ArrayList
					While dr.Read()
						Dim object15 As New empbank(dr("empbankid"), dr("empbankname"), dr("BankCode"))
						myArray.Add(object15)
					End While
					dr.Close()
					Return myArray
				End With
			End If
		Catch ex As Exception
			MsgBox(ex.Message)
			Return Nothing
		Finally
			If Cmd.Connection IsNot Nothing Then Cmd.Connection.Close()
			Cmd.Dispose()
		End Try
		Return Nothing
	End Function
	Public Function editempbank() As Boolean
		Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
		Try
			If MainModule.connect Then
				With Cmd
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "editempbank"
					' empbankid picks the row to change, and the name and code are sent as they
					' stand.
					.Parameters.AddWithValue("pempbankid", empbankid)
					.Parameters.AddWithValue("pempbankname", name)
					.Parameters.AddWithValue("pBankCode", BankCode)
					.ExecuteNonQuery()
					Return True
				End With
			End If
		Catch ex As Exception
			MsgBox(ex.Message)
			Return False
		Finally
			If Cmd.Connection IsNot Nothing Then Cmd.Connection.Close()
			Cmd.Dispose()
		End Try
		Return False
	End Function
	Public Function deleteempbank() As Integer
		Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
		Try
			If MainModule.connect Then
				With cmd
					.Connection = _cn
					.CommandType = CommandType.Text
					' empbankid is an Integer, so the concatenated text is a plain number.
					.CommandText = "delete from payrollempbanks where empbankid = " & empbankid
					.ExecuteNonQuery()
					' 1 only says the statement ran. The affected-row count from ExecuteNonQuery
					' is not read, so an id with no matching row also gives 1.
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
