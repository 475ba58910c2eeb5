' Declares the designer-generated half of a Windows Forms class: Krypton labels, Stimulsoft combo
' boxes, date pickers, ObjectListView columns, a context menu, link labels, and class-level
' buffers for image bytes, a file stream and two integer ids.
<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class UIEmployeeNew
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These three columns lack WithEvents, so Handles clauses cannot bind their events; AddHandler
    ''' would be needed.
    ''' </summary>
    Friend txtDate As UIProjectTask.CalendarColumn
    Friend FromDate As UIProjectTask.CalendarColumn
    Friend txtDateAttended As UIProjectTask.CalendarColumn
    Friend WithEvents KryptonLabel38 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboTrackClassification As Stimulsoft.Controls.StiComboBox
    Friend WithEvents KryptonLabel39 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboTrackEmploymentType As Stimulsoft.Controls.StiComboBox
    Friend WithEvents dtpTrackPositionStartDate As DateTimePicker
    Friend WithEvents KryptonLabel40 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents cboTrackPosition As Stimulsoft.Controls.StiComboBox
    Friend WithEvents Label31 As Label
    Friend WithEvents KryptonLabel41 As ComponentFactory.Krypton.Toolkit.KryptonLabel
    Friend WithEvents Label32 As Label
    Friend WithEvents dtpTrackPositionEndDate As DateTimePicker
    Friend WithEvents btnSaveHistory As Button
    Friend WithEvents OlvColumn7 As BrightIdeasSoftware.OLVColumn
    Friend WithEvents cmuWorkHistory As ContextMenuStrip
    Friend WithEvents DeleteWorkHistoryToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents lnkNewWorkHistory As LinkLabel
    Friend WithEvents pnlHistory As Panel
    Friend WithEvents lnkRefreshWorkHistory As LinkLabel
    Friend WithEvents txtHistoryStaffNo As TextBox
    Friend WithEvents Label33 As Label
    Friend WithEvents OlvColumn12 As BrightIdeasSoftware.OLVColumn

    ''' <summary>
    ''' Dim at class level in Visual Basic makes these fields Private, visible only within this
    ''' partial class.
    ''' </summary>
    Dim _oldname As String
    Dim dest As String
    ''' <summary>
    ''' Byte arrays stay Nothing until assigned.
    ''' </summary>
    Dim arrImage() As Byte
    Dim SigPic() As Byte
    Dim _ar As ArrayList
    Dim data As IDataObject
    ''' <summary>
    ''' UInt32 holds at most 4,294,967,295, so larger sizes cannot be stored here.
    ''' </summary>
    Dim FileSize As UInt32
    Dim rawData() As Byte
    Dim fs As System.IO.FileStream
    Dim resizedImage As Image
    ''' <summary>
    ''' Both ids are 0 until assigned.
    ''' </summary>
    Dim trackClassId As Integer
    Dim trackEmployTypeId As Integer
End Class
