''' <summary>
''' Lets the user record a marketing follow-up for a chosen client, with progress text and a date.
''' Loading the form fills the client combo box, and picking a client stores its id in ClientID. The
''' update button builds a MarketingFollowUp from that id, the text box, the date picker and
''' myuserid, then inserts it.
''' </summary>
Public Class UIMarketingDailyFollowUps

    ''' <summary>
    ''' Holds 0 until a client is selected in the combo box.
    ''' </summary>
    Dim ClientID As Integer
    ''' <summary>
    ''' Nothing in this class changes this, so every follow-up is built with id 0.
    ''' </summary>
    Dim followId As Integer = 0
    Private Sub txtProgressStatus_TextChanged(sender As Object, e As EventArgs) Handles txtProgressStatus.TextChanged

    End Sub

    Private Sub UIMarketingDailyFollowUps_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        loadAllClients()
    End Sub

    Private Sub loadAllClients()
        Dim loader As New loadsticombos
        loader.loadAllclientsMarketing(cboClient)
    End Sub

    Private Sub btnNewClient_Click(sender As Object, e As EventArgs) Handles btnNewClient.Click
        Using newclientstusimus As New AddClientsMarketing
            newclientstusimus.ShowDialog()
        End Using
        ' Reloads the combo box after the dialog closes so a newly added client can be chosen.
        loadAllClients()
    End Sub

    Private Sub btnUpdate_Click(sender As Object, e As EventArgs) Handles btnUpdate.Click
        ' Only the ids and the progress text come from the form; the client and user objects are
        ' filled with fixed placeholder values.
        Dim fw As New LansaVex.MarketingFollowUp(followId, txtProgressStatus.Text, New LansaVex.client(ClientID, "", "", "", "", "", "", "", "", "", 0D, 1, "", Nothing, "", 0D, False, "", "", DateTime.MinValue, 0D), New LansaVex.User(myuserid, "", "", "", "", Nothing, "", True, True, True, True, True, True, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, False, True, True, False, True, True, False, False, False, False, False, False, False, False, False, False, False, False), dtpDate.Value)
        fw.InsertFollowUp()
    End Sub

    Private Sub cboClient_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboClient.SelectedIndexChanged
        Try
            ' If the cast fails, the exception is swallowed and ClientID keeps its previous value.
            ClientID = CType(cboClient.SelectedItem, LansaVex.client).clientid
        Catch ex As Exception
        End Try
    End Sub
End Class
