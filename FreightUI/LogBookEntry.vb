' Declares the controls of a Windows Forms window, plus the few values the form keeps between
' events. The controls are fields: Stimulsoft combo boxes, masked text boxes, Krypton numeric
' up-downs, a list view of days and containers, and road, air and sea radio buttons. The Imports
' lets members of loadsticombos be used here without qualification.
Imports FreightUI.loadsticombos

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class LogBookEntry
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared WithEvents, so methods of this class can handle its events through
    ''' Handles clauses. Each control's events and properties follow its own library: Stimulsoft,
    ''' Krypton or standard WinForms.
    ''' </summary>
    Friend WithEvents cboLocation As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel18 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtDelNotes As System.Windows.Forms.TextBox
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtOdometer As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cboYard As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents nudNumberBooked As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents nudNoOfDays As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnYard As System.Windows.Forms.Button
    ''' <summary>
    ''' Days and Containers are held as their own ColumnHeader fields, so code can reach those
    ''' lvBookings columns directly instead of by index.
    ''' </summary>
    Friend WithEvents lvBookings As System.Windows.Forms.ListView
    Friend WithEvents Days As System.Windows.Forms.ColumnHeader
    Friend WithEvents Containers As System.Windows.Forms.ColumnHeader
    Friend WithEvents nudNumberReceived As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grpBooking As System.Windows.Forms.GroupBox
    Friend WithEvents btnBookings As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents pnlPackageRate As System.Windows.Forms.Panel
    Friend WithEvents txtTonnage As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel9 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtRate As MaskedTextBox.MaskedTextBox
    Friend WithEvents KryptonLabel8 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel10 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtPackageDescription As System.Windows.Forms.TextBox
    Friend WithEvents nudQty As ComponentFactory.Krypton.Toolkit.KryptonNumericUpDown
    Friend WithEvents KryptonLabel12 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents KryptonLabel13 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtSearch As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents rbRoad As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbAir As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbSea As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents pnlJobType As Panel

    ''' <summary>
    ''' Dim at class level makes these fields Private. Each Integer starts at 0 and each Date at the
    ''' default Date value until code in this class assigns them.
    ''' </summary>
    Dim carID As Integer
    Dim lgid As Integer
    Dim wkdate1, wkdate2 As Date
    Dim driverID As Integer

End Class
