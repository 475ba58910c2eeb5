' Holds the designer-side declarations of a Windows Forms dialog that mixes Krypton, Stimulsoft
' and standard controls: a shipper selector with a reset button, a panel for typing a BL number
' with a not-found label, manifest and tally checkboxes, a package-entry panel with count, weight,
' type and description, and consignee and freight-payment selectors. The class is Partial, so
' these declarations join every other declaration of AddHouseOcean into one class, which shares
' the private fields below.
Imports LansaVex
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class AddHouseOcean
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each control is declared WithEvents, so methods of this class can attach to its events
    ''' through Handles clauses, and Friend makes each control reachable from elsewhere in the same
    ''' assembly.
    ''' </summary>
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents Label15 As Label
    Friend WithEvents cboShippers As Stimulsoft.Controls.StiComboBox
    Friend WithEvents btnResetShippers As Button
    Friend WithEvents pnlNewBL As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents KryptonButton1 As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents txtBL As ComponentFactory.Krypton.Toolkit.KryptonTextBox
    Friend WithEvents btnBLOK As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblNotFound As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents chkbxShowInManifest As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents pnlPackage As Panel
    Friend WithEvents chkbxShowInTally As ComponentFactory.Krypton.Toolkit.KryptonCheckBox
    Friend WithEvents btnAddPkg As Button
    ''' <summary>
    ''' NumericUpDown exposes its Value as a Decimal that stays within its Minimum and Maximum.
    ''' </summary>
    Friend WithEvents nudNoOfPkgs As NumericUpDown
    Friend WithEvents Label31 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    ''' <summary>
    ''' This type is resolved inside a namespace or type named MaskedTextBox, so it is a different
    ''' type from the standard System.Windows.Forms.MaskedTextBox.
    ''' </summary>
    Friend WithEvents txtWeight As MaskedTextBox.MaskedTextBox
    Friend WithEvents cboPackageType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents txtDescription As TextBox
    Friend WithEvents btnSavePkg As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnAddMorePackage As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents btnHidePkg As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel2 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents lblPackageEntry As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents txtJobDescription As TextBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label43 As Label
    Friend WithEvents cbofreightPayment As Stimulsoft.Controls.StiComboBox
    Friend WithEvents chkbxDifferentConsignee As CheckBox
    Friend WithEvents cboConsignedTo As Stimulsoft.Controls.StiComboBox

    ''' <summary>
    ''' Dim at class level makes these fields Private, and because ConsolidatedGW is a Decimal it
    ''' starts at 0 rather than Nothing.
    ''' </summary>
    Dim ConsolidatedGW As Decimal
    ''' <summary>
    ''' Integer fields start at 0 and stay 0 until assigned, so any code reading them must handle
    ''' that value.
    ''' </summary>
    Dim omid As Integer
    Dim pkgID As Integer
    Dim hseid As Integer
    Dim ConsignedToId As Integer
End Class
