Imports System.Windows.Forms
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.ToolBar
Imports System.Windows.Forms.VisualStyles.VisualStyleElement.Window
Imports ComponentFactory.Krypton.Toolkit
Imports MySql.Data.MySqlClient
Imports Image = System.Drawing.Image


Partial Public Class UIExportContainerDetails
    Inherits System.Windows.Forms.Form

    Private Async Sub lvTerminal_Click(sender As Object, e As EventArgs) Handles lvTerminal.Click
        Try
            ' Enabled first, so it stays enabled even if a load below fails.
            btnTerminalUpdate.Enabled = True

            ' Awaited so the terminal status is filled only after the terminal records finish
            ' reloading.
            Await GetLvTerminalObjects()
            fillTerminalStatus()

            LoadClientBookings()
        Catch ex As Exception
        End Try
    End Sub
End Class
