' Handles Paint for the splash panel and Load for the form; neither handler runs any statements.
Imports System
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports FontAwesome.Sharp
Imports System.Drawing.Printing
Imports ComponentFactory.Krypton.Toolkit

Public Class frmSplash
    ''' <summary>
    ''' The Handles clause binds to pnlPackagesplash, so renaming that panel means updating this
    ''' clause as well.
    ''' </summary>
    Private Sub pnlPackagesplash_Paint(sender As Object, e As System.Windows.Forms.PaintEventArgs) Handles pnlPackagesplash.Paint

    End Sub

    Private Sub frmSplash_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Try

        Catch ex As Exception

        End Try
    End Sub
End Class
