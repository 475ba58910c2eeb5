' Declares part of a Windows Forms form: its designer-style controls and the values it keeps while
' open. The controls include a date picker, a terminal combo box, a billing checkbox, an amount
' entry box, ObjectListView columns, context menus for deleting and editing rows, and two
' check-all boxes. Below them sit integer IDs, strings and untyped lists, held as instance fields
' for as long as each form instance lives.
Imports System.Data.SqlClient
Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIExportContainerDetails
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared as a plain Panel, not a GroupBox, so it has no caption of its own.
    ''' </summary>
    Friend WithEvents grpYardDates As System.Windows.Forms.Panel
    Friend WithEvents lblBookingSaveResults As System.Windows.Forms.Label
    Friend WithEvents lblTerminalSaveResults As System.Windows.Forms.Label
    Friend WithEvents lnkShipmentContDetails As System.Windows.Forms.LinkLabel
    Friend WithEvents KryptonLabel37 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents dtpEvacDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    ''' <summary>
    ''' Uses the Stimulsoft combo box type, not the Windows Forms ComboBox, so its members follow
    ''' that library.
    ''' </summary>
    Friend WithEvents cboTerminal As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxReadyForBilling As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    ''' <summary>
    ''' Comes from a MaskedTextBox namespace, not System.Windows.Forms.MaskedTextBox, so any input
    ''' mask is set through that control's own API.
    ''' </summary>
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents OlvColumn37 As BrightIdeasSoftware.OLVColumn
    ''' <summary>
    ''' WithEvents means handlers bound with Handles follow the field, so assigning a new object to
    ''' it moves those handlers onto the new object.
    ''' </summary>
    Friend WithEvents cmuDeletePayment As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeletePaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OlvColumn38 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn39 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn40 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn41 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn42 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents btnContainers As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cmuDeleteLog As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteContainerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteShipmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' ObjectListView builds rows from model objects through its OLVColumn definitions, so each
    ''' column's aspect settings decide what each cell shows.
    ''' </summary>
    Friend WithEvents lvShipped As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn43 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn44 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn45 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn46 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn47 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn49 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn50 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn48 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn51 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents cmuBookings As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditShipmentDetailsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnNewBooking As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnBookings As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents OlvColumn52 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents chkbxCheckAllAtTerminal As System.Windows.Forms.CheckBox
    Friend WithEvents chkbxCheckAllAtShipside As System.Windows.Forms.CheckBox
    Friend WithEvents OlvColumn53 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label

    ''' <summary>
    ''' At class level, Dim fields are Private, just like the Private fields below. Integers start
    ''' at 0 and Booleans at False until assigned.
    ''' </summary>
    Dim yardID As Integer
    Dim LogID As Integer
    Dim airfrt As Boolean
    Dim ClientID As Integer
    Dim NorrarixID As Integer
    Dim containerID As Integer
    Private MasterBLID As Integer
    Private _TransportToTerminal As Boolean
    Dim mdaID As Integer
    Dim permitNameID As Integer
    Dim ImportPermitID As Integer

    ''' <summary>
    ''' ArrayList fields hold untyped items and stay Nothing until assigned, so reading them first
    ''' throws NullReferenceException.
    ''' </summary>
    Dim arrMDA As ArrayList
    Dim clientname As String
    Dim OceanMasterBL As String

    Dim arrlst As ArrayList

    Dim yardContainerID As Integer

    Dim _ar As ArrayList

    Dim payID As Integer


    ''' <summary>
    ''' Strings start as Nothing, not an empty string, so code that reads them must handle Nothing.
    ''' </summary>
    Dim BookedRef As String
    Dim JType As String

End Class
