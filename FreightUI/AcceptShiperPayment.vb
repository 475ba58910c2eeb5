' Declares, as the designer-generated half of a partial form class, the controls of a shipper
' payment form. They cover tab pages for open invoices, previous payments and previous deposits,
' list views with their column headers, value labels and panels, a currency panel with an amount
' box and a rate label, a shipper combo box, a receipt button and an error provider. Two private
' fields hold form state next to the controls. No logic is declared here, so behaviour lives in
' whatever event handlers attach to these WithEvents fields.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class AcceptShiperPayment
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Column headers are separate fields. A header belongs to a list view only once it is added to
    ''' that list view's Columns collection, so its name does not say which list it sits in.
    ''' </summary>
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents ColumnHeader7 As ColumnHeader
    Friend WithEvents ColumnHeader9 As ColumnHeader
    Friend WithEvents ColumnHeader11 As ColumnHeader
    Friend WithEvents ColumnHeader10 As ColumnHeader
    ''' <summary>
    ''' Friend WithEvents lets code in the same assembly reach the control and lets methods
    ''' subscribe through a Handles clause. Assigning a new instance to the field moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents tpOpenInvoice As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label11 As Label
    Friend WithEvents lblInvoiceDiscount As Label
    Friend WithEvents StiGroupBox1 As Stimulsoft.Controls.StiGroupBox
    Friend WithEvents Label23 As Label
    Friend WithEvents lnkCustomerCredits As LinkLabel
    Friend WithEvents pnlPrevoiuscredits As Panel
    Friend WithEvents Label18 As Label
    Friend WithEvents lblPreviouscredit As Label
    Friend WithEvents lblID As Label
    ''' <summary>
    ''' These tab objects are Janus UITab and UITabPage types rather than the standard Windows Forms
    ''' TabControl, so their members follow that library.
    ''' </summary>
    Friend WithEvents UiTab1 As Janus.Windows.UI.Tab.UITab
    Friend WithEvents tpPreviousPayments As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents lvResults As ListView
    Friend WithEvents ColumnHeader8 As ColumnHeader
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents tpPreviousDeposits As Janus.Windows.UI.Tab.UITabPage
    Friend WithEvents Label15 As Label
    Friend WithEvents lvCreditpayments As ListView
    Friend WithEvents ColumnHeader12 As ColumnHeader
    Friend WithEvents ColumnHeader13 As ColumnHeader
    Friend WithEvents ColumnHeader14 As ColumnHeader
    Friend WithEvents ColumnHeader15 As ColumnHeader
    Friend WithEvents Panel1 As Panel
    Friend WithEvents lblInvoiceNo As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents lblPayId As Label
    Friend WithEvents lblOHseID As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents lblClientId As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents lblCredits As Label
    Friend WithEvents btnReceipt As Stimulsoft.Controls.StiButton
    ''' <summary>
    ''' An ErrorProvider shows an icon beside a control once an error text is set for it, and hides
    ''' it when the text is set back to an empty string.
    ''' </summary>
    Friend WithEvents ErrorProvider1 As ErrorProvider
    Friend WithEvents KryptonHeader1 As ComponentFactory.Krypton.Toolkit.KryptonHeader
    Friend WithEvents pnlCurrency As ComponentFactory.Krypton.Toolkit.KryptonPanel
    ''' <summary>
    ''' This type is qualified by its own MaskedTextBox namespace, so it is not
    ''' System.Windows.Forms.MaskedTextBox and its members may differ from that control's.
    ''' </summary>
    Friend WithEvents txtCurrencyAmount As MaskedTextBox.MaskedTextBox
    Friend WithEvents lblCurrencyName As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblEnterCurAmount As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents KryptonLabel1 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents lblRate As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboShippers As Stimulsoft.Controls.StiComboBox

    ''' <summary>
    ''' Fields not assigned start at their type defaults: Boolean False, numeric 0, and String
    ''' Nothing rather than an empty string, so a String read before assignment is Nothing.
    ''' </summary>
    Private chequeFlag As Boolean

    ''' <summary>
    ''' Since it starts at 0, any test for "no shipper chosen yet" must treat 0 as that case.
    ''' </summary>
    Private shipperID As Integer
End Class
