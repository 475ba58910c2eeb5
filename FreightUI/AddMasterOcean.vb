' Declares the controls of a Windows Forms form, mixing standard, Krypton and Stimulsoft controls,
' plus a few private fields that hold state for the form's code.
Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AddMasterOcean
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stays Nothing until something assigns it, so any code that disposes it must check for
    ''' Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses bind to these controls' events, and Friend
    ''' exposes them to the rest of the assembly.
    ''' </summary>
    Friend WithEvents Label22 As Label
    Friend WithEvents txtBoxFileNo As TextBox
    Friend WithEvents lblJobNumber As Label
    Friend WithEvents Label47 As Label
    Friend WithEvents chkbxAllVessels As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label23 As Label
    Friend WithEvents txtContainerMix As TextBox
    Friend WithEvents Label25 As Label
    Friend WithEvents chkbxImport As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents rbFreehand As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbPickup As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents rbConsoClearing As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents chkbxAirFreight As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents rbLCL As RadioButton
    Friend WithEvents rbFCL As RadioButton
    Friend WithEvents Label8 As Label
    ''' <summary>
    ''' A NumericUpDown's Value is a Decimal, limited by its Minimum and Maximum, which default to 0
    ''' and 100.
    ''' </summary>
    Friend WithEvents nudCars As NumericUpDown
    Friend WithEvents cboDept As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label11 As Label
    Friend WithEvents chkbxEstimate As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents Label12 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents nud40FT As NumericUpDown
    Friend WithEvents nud20FT As NumericUpDown
    Friend WithEvents lnkResetDepts As LinkLabel
    Friend WithEvents dtpDateReceived1 As DateTimePicker
    Friend WithEvents txtStatus As ComponentFactory.Krypton.Toolkit.KryptonTextBox

    ''' <summary>
    ''' Dim at class level makes these fields Private; the Integers start at 0, and the ArrayList
    ''' and Strings start as Nothing.
    ''' </summary>
    Dim omid As Integer
    ''' <summary>
    ''' An ArrayList stores Object, so items need casting when read back.
    ''' </summary>
    Dim _ar As ArrayList
    Dim travelType As String
    Dim JType As String
    Dim dischPortID As Integer

End Class
