Option Strict Off
Option Explicit On

' Row-change delegates of dsHr.
Partial Public Class dsHr
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtLeaveTimeTableRowChangeEventHandler(ByVal sender As Object, ByVal e As dtLeaveTimeTableRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtLeaveTakenRowChangeEventHandler(ByVal sender As Object, ByVal e As dtLeaveTakenRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtLeaveNotTakenRowChangeEventHandler(ByVal sender As Object, ByVal e As dtLeaveNotTakenRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtEmployeesOnLeaveRowChangeEventHandler(ByVal sender As Object, ByVal e As dtEmployeesOnLeaveRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtEmployeesGoingOnLeaveRowChangeEventHandler(ByVal sender As Object, ByVal e As dtEmployeesGoingOnLeaveRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtEmployeeDetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtEmployeeDetailsRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtProfessionalQualificationsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtProfessionalQualificationsRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtEmployeesOnLeave1RowChangeEventHandler(ByVal sender As Object, ByVal e As dtEmployeesOnLeave1RowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtLeaveNotTaken1RowChangeEventHandler(ByVal sender As Object, ByVal e As dtLeaveNotTaken1RowChangeEvent)
    
End Class
