' Declares part of a Windows Forms form: its designer-placed controls, drawn from Windows Forms,
' Krypton, Stimulsoft, ObjectListView and a masked text box library, together with a set of
' private per-instance fields. The Imports line lets types from the LansaVex namespace be named
' without qualification.
Imports LansaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIExpenseChequePayments
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the partial class attach to these controls' events
    ''' through Handles clauses, and reassigning one of these fields moves those handlers to the new
    ''' control.
    ''' </summary>
    Friend WithEvents btnGeneralVendor As System.Windows.Forms.Button
    Friend WithEvents cboCurrency As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblCur As System.Windows.Forms.Label
    Friend WithEvents KryptonLinkLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents lblExchangeRate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtCallNumberVessel As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents rbOtherRecipient As System.Windows.Forms.RadioButton
    Friend WithEvents rbStaff As System.Windows.Forms.RadioButton
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents chkbxBillable As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents pnlContainers As System.Windows.Forms.Panel
    Friend WithEvents txtContainerNumber As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    ''' <summary>
    ''' Nine OLVColumn fields follow, numbered 1 to 7, 15 and 16, so a column's number does not give
    ''' its position.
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
    Friend WithEvents btnCurRate As System.Windows.Forms.Button
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtBillCurRate As MaskedTextBox.MaskedTextBox

    ''' <summary>
    ''' Dim at class level makes these fields Private, and each form instance keeps its own copy:
    ''' numbers start at zero, while strings and object references start at Nothing.
    ''' </summary>
    Dim customerAcc As String
    Dim customerAccItem As String
    Dim oldamount As Decimal
    Dim omid As Integer
    Dim myomid As Integer
    Dim expenseid As Integer
    Dim billid As Integer
    ''' <summary>
    ''' Char holds exactly one character and holds the null character until assigned.
    ''' </summary>
    Dim vendortype As Char
    ''' <summary>
    ''' Short only covers -32768 to 32767, so assigning a larger Integer value throws an
    ''' OverflowException.
    ''' </summary>
    Dim accId As Short
    Dim accItemId As Short
    ''' <summary>
    ''' Date fields hold Date.MinValue until assigned, so comparing against that value detects an
    ''' unset date.
    ''' </summary>
    Dim da As Date
    Dim da1 As Date
    Dim da2 As Date
    Dim todayDate As Date
    Dim recpnt As employee
    Dim chequeNo As String

    'for port cal
    Dim bankCurID As Integer
End Class
