Option Strict Off
Option Explicit On

Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the method that will handle the UnitaMisuraRowChanged event.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitaMisuraRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitaMisuraRowChangeEvent)
    
End Class
