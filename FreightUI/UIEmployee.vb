' Declares the controls and per-instance fields of an employee record form, as a partial class
' whose other parts compile into the same type. The controls fall into groups: text boxes for
' contact, next-of-kin and identity-document details; combo boxes, most of them declared alongside
' an add button, for lookup values such as department, location, staff type, pay grade, bank,
' branch and termination reason; date pickers; and an object list view of employees with five
' columns. The private fields at the end hold working state such as an employee ID, byte buffers,
' a list and a file stream.
Imports LansaVex
Imports System.IO

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UIEmployee
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control field is declared WithEvents, so handler methods can attach to it with a
    ''' Handles clause and stay attached even if the field is later assigned a different control
    ''' instance.
    ''' </summary>
    Friend WithEvents txtNextOfKinPhone As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtNextOfKin As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDriverLicense As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtPassportNo As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtAddress As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtCity As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtPhone As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents KryptonLabel19 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboStaffStatus As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtCertificates As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents KryptonLabel16 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboDepartment As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpDOE As DateTimePicker
    ''' <summary>
    ''' This button is declared next to cboDepartment, the same button-plus-combo pairing that
    ''' recurs for location, staff type, classification, pay grade, bank, branch and termination
    ''' reason.
    ''' </summary>
    Friend WithEvents btnDepartment As Button
    Friend WithEvents cboLocation As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnLocation As Button
    Friend WithEvents cboTitle As Stimulsoft.Controls.StiComboBox
    Friend WithEvents lblTotalEmp As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnStaffType As Button
    Friend WithEvents KryptonLabel17 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboStaffType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel15 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lnkLoadExcel As LinkLabel
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboClassification As Stimulsoft.Controls.StiComboBox
    ''' <summary>
    ''' The five column fields are declared out of numeric order (OlvColumn4 before OlvColumn3); the
    ''' order of field declarations has no effect on the order in which the columns are displayed.
    ''' </summary>
    Friend WithEvents lvAllEmployees As BrightIdeasSoftware.ObjectListView
    Friend WithEvents OlvColumn1 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn2 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn4 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents OlvColumn3 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents OlvColumn5 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents KryptonPage3 As ComponentFactory.Krypton.Navigator.KryptonPage
    Friend WithEvents btnAddPAyGrade As Button
    Friend WithEvents cboPayGrade As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label9 As Label
    Friend WithEvents btnAddBank As Button
    Friend WithEvents btnAddBranch As Button
    Friend WithEvents cboBranch As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label17 As Label
    Friend WithEvents cboBank1 As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label18 As Label
    Friend WithEvents txtAccountNo As TextBox
    Friend WithEvents Label19 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents txtTIN As TextBox
    Friend WithEvents Label27 As Label
    Friend WithEvents txtSSFNo As TextBox
    Friend WithEvents Label28 As Label
    Friend WithEvents pnlTermination As Panel
    Friend WithEvents dtpTerminationDate As DateTimePicker
    Friend WithEvents KryptonLabel24 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel20 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboTerminationReason As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnPostionClassification As Button
    Friend WithEvents btnTerminationReason As Button

    Private _oldname As String
    ''' <summary>
    ''' An Integer field reads 0 until code assigns it a value.
    ''' </summary>
    Private empID As Integer
    Private dest As String
    ''' <summary>
    ''' Byte array fields start as Nothing, so reading arrImage or rawData before it is filled
    ''' yields a null reference rather than an empty array.
    ''' </summary>
    Private arrImage() As Byte
    ''' <summary>
    ''' An ArrayList stores its items as Object, so any element read from _ar needs a cast back to
    ''' its actual type.
    ''' </summary>
    Private _ar As ArrayList
    ''' <summary>
    ''' Being unsigned 32-bit, FileSize can never hold a negative value, and its largest value is
    ''' 4,294,967,295.
    ''' </summary>
    Private FileSize As UInt32
    Private rawData() As Byte
    ''' <summary>
    ''' A FileStream kept in a field holds its file handle open beyond the method that opened it,
    ''' until Close or Dispose is called on it.
    ''' </summary>
    Private fs As FileStream
End Class
