' Declares one part of the partial Windows Forms form FullLoad: the controls it shows, drawn from
' the standard, Krypton, Stimulsoft and MaskedTextBox libraries, and a few private fields. Nothing
' here runs; other parts of the class must create the controls, handle their events and set the
' fields.
Imports MySql.Data.MySqlClient
Imports Microsoft.Office.Interop
Imports Stimulsoft.Report
Imports Stimulsoft.Report.Mvc
Imports Stimulsoft.Report.Export
Imports Stimulsoft.Report.Components
Imports Stimulsoft.Report.StiExportFormat
Imports System.Net.Mail
Imports MimeKit
Imports MailKit
Imports MailKit.Net
Imports MailKit.Net.Smtp
Imports Stimulsoft.Controls
Imports System.ComponentModel
Imports System.Threading
Imports AForge.Video
Imports AForge.Video.DirectShow
Imports System.Deployment.Application

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FullLoad
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds components the designer adds to the form so they can be disposed along with it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class attach to these controls' events with Handles
    ''' clauses, and Friend opens each control to code in the same assembly.
    ''' </summary>
    Friend WithEvents chkbxAllVessels As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnCategory As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtContainerMix As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents dtpDateReceived1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents btnMultiEntry As Stimulsoft.Controls.StiButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown values are Decimal, so code that uses them as whole counts must convert them.
    ''' </summary>
    Friend WithEvents nudCars As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents nud40FT As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud20FT As System.Windows.Forms.NumericUpDown
    Friend WithEvents cboJobAttribute As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents cboJobType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents chkbxEstimate As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    ''' <summary>
    ''' This type is qualified by the MaskedTextBox namespace, so it is not the standard Windows
    ''' Forms MaskedTextBox.
    ''' </summary>
    Friend WithEvents txtFreeDays As MaskedTextBox.MaskedTextBox
    Friend WithEvents lnkListCars As System.Windows.Forms.LinkLabel
    Friend WithEvents txtClientBLReference As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtStatus As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents cboIncotem As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtDeliveryTo As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblBLJobNumber As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents cboConsignedTo As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents chkbxDifferentConsignee As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' A Dim at class level is Private, and these Int32 fields start at 0 until code sets them.
    ''' </summary>
    Dim omid As Int32
    Dim ohid As Int32
    Dim pkgid As Int32
    Dim itmid As Int32
    Dim VehicleCat As String
    ''' <summary>
    ''' ArrayList stores untyped Object items, so readers must cast each element, and the field is
    ''' Nothing until it is assigned.
    ''' </summary>
    Dim _ar As ArrayList

    ''' <summary>
    ''' A String field starts as Nothing, not as an empty string.
    ''' </summary>
    Dim JType As String


End Class
