' Declares the controls of a Windows Forms form and a few private fields that hold the form's
' working state. Every control is a Friend WithEvents field, so methods with Handles clauses in
' the same class bind to its events, and code in the same assembly can reach it. The id fields and
' VehicleCat start unset and take values only when code assigns them.
Imports LansaVex
Imports System.Threading
Imports nativeSoftEncryption
Imports MySql.Data.MySqlClient
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UINewFreight
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new control to one detaches the
    ''' Handles-bound handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents dtpFrom As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtpTo As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbETA As ComponentFactory.Krypton.Toolkit.KryptonRadioButton
    Friend WithEvents KryptonLabel3 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents btnLoadingPort As System.Windows.Forms.Button
    Friend WithEvents btnAddPkg As System.Windows.Forms.Button
    ''' <summary>
    ''' A ListView shows the headers of its ColumnHeader columns only when its View is Details.
    ''' </summary>
    Friend WithEvents lvPackage As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader10 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader11 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader12 As System.Windows.Forms.ColumnHeader
    Friend WithEvents lvHouse As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    ''' <summary>
    ''' The qualified name MaskedTextBox.MaskedTextBox names a class in a MaskedTextBox namespace,
    ''' not the System.Windows.Forms.MaskedTextBox control.
    ''' </summary>
    Friend WithEvents txtVolume As MaskedTextBox.MaskedTextBox
    Friend WithEvents txtGrossWeight As MaskedTextBox.MaskedTextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblSaveResults As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents txtWeight As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblMessage As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    ''' <summary>
    ''' ErrorProvider1 shows an icon beside a control once code calls SetError for that control with
    ''' a message.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents btnVessel As System.Windows.Forms.Button
    Friend WithEvents lblJobNumber As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtBoxFileNo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents chkbxTempJob As ComponentFactory.Krypton.Toolkit.KryptonCheckBox

#Region "Declarations"
    ''' <summary>
    ''' These ids hold 0 until code assigns them, so a read before assignment sees 0 rather than an
    ''' error.
    ''' </summary>
    Private omid As Integer
    Private ohid As Integer
    Private pkgid As Integer
    Private itmid As Integer
    ''' <summary>
    ''' Until code sets it, VehicleCat is Nothing, so calling a String method on it first throws a
    ''' NullReferenceException.
    ''' </summary>
    Private VehicleCat As String
    ''' <summary>
    ''' ArrayList stores every item as Object. Each read needs a cast to the item's real type, and a
    ''' wrong type only fails at run time, not at compile time.
    ''' </summary>
    Private _ar As ArrayList
#End Region
End Class
