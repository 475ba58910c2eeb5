' Declares, as a designer-generated partial form class, the event-bound controls and private
' form-level state that the form's code works with.
Imports System.Drawing.Printing
Imports FreightUI.clsBarcodeTyp2
Imports MySql.Data.MySqlClient
Imports Spire.Barcode
Imports Stimulsoft.Controls
Imports System.Math
Imports System.Drawing.Imaging

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AddPackage
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses.
    ''' </summary>
    Friend WithEvents lblSpaceStatus As Label
    Friend WithEvents lblCurr As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents txtValue As MaskedTextBox.MaskedTextBox
    Friend WithEvents btnCategory As Button
    Friend WithEvents btnMultiPackages As Stimulsoft.Controls.StiButton
    Friend WithEvents pnlWarehouse As Panel
    Friend WithEvents PackageItemsCollectedToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lnkClientPackageReceipt As LinkLabel

    Dim mypkgclient As String
    Dim clientid As Integer
    ''' <summary>
    ''' Public, unlike the Dim fields, so code outside the form can read or replace these Spire
    ''' barcode settings.
    ''' </summary>
    Public settings As BarcodeSettings
    ''' <summary>
    ''' Holds Nothing until assigned.
    ''' </summary>
    Dim arrImage()                   As Byte
    Dim FileSize                     As UInt32
    Dim NorraRixId As Integer
End Class
