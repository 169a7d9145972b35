Option Strict Off
Option Explicit On

Partial Public Class DtsCalcoli
	Inherits Global.System.Data.DataSet
	
	Partial Public Class PuntiTrasportoTermicoRow
		Inherits Global.System.Data.DataRow
		
		Private tablePuntiTrasportoTermico As PuntiTrasportoTermicoDataTable
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fo() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePuntiTrasportoTermico.FoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Fo' nella tabella 'PuntiTrasportoTermico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntiTrasportoTermico.FoColumn) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Biot() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePuntiTrasportoTermico.BiotColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Biot' nella tabella 'PuntiTrasportoTermico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntiTrasportoTermico.BiotColumn) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Q() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePuntiTrasportoTermico.QColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Q' nella tabella 'PuntiTrasportoTermico' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntiTrasportoTermico.QColumn) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Bi2_Fo() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePuntiTrasportoTermico.Bi2_FoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Bi2_Fo' nella tabella 'PuntiTrasportoTermico' è DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntiTrasportoTermico.Bi2_FoColumn) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Colore() As Single
            Get
                Try 
                    Return CType(Me(Me.tablePuntiTrasportoTermico.ColoreColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Colore' nella tabella 'PuntiTrasportoTermico' è DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntiTrasportoTermico.ColoreColumn) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Corrente() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablePuntiTrasportoTermico.CorrenteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Corrente' nella tabella 'PuntiTrasportoTermico' è DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePuntiTrasportoTermico.CorrenteColumn) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFoNull() As Boolean
            Return Me.IsNull(Me.tablePuntiTrasportoTermico.FoColumn)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFoNull()
            Me(Me.tablePuntiTrasportoTermico.FoColumn) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBiotNull() As Boolean
            Return Me.IsNull(Me.tablePuntiTrasportoTermico.BiotColumn)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBiotNull()
            Me(Me.tablePuntiTrasportoTermico.BiotColumn) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsQNull() As Boolean
            Return Me.IsNull(Me.tablePuntiTrasportoTermico.QColumn)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetQNull()
            Me(Me.tablePuntiTrasportoTermico.QColumn) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBi2_FoNull() As Boolean
            Return Me.IsNull(Me.tablePuntiTrasportoTermico.Bi2_FoColumn)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBi2_FoNull()
            Me(Me.tablePuntiTrasportoTermico.Bi2_FoColumn) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsColoreNull() As Boolean
            Return Me.IsNull(Me.tablePuntiTrasportoTermico.ColoreColumn)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetColoreNull()
            Me(Me.tablePuntiTrasportoTermico.ColoreColumn) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCorrenteNull() As Boolean
            Return Me.IsNull(Me.tablePuntiTrasportoTermico.CorrenteColumn)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCorrenteNull()
            Me(Me.tablePuntiTrasportoTermico.CorrenteColumn) = Global.System.Convert.DBNull
        End Sub
	End Class
	
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class Delta_CorRow
        Inherits Global.System.Data.DataRow
		
		Private tableDelta_Cor As Delta_CorDataTable
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDelta_Cor = CType(Me.Table,Delta_CorDataTable)
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Biot() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.BiotColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Biot' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.BiotColumn) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n01' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n01Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n02' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n02Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n03' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n03Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n04() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n04Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n04' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n04Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n05() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n05Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n05' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n05Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n06() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n06Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n06' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n06Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n07() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n07Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n07' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n07Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n08() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n08Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n08' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n08Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n09() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n09Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n09' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n09Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n10() As Single
            Get
                Try 
                    Return CType(Me(Me.tableDelta_Cor.n10Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n10' nella tabella 'Delta_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDelta_Cor.n10Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBiotNull() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.BiotColumn)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBiotNull()
            Me(Me.tableDelta_Cor.BiotColumn) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn01Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n01Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn01Null()
            Me(Me.tableDelta_Cor.n01Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn02Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n02Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn02Null()
            Me(Me.tableDelta_Cor.n02Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn03Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n03Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn03Null()
            Me(Me.tableDelta_Cor.n03Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn04Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n04Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn04Null()
            Me(Me.tableDelta_Cor.n04Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn05Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n05Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn05Null()
            Me(Me.tableDelta_Cor.n05Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn06Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n06Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn06Null()
            Me(Me.tableDelta_Cor.n06Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn07Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n07Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn07Null()
            Me(Me.tableDelta_Cor.n07Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn08Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n08Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn08Null()
            Me(Me.tableDelta_Cor.n08Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn09Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n09Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn09Null()
            Me(Me.tableDelta_Cor.n09Column) = Global.System.Convert.DBNull
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Isn10Null() As Boolean
            Return Me.IsNull(Me.tableDelta_Cor.n10Column)
        End Function
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setn10Null()
            Me(Me.tableDelta_Cor.n10Column) = Global.System.Convert.DBNull
        End Sub
    End Class
	
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Coef_A_CorRow
        Inherits Global.System.Data.DataRow
		
		Private tableCoef_A_Cor As Coef_A_CorDataTable
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCoef_A_Cor = CType(Me.Table,Coef_A_CorDataTable)
        End Sub
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Biot() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoef_A_Cor.BiotColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'Biot' nella tabella 'Coef_A_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoef_A_Cor.BiotColumn) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n01() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoef_A_Cor.n01Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n01' nella tabella 'Coef_A_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoef_A_Cor.n01Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n02() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoef_A_Cor.n02Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n02' nella tabella 'Coef_A_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoef_A_Cor.n02Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n03() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoef_A_Cor.n03Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n03' nella tabella 'Coef_A_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoef_A_Cor.n03Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n04() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoef_A_Cor.n04Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n04' nella tabella 'Coef_A_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoef_A_Cor.n04Column) = value
            End Set
        End Property
		
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property n05() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCoef_A_Cor.n05Column),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Il valore della colonna 'n05' nella tabella 'Coef_A_Cor' è DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCoef_A_Cor.n05Column) = value
            End Set
        End Property
		
    End Class
	
End Class
