' Holds one depreciation entry of a fixed asset and drives depreciation through MySQL stored
' procedures. Depreciate asks FixedAssetDepreciationStraightLine to depreciate the asset for a
' given year, and deleteDepreciation cancels an entry by its id. selectAssetDepreciations lists
' the asset's entries. The calculation happens in the procedures: this class only passes ids,
' currency and year, and maps result rows back into objects. Each call uses the shared connection
' _cn after connect() and closes it in Finally.
Imports System.Globalization
Imports MySql.Data.MySqlClient
<Serializable()>
Public Class depreciation

    Public Property DepreciationID() As Integer
    Public Property netBookValue() As Decimal
    Public Property asset() As fixedasset
    Public Property month() As Integer
    Public Property year() As Date
    Public Property recorded() As Decimal
    Public Property depreciationAmount() As Decimal


    ''' <summary>
    ''' precorded arrives as Int16 and widens to the Decimal recorded. year is a Date, so passing
    ''' Nothing leaves it at Date.MinValue.
    ''' </summary>
    Sub New(Optional ByVal pID As Integer = 0, Optional ByVal passet As fixedasset = Nothing, Optional ByVal pmonth As Integer = 0, Optional ByVal pyear As Date = Nothing,
            Optional ByVal precorded As Int16 = 0, Optional ByVal pdepreciationAmount As Decimal = 0, Optional ByVal pNetBV As Decimal = 0)
        DepreciationID = pID
        asset = passet
        Me.year = pyear
        recorded = precorded
        month = pmonth
        depreciationAmount = pdepreciationAmount
        netBookValue = pNetBV


    End Sub
    ''' <summary>
    ''' Needs asset and cur to be set. Nothing in either throws inside Try, and the Catch reports it
    ''' and returns False. depYear, the currency id and the exchange rate go to the procedure
    ''' unchanged.
    ''' </summary>
    Public Function Depreciate(userID As Integer, depYear As Date, cur As freightcurrency) As Boolean
        Dim _ti As TextInfo = New CultureInfo("en-US", False).TextInfo

        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "FixedAssetDepreciationStraightLine"
                    .Parameters.AddWithValue("pAssetID", asset.assetID)
                    .Parameters.AddWithValue("puserID", userID)
                    .Parameters.AddWithValue("pCurrencyId", cur.freightcurrencyid)
                    .Parameters.AddWithValue("pExchangeRate", cur.exchangerate)
                    .Parameters.AddWithValue("pAssetyear", depYear)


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

    ''' <summary>
    ''' Unlike the other methods, this one shows no message: an exception just yields False. A
    ''' failed connect() falls off the end of the function, which returns the Boolean default,
    ''' False.
    ''' </summary>
    Function deleteDepreciation() As Boolean
        Dim cmd As New MySqlCommand
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "CancelDepreciation"
                    .Parameters.AddWithValue("pDepreciationID", DepreciationID)
                    .ExecuteNonQuery()

                    Return True
                End With
            End If
        Catch ex As Exception
            Return False
        Finally
            If cmd.Connection IsNot Nothing Then cmd.Connection.Close()
            cmd.Dispose()
        End Try

    End Function

    Function selectAssetDepreciations() As ArrayList
        Dim cmd As New MySqlCommand
        Dim reader As MySqlDataReader
        Try
            If connect() Then
                With cmd
                    .Connection = _cn
                    .CommandType = CommandType.StoredProcedure
                    .CommandText = "selectfixedAssetDepreciations"
                    .Parameters.AddWithValue("pAssetID", asset.assetID)
                    reader = .ExecuteReader
                    Dim dataTable As New ArrayList
                    While reader.Read
                        ' Rows carry no month, so Nothing gives month 0. AccPeriodYr fills year,
                        ' and the asset is rebuilt from AssetID alone.
                        Dim depItem As New depreciation(reader("DepreciationID"), New fixedasset(reader("AssetID")), Nothing, reader("AccPeriodYr"),
                                                        reader("Recorded"), reader("Depreciation"), reader("NetBookValue"))
                        dataTable.Add(depItem)
                    End While
                    reader.Close()
                    Return dataTable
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
