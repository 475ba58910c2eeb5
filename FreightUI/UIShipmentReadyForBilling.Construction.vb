' Holds the form's per-instance state fields and handles its construction and disposal, where the
' constructor builds the designer controls and disposal releases the designer component container
' before the base form cleans up.
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Imports LansaVex
Imports MailKit.Net.Smtp
Imports MimeKit
Imports System.Math

Partial Public Class UIShipmentReadyForBilling
    Inherits System.Windows.Forms.Form

    Private lb As New loadsticombos
    Private NorrarixID_Freight As Integer = 0
    Private flagMulti As Boolean = False
    Private flagFreehandMulti As Boolean = False
    Private NorrarixID_PickUp As Integer = 0
    Private flagPickUpMulti As Boolean = False
    Dim log As New LansaVex.Logger

    Private taxTableID As Int16 = 0

    Dim tottax As Decimal = 0
    Dim totLevy As Decimal = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container can be Nothing when the designer created none, so it is
            ' released only when present and only on an explicit dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, the base form's disposal still runs if releasing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
