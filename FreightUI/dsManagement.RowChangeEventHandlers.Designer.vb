Option Strict Off
Option Explicit On

' Row-change delegates of dsManagement.
Partial Public Class dsManagement
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtThirdPartyTripsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtThirdPartyTripsRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtThirdPartyTripsOutsideRowChangeEventHandler(ByVal sender As Object, ByVal e As dtThirdPartyTripsOutsideRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtThirdPartyTripsInSideByMonthRowChangeEventHandler(ByVal sender As Object, ByVal e As dtThirdPartyTripsInSideByMonthRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtThirdPartyTripsOutsideByMonthRowChangeEventHandler(ByVal sender As Object, ByVal e As dtThirdPartyTripsOutsideByMonthRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtThirdPartyTripsOutside10RowChangeEventHandler(ByVal sender As Object, ByVal e As dtThirdPartyTripsOutside10RowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtVesselClientRowChangeEventHandler(ByVal sender As Object, ByVal e As dtVesselClientRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtGCNetRowChangeEventHandler(ByVal sender As Object, ByVal e As dtGCNetRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtGCNetQtrRowChangeEventHandler(ByVal sender As Object, ByVal e As dtGCNetQtrRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtGCNet1RowChangeEventHandler(ByVal sender As Object, ByVal e As dtGCNet1RowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtImportYearlyRowChangeEventHandler(ByVal sender As Object, ByVal e As dtImportYearlyRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtTerminalReleaseDelayRowChangeEventHandler(ByVal sender As Object, ByVal e As dtTerminalReleaseDelayRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtMnifestMatchedNotReleased1RowChangeEventHandler(ByVal sender As Object, ByVal e As dtMnifestMatchedNotReleased1RowChangeEvent)
    
End Class
