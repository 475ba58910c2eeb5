' Declares one part of a partial Windows Forms class: the Krypton and standard controls it
' exposes, and a set of private working fields. The controls are Friend WithEvents, so code in the
' same assembly can reach them and handlers can bind to their events through Handles clauses. None
' of the fields has an initializer, so each starts at its type default until it is assigned.
Imports System.Data.OleDb
Imports System.Data.DataTable
Imports BrightIdeasSoftware
Imports System.ComponentModel
Imports Spire.Barcode
Imports AForge.Video
Imports AForge.Video.DirectShow


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class StartPageCopy
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field is backed by a property, so assigning a new control to it detaches
    ''' Handles-bound handlers from the old instance and attaches them to the new one.
    ''' </summary>
    Friend WithEvents krLnkOutGoingCheques As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents krpnlInvoices As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkCashReport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents krpnlExpenses As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkPettyCashReport As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel13 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkDeptJobs As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel14 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkCheckBLStatus As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonPanel11 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkPendingBLs As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents krbtnMDPortProcess As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents KryptonPanel8 As ComponentFactory.Krypton.Toolkit.KryptonPanel
    Friend WithEvents krLnkNewBLEntries As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel14 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents KryptonLinkLabel11 As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents lblDirContainersReceived As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblDirBLReceivedMonth As System.Windows.Forms.Label
    Friend WithEvents lblDirContainersCleared As System.Windows.Forms.Label
    Friend WithEvents lblDirPendingBLs As System.Windows.Forms.Label
    Friend WithEvents lblDirTotalContainersAtTerminal As System.Windows.Forms.Label
    Friend WithEvents btnDirEmployees As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents krbtnDirPortCall As ComponentFactory.Krypton.Toolkit.KryptonButton
    Friend WithEvents lnkDirRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents lnkDirPendingBLIDFCCVR As ComponentFactory.Krypton.Toolkit.KryptonLinkLabel

    ''' <summary>
    ''' A class-level Dim is Private, so only this class can use these fields, and every method of
    ''' the same form instance sees the same values. The Integer fields start at 0.
    ''' </summary>
    Dim vmasterid As Integer
    Dim adate As Date
    ''' <summary>
    ''' One As clause covers both names, so contNo and BoL are both String and start as Nothing.
    ''' </summary>
    Dim contNo, BoL As String
    Dim shpln As String
    Dim NoExpected As Integer
    Dim NoDischarged As Integer
    Dim packageID As Integer
    Dim outgoingID As Integer
    Dim pkgItemID As Integer
    Dim waybillID As Integer
    Dim hrReminderID As Integer
    Dim projNo As String
    Dim ClientID As Integer
    ''' <summary>
    ''' Purpose, contact and emp all share this String type and start as Nothing.
    ''' </summary>
    Dim Purpose, contact, emp As String
    ''' <summary>
    ''' Both names take the Date type and start at Date.MinValue.
    ''' </summary>
    Dim contDate, NcontDate As Date
    Dim FollowupResponse As String
    Dim followID As Integer
    Dim clName As String
End Class
