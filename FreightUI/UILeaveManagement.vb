' Declares form-level state for a leave management window: the designer container plus fields
' holding leave status, leave dates, accrued and used day counts, and pending request details.
Imports System.Data.Sql
Imports System.Data.OleDb
Imports System.Security.Permissions
Imports LansaVex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class UILeaveManagement
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim _ar As Collections.ArrayList
    Dim myStatus As String
    Dim pendingStatus As String
    ''' <summary>
    ''' Date fields start as Date.MinValue until assigned, so an unset date compares earlier than
    ''' any real one.
    ''' </summary>
    Dim pLeaveDate As Date
    Dim pLeaveEndDate As Date
    ''' <summary>
    ''' Integer counts start at zero until assigned.
    ''' </summary>
    Dim EmployeeAccrued As Integer
    Dim DaysSpent As Integer
    Dim StartDate As Date
    Dim EndDate As Date
    Dim PendingDeptHeadID As Integer
    Dim PendingLeaveType As String
    Dim dysUsed As Integer
    Dim PermissionEmployeeDeptID As Integer

End Class
