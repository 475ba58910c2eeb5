' Designer-side part of the HouseTracking form that declares its Krypton, Stimulsoft and standard
' WinForms controls along with private state fields. Every other part of the partial class shares
' these fields.
Imports System.Deployment.Application
Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class HouseTracking
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods elsewhere in the class bind to these controls with a Handles
    ''' clause.
    ''' </summary>
    Friend WithEvents chkbxShipRelease As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxEndDate As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxExamStart As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents txtBL As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btnSearch As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents pnlTerminalEmployee As System.Windows.Forms.Panel
    Friend WithEvents chkbxAllEmployees As System.Windows.Forms.CheckBox
    Friend WithEvents cboTeammemberPnl As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSelectBL As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblShipDetails As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    ''' <summary>
    ''' This type comes from a MaskedTextBox namespace, not System.Windows.Forms.MaskedTextBox.
    ''' </summary>
    Friend WithEvents txtDutyAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader22 As System.Windows.Forms.ColumnHeader

    ''' <summary>
    ''' Integer fields start at 0 and string fields start at Nothing until assigned.
    ''' </summary>
    Private ohid As Integer
    Private omid As Integer
    Private hseBL As String
    Private itemid As Integer
    Private itemcat As String
    Private mytab As String

    'flags to determine which relevent release has been saved/completed when exam end date entered
    Private shipRelease As Boolean
    ''' <summary>
    ''' All four flags start False.
    ''' </summary>
    Private termRelease As Boolean
    Private examEnd As Boolean
    Private examStart As Boolean

    Private employID As Integer
    ''' <summary>
    ''' Stays Nothing until it is assigned, so any member access through it needs that assignment
    ''' first.
    ''' </summary>
    Private ld As loadsticombos

End Class
