' Creates the leave management form and holds its form-level state: integer IDs that start at
' zero, status strings that start empty and flags that start False. An employeeLeave, a Logger and
' a leavedays instance are also created with each form. The constructor only runs the designer
' setup.
Imports LansaVex

Partial Public Class UILeaveManagement
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim employeeID As Int32 = 0
    Dim PendingEmployeeID As Int32 = 0
    Dim leaveID As Int32 = 0
    Dim leaveApproverID As Int32 = 0
    Dim RelieverID As Int32 = 0
    Dim pendingLeaveID As Int32 = 0
    Dim DeptHeadID As Int32 = 0
    Dim empDeptHeadID As Int32 = 0
    Dim OnLeaveID As Int32 = 0
    Dim OnLeaveType As String = ""
    Dim OnLeaveEmployeeID As Int32 = 0

    Dim PendingLeaveMD As Boolean = False
    Dim PendingLeaveHr As Boolean = False
    Dim PendingLeaveGM As Boolean = False
    Dim PendingLeaveDeptHead As Boolean = False
    Dim DeptHStatus As String = ""
    Dim vGMStatus As String = ""
    ''' <summary>
    ''' Built from zeros, empty strings and Nothing before the constructor body runs.
    ''' </summary>
    Dim p As New employeeLeave(0, Nothing, 0, Nothing, Nothing, Nothing, "", Nothing, Nothing, Nothing, "", "", Nothing, 0, "", Nothing, Nothing)
    Dim log As New Logger
    Dim ln As Int32 = 0
    Dim ld As New leavedays(0, "", 0, 0)

    Dim PendingEmployeeDeptID As Int32 = 0
    Dim mydeptHeading As String = ""

    Dim PermissionEmployeeID As Int32 = 0
    Dim PermissionID As Int32 = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on explicit disposal, and Finally still disposes the
            ' base form if that throws.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
