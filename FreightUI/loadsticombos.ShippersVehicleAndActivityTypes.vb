Imports LansaVex
Imports Stimulsoft.Controls

''' <summary>
''' Loaders for shippers, banks by currency, vehicle types, warehouses and activity types, and the
''' client list selectClients.
''' </summary>
Partial Public Class loadsticombos

    ''' <summary>
    ''' The shippers (shipping agents that ship), shown by name.
    ''' </summary>
    Public Sub loadShippers(ByVal cbo As StiComboBox)
        fillCombo(cbo, New shippingagent(0, "", "", "", "", "", "", "", "").selectshippers, "name", "shippingagentid")
    End Sub

    ''' <summary>
    ''' The shippers that have something to pay.
    ''' </summary>
    Public Sub loadShippers4Payment(ByVal cbo As StiComboBox)
        fillCombo(cbo, New shippingagent(0, "", "", "", "", "", "", "", "").selectShippers4payment, "name", "shippingagentid")
    End Sub

    ''' <summary>
    ''' The banks of currency curId.
    ''' </summary>
    Public Sub loadbanksByCurrency(ByVal cbo As StiComboBox, ByVal curId As Integer)
        fillCombo(cbo, New bank(0, "", "", Decimal.Zero, Nothing, "", New freightcurrency(curId, "", Decimal.Zero, "", Nothing, DateTime.MinValue, "", ""), "", "", False, "", "").selectbankByCurrency, "name", "bankid")
    End Sub

    Public Sub loadvehicletypes(ByVal cbo As StiComboBox)
        fillCombo(cbo, New vehicletype().selectvehicletype, "vehicletype", "vehicletypeid")
    End Sub

    ''' <summary>
    ''' The warehouses, shown by name.
    ''' </summary>
    Public Sub loadwarehouses1(ByVal cbo As StiComboBox)
        fillCombo(cbo, New warehouse().selectwarehouse, "name", "warehouseid")
    End Sub

    ''' <summary>
    ''' The activity types in use in the logbook activities, each once.
    ''' </summary>
    Public Sub LoadActivitytype(ByVal cbo As StiComboBox)
        Try
            Dim t As New logactivity()
            cbo.Items.Clear()
            For Each b As logactivity In t.selectlogactivity
                If b.logactivitytype <> "" AndAlso Not cbo.Items.Contains(b.logactivitytype) Then cbo.Items.Add(b.logactivitytype)
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The clients for a client combo (shown by clientcombo), as loadclients loads them.
    ''' </summary>
    Public Function selectClients() As ArrayList
        Dim data As New client(0, "", "", "", "", "", "", "", "", "", 0, 1, "", New User(myuserid))
        Return data.selectclient
    End Function
End Class
