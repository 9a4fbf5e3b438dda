Partial Class dsPlantillasFormularios
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub esquemasplantillas_bsqRowChangeEventHandler(ByVal sender As Object, ByVal e As esquemasplantillas_bsqRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub plantillasformulariosRowChangeEventHandler(ByVal sender As Object, ByVal e As plantillasformulariosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub plantillasformularios_bsqRowChangeEventHandler(ByVal sender As Object, ByVal e As plantillasformularios_bsqRowChangeEvent)
End Class
