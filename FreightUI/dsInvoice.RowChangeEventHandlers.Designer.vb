Option Strict Off
Option Explicit On

' Row-change delegates of dsInvoice.
Partial Public Class dsInvoice
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtcreditsRowChangeEventHandler(ByVal sender As Object, ByVal e As dtcreditsRowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtclient1RowChangeEventHandler(ByVal sender As Object, ByVal e As dtclient1RowChangeEvent)
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtwaterMarkRowChangeEventHandler(ByVal sender As Object, ByVal e As dtwaterMarkRowChangeEvent)
    
End Class
