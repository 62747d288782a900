Partial Public Class DataSetReports
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099aPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099aPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099bPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099bPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099cPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099cPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099divPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099divPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099gPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099gPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099intPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099intPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099miscPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099miscPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099rPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099rPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm1099sPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm1099sPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm3921PerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm3921PerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm3922PerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm3922PerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm5498EsaPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm5498EsaPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm5498PerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm5498PerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewForm5498SaPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewForm5498SaPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewFormW2PerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewFormW2PerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub viewFormW2gPerRecipientPerFilerRowChangeEventHandler(ByVal sender As Object, ByVal e As viewFormW2gPerRecipientPerFilerRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub vwExcelErrorsRowChangeEventHandler(ByVal sender As Object, ByVal e As vwExcelErrorsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub vwFilersRowChangeEventHandler(ByVal sender As Object, ByVal e As vwFilersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCode("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
    Public Delegate Sub vwRecipientsRowChangeEventHandler(ByVal sender As Object, ByVal e As vwRecipientsRowChangeEvent)
    
End Class
