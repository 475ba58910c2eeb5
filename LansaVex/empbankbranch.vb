' Represents a bank branch tied to an empbank, with its name and branch code, and keeps it in
' MySQL through the addbranch, selectbranch, editbranch and deletebranch procedures plus a text
' search. Each method builds its own MySqlCommand on _cn only after MainModule.connect returns
' True. Its Finally block closes the connection and disposes the command whatever the outcome. The
' readers rebuild each row as an empbankbranch holding a new empbank made from the row's bank ID
' and name. Errors become False, 0 or Nothing, and add and delete also show the message.
Imports System.Globalization

<Serializable>
Public Class empbankbranch
	Private _branchid As Integer
	Private _name As String
	Private _empbank As empbank
	Public Property branchid() As Integer
		Get
			Return _branchid
		End Get
		Set(ByVal value As Integer)
			_branchid = value
		End Set
	End Property
	Public Property empbank() As empbank
		Get
			Return _empbank
		End Get
		Set(ByVal value As empbank)
			_empbank = value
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
	''' <summary>
	''' Auto-property that defaults to an empty string. Add and edit send it, but only selectbranch
	''' fills it when reading.
	''' </summary>
	Public Property BranchCode As String
	Public Sub New(Optional ByVal pbranchid As Integer = 0,
				   Optional ByVal pname As String = "", Optional ByVal pempbank As empbank = Nothing, Optional ByVal pBranchCode As String = "")
		_branchid = pbranchid
		_name = pname
		_empbank = pempbank
		Me.BranchCode = pBranchCode
	End Sub

	''' <summary>
	''' Inserts the branch with its name upper-cased, the owning bank's ID and the code. empbank
	''' must be set: a Nothing bank throws at empbankid, which lands in the Catch, shows the message
	''' and returns False.
	''' </summary>
	Public Function addbranch() As Boolean
		Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim UpprCase As TextInfo = New CultureInfo("en-US", False).TextInfo
		Try
			If MainModule.connect Then
				With cmd
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "addbranch"
					.Parameters.AddWithValue("pname", name.ToUpper)
					.Parameters.AddWithValue("pempbankid", empbank.empbankid)
					.Parameters.AddWithValue("pBranchCode", BranchCode)
					.ExecuteNonQuery()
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
	Public Function searchbranch(ByVal sql As String) As ArrayList
		Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
		Try
			If MainModule.connect Then
				With cmd
					.Connection = _cn
					Dim sqlprep As String = "" : Dim sqlfields As String = "" : Dim stmt As String = ""
					Dim flds() As String = {"branchname", "empbankname"}
					Dim words() As String = If(sql.Trim() = "", {""}, sql.Split({" "c}, StringSplitOptions.RemoveEmptyEntries))
					Dim critIndex As Integer = 0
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
					stmt = "select * from payrollempbankbranch v, payrollempbanks s where s.empbankid = v.empbankid and ((" & stmt & "))"
					.CommandText = stmt
					.CommandType = CommandType.Text
					Dim ar As New ArrayList
					Dim ds As MySql.Data.MySqlClient.MySqlDataReader = .ExecuteReader
					While ds.Read
						' The ID comes from column branchid here, whereas selectbranch reads it
						' from empbankbranchid.
						Dim object1 As New empbankbranch(ds("branchid"), ds("branchname"), New empbank(ds("empbankid"), ds("empbankname")))
						ar.Add(object1)
					End While
					ds.Close()
					Return ar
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
	''' Returns the branches of the bank whose ID is given, including their branch codes. Any error
	''' is swallowed and yields Nothing.
	''' </summary>
	Public Function selectbranch(ByVal empbankid As Integer) As ArrayList
		Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
		Dim dr As MySql.Data.MySqlClient.MySqlDataReader
		Try
			If MainModule.connect Then
				With Cmd
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "selectbranch"
					.Parameters.AddWithValue("pempbankid", empbankid)
					dr = .ExecuteReader()
					Dim myArray As New ArrayList
					While dr.Read()
						Dim object11 As New empbankbranch(dr("empbankbranchid"), dr("branchname"), New empbank(dr("empbankid"), dr("empbankname")), dr("BranchCode"))
						myArray.Add(object11)
					End While
					dr.Close()
					Return myArray
				End With
			End If
		Catch ex As Exception

		Finally
			If Cmd.Connection IsNot Nothing Then Cmd.Connection.Close()
			Cmd.Dispose()
		End Try
		Return Nothing
	End Function
	''' <summary>
	''' Updates by branchid. Unlike addbranch, the name is sent as given, without upper-casing.
	''' Errors, including a Nothing empbank, return False without a message.
	''' </summary>
	Public Function editbranch() As Boolean
		Dim Cmd As New MySql.Data.MySqlClient.MySqlCommand
		Try
			If MainModule.connect Then
				With Cmd
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "editbranch"
					.Parameters.AddWithValue("pbranchid", branchid)
					.Parameters.AddWithValue("pname", name)
					.Parameters.AddWithValue("pempbankid", empbank.empbankid)
					.Parameters.AddWithValue("pBranchCode", BranchCode)
					.ExecuteNonQuery()
					Return True
				End With
			End If
		Catch ex As Exception

			Return False
		Finally
			If Cmd.Connection IsNot Nothing Then Cmd.Connection.Close()
			Cmd.Dispose()
		End Try
		Return False
	End Function
	''' <summary>
	''' Deletes by branchid. Returns 1 on success, and 0 after a shown error or a failed connect.
	''' </summary>
	Public Function deletebranch() As Integer
		Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
		Try
			If MainModule.connect Then
				With cmd
					.Connection = _cn
					.CommandType = CommandType.StoredProcedure
					.CommandText = "deletebranch"
					.Parameters.AddWithValue("pbranchid", branchid)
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
