Imports LansaVex
Imports LansaVex.User
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports System.IO.File
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UITransportEntry
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents rbEntryDate As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KryptonLabel2 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnRefresh As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents cboDate As ComponentFactory.Krypton.Toolkit.KryptonComboBox
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbSailingDate As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnSearch1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lblId As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblResults As System.Windows.Forms.Label
    ''' <summary>
    ''' tmrSearcher is also a Windows Forms Timer, so its Tick runs on the UI thread between other
    ''' UI messages. It never fires while another handler on this form is still running.
    ''' </summary>
    Friend WithEvents tmrSearcher As System.Windows.Forms.Timer
    ''' <summary>
    ''' Worker is a Windows Forms Timer, not a background thread. Its Tick handler runs on the UI
    ''' thread, so it can touch controls without Invoke, but anything slow in it freezes the form
    ''' until it returns.
    ''' </summary>
    Friend WithEvents Worker As System.Windows.Forms.Timer
    Friend WithEvents PortBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KryptonLabel4 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel5 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel6 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents CboCarNumber As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboLicenseNo As Stimulsoft.Controls.StiComboBox
    Friend WithEvents cboDriver As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel7 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboEmployees As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxEditLicense As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents chkbxEditDriver As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents lnkExistingBL As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel

    ''' <summary>
    ''' Until code assigns them, the Integer and Int16 fields hold 0, the Booleans hold False, and
    ''' the String and object fields hold Nothing. A 0 id is therefore indistinguishable from an
    ''' unassigned one here.
    ''' </summary>
    Private omid As Integer
    Private ohid As Integer
    Private pkgid As Integer
    Private itmid As Integer
    Private VehicleCat As String
    ''' <summary>
    ''' OriginID and DestID are Int16, so they hold only -32768 to 32767. With VB's default overflow
    ''' checking, assigning a larger Integer throws an OverflowException instead of wrapping.
    ''' Widening them means changing every place that assigns them.
    ''' </summary>
    Private OriginID As Int16
    Private DestID As Int16
    Private waybillid As Integer
    Private oldDriverName As String
End Class
