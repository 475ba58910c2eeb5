Imports LansaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmotherexpenses
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtCallNumberVessel As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents rbOtherRecipient As System.Windows.Forms.RadioButton
    Friend WithEvents rbStaff As System.Windows.Forms.RadioButton
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents cboPettyCashAccounts As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxBillable As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    ''' <summary>
    ''' The OlvColumn fields are not declared in numeric order. Keep the order the designer gives
    ''' them rather than sorting by name.
    ''' </summary>
    Friend WithEvents lvAccountsCur As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn15 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn16 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn6 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox
    ''' <summary>
    ''' These short type names resolve only through a project-level import of System.Windows.Forms,
    ''' because this file imports only LansaVex.
    ''' </summary>
    Friend WithEvents btnCurRate As Button
    Friend WithEvents lblTotalExpenses As Label
    Friend WithEvents Label2 As Label

#Region "GLOBAL DECLARATIONS"
    Dim customerAcc As String
    Dim customerAccType As String               ''customer account type based on the selected expense description
    Dim customerAccItem As String               ''customer account item based on the selected expense description
    Dim oldamount As Decimal                    ''old amount due of added bill
    Dim omid, ohid As Integer
    Dim expenseid As Integer                     ''expense id
    Dim billid As Integer
    Dim vendorid As Integer
    ''' <summary>
    ''' A Char holds a single character. A longer string converted into it keeps only its first
    ''' character.
    ''' </summary>
    Dim vendortype As Char
    ''' <summary>
    ''' Int16 holds only -32768 to 32767. Assigning an Integer ID of 40000 to any Int16 field here
    ''' throws an OverflowException. Database IDs that can pass 32767 need a wider type.
    ''' </summary>
    Dim accId As Int16
    Dim accItemId As Int16
    ''' <summary>
    ''' Date fields start at Date.MinValue (1 January 0001) until assigned. A value read before
    ''' assignment is that date, not today.
    ''' </summary>
    Dim da As Date
    Dim da1 As Date
    Dim da2 As Date
    Dim todayDate As Date
    ''' <summary>
    ''' Object fields such as this one start as Nothing, so members cannot be read until an instance
    ''' is assigned.
    ''' </summary>
    Dim recpnt As employee
    Dim destID As Integer
    Dim origID As Integer
    ''' <summary>
    ''' Short is the same type as Int16 and has the same 32767 limit.
    ''' </summary>
    Dim bankid As Short                      '' bank id
    Dim chequeNo As String                   '' cheque
#End Region

End Class
