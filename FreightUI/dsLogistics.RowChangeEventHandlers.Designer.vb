Option Strict Off
Option Explicit On

' Row-change delegates of dsLogistics.
Partial Public Class dsLogistics
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event handler
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub dtStockRowChangeEventHandler(ByVal sender As Object, ByVal e As dtStockRowChangeEvent)
    
End Class
