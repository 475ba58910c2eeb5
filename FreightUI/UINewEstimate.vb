' Declares one part of a partial form class: the controls the form shows and the private fields
' that keep its working state between events. None of these fields is initialised here, so each
' starts at its type's default until other code in the class assigns it.
Imports LansaVex
''' <summary>
''' The UINewEstimate form is used to create a new Estimate/quotation
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UINewEstimate
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets handlers elsewhere in the partial class attach through Handles
    ''' clauses, and keeps the controls reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents cboDate As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label8 As Label
    Friend WithEvents dtpETA As DateTimePicker
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents lblestimatedetailID As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents txtVessel As TextBox
    Friend WithEvents lblchargeDescription As Label
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents chkbxIncl As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnNewCustomers As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lvCustomers As ListView
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents btnEstimateJobs As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents Label19 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents txtLevy As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lvPortCallDischarge As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents Label23 As Label
    Friend WithEvents dtpValidityDate As DateTimePicker
    Friend WithEvents Label24 As Label
    Friend WithEvents txtDetails As TextBox

    ''' <summary>
    ''' A field declared with Dim at class level is Private; each numeric field starts at zero and
    ''' each Boolean at False until assigned.
    ''' </summary>
    Dim TotalInclusiveAmount As Decimal

    Dim auser As User
    Dim tottax As Decimal
    Dim first_save As Boolean
    Dim chargetype As Char
    Dim edit As Boolean
    Dim deleteexist As Boolean
    ''' <summary>
    ''' Int16 fields hold only -32768 to 32767, so assigning an ID such as 40000 raises an
    ''' OverflowException.
    ''' </summary>
    Dim taxTableID As Int16
    Dim oldAmt As Decimal
    Dim accId As Int16
    Dim accItemId As Int16
    Dim taxable As Int16
    Dim expAmount As Decimal
    Dim ClientID As Integer
    Dim totLevy As Double

    Dim EstimateID As Integer
    Dim oldChargeID As Integer

    ''' <summary>
    ''' Reference-type fields such as this one and the String fields below start as Nothing, not an
    ''' empty string, so members called on them before assignment throw a NullReferenceException.
    ''' </summary>
    Private _oh As norrarix
    Dim hseID As Integer
    Dim HBL As String
    Private _ClID As Integer
    Private clName As String

End Class
