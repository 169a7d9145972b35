Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    Partial Public Class PuntiTrasportoTermicoRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PuntiTrasportoTermicoRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PuntiTrasportoTermicoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PuntiTrasportoTermicoRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Delta_CorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Delta_CorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Delta_CorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Delta_CorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class Coef_A_CorRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Coef_A_CorRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As Coef_A_CorRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As Coef_A_CorRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Class PuntiTrasportoTermico_CorrenteRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PuntiTrasportoTermico_CorrenteRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal row As PuntiTrasportoTermico_CorrenteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Row() As PuntiTrasportoTermico_CorrenteRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for Delta_Cor table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Delta_CorRowChangeEventHandler(ByVal sender As Object, ByVal e As Delta_CorRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for DatoErrore table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DatoErroreRowChangeEventHandler(ByVal sender As Object, ByVal e As DatoErroreRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for Delta_n table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Delta_nRowChangeEventHandler(ByVal sender As Object, ByVal e As Delta_nRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for PuntiTrasportoTermico table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PuntiTrasportoTermicoRowChangeEventHandler(ByVal sender As Object, ByVal e As PuntiTrasportoTermicoRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for PuntiTrasportoTermico_Corrente table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PuntiTrasportoTermico_CorrenteRowChangeEventHandler(ByVal sender As Object, ByVal e As PuntiTrasportoTermico_CorrenteRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for PuntiCorrezione table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PuntiCorrezioneRowChangeEventHandler(ByVal sender As Object, ByVal e As PuntiCorrezioneRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for Funzioni_Bessel table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Funzioni_BesselRowChangeEventHandler(ByVal sender As Object, ByVal e As Funzioni_BesselRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for Coef_A table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Coef_ARowChangeEventHandler(ByVal sender As Object, ByVal e As Coef_ARowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for Zeri_Bessel table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Zeri_BesselRowChangeEventHandler(ByVal sender As Object, ByVal e As Zeri_BesselRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for PuntiDiagramma table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PuntiDiagrammaRowChangeEventHandler(ByVal sender As Object, ByVal e As PuntiDiagrammaRowChangeEvent)
    
    '''<summary>
    '''Represents the method that will handle the RowChanged event raised when a row has been changed successfully for Coef_A_Cor table.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Coef_A_CorRowChangeEventHandler(ByVal sender As Object, ByVal e As Coef_A_CorRowChangeEvent)
    
End Class
