' Handles a click on the bank list by awaiting GetLvObjects, so the form's UI thread isn't
' blocked.
Imports FreightUI.My.Resources
Imports Stimulsoft.Report
Imports Stimulsoft.Base.Serializing
Imports System.Data.SqlClient

Partial Public Class addBankDeposit
    Inherits Form

    Private Async Sub lvBankList_Click(sender As Object, e As EventArgs) Handles lvBankList.Click
        Await GetLvObjects()
    End Sub

End Class
