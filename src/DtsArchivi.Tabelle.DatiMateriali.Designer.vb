Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DatiMaterialiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiMaterialiRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SottoTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSottoTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NormaUNIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNormaUNI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MassaVolumicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassaVolumica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConduttivitaUtileColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConduttivitaUtile
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ConduttivitaRiferimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnConduttivitaRiferimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property mColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaloreSpecificoRealeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaloreSpecificoReale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CaloreSpecificoMedioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCaloreSpecificoMedio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MassaVolumica_20gCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMassaVolumica_20gC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PermeabilitaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPermeabilita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property muColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmu
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TemperaturaRiferimentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTemperaturaRiferimento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IntervalloTemperaturaValiditaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIntervalloTemperaturaValidita
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_NomeMaterialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NomeMateriale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property C_NomeTipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnC_NomeTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DatiMaterialiRow
            Get
                Return CType(Me.Rows(index),DatiMaterialiRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddDatiMaterialiRow(ByVal row As DatiMaterialiRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiMaterialiRow( _
                    ByVal CodiceMateriale As String,  _
                    ByVal parentNomiMaterialiRowByRel_NomeMateriale As NomiMaterialiRow,  _
                    ByVal parentTipoMaterialeRowByRel_TipoMateriale As TipoMaterialeRow,  _
                    ByVal Tipo As String,  _
                    ByVal SottoTipo As String,  _
                    ByVal NormaUNI As String,  _
                    ByVal MassaVolumica As Single,  _
                    ByVal ConduttivitaUtile As Single,  _
                    ByVal ConduttivitaRiferimento As String,  _
                    ByVal m As Single,  _
                    ByVal CaloreSpecificoReale As Single,  _
                    ByVal CaloreSpecificoMedio As Single,  _
                    ByVal MassaVolumica_20gC As Single,  _
                    ByVal Permeabilita As Single,  _
                    ByVal mu As Single,  _
                    ByVal TemperaturaRiferimento As Single,  _
                    ByVal IntervalloTemperaturaValidita As Single,  _
                    ByVal C_NomeMateriale As String,  _
                    ByVal C_NomeTipo As String) As DatiMaterialiRow
            Dim rowDatiMaterialiRow As DatiMaterialiRow = CType(Me.NewRow,DatiMaterialiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceMateriale, Nothing, Nothing, Tipo, SottoTipo, NormaUNI, MassaVolumica, ConduttivitaUtile, ConduttivitaRiferimento, m, CaloreSpecificoReale, CaloreSpecificoMedio, MassaVolumica_20gC, Permeabilita, mu, TemperaturaRiferimento, IntervalloTemperaturaValidita, C_NomeMateriale, C_NomeTipo}
            If (Not (parentNomiMaterialiRowByRel_NomeMateriale) Is Nothing) Then
                columnValuesArray(1) = parentNomiMaterialiRowByRel_NomeMateriale(0)
            End If
            If (Not (parentTipoMaterialeRowByRel_TipoMateriale) Is Nothing) Then
                columnValuesArray(2) = parentTipoMaterialeRowByRel_TipoMateriale(1)
            End If
            rowDatiMaterialiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiMaterialiRow)
            Return rowDatiMaterialiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddDatiMaterialiRow( _
                    ByVal CodiceMateriale As String,  _
                    ByVal parentNomiMaterialiRowByRel_NomeMateriale As NomiMaterialiRow,  _
                    ByVal parentTipoMaterialeRowByRel_TipoMateriale As TipoMaterialeRow,  _
                    ByVal NormaUNI As String,  _
                    ByVal MassaVolumica As Single,  _
                    ByVal ConduttivitaUtile As Single,  _
                    ByVal ConduttivitaRiferimento As String,  _
                    ByVal m As Single,  _
                    ByVal CaloreSpecificoReale As Single,  _
                    ByVal CaloreSpecificoMedio As Single,  _
                    ByVal MassaVolumica_20gC As Single,  _
                    ByVal Permeabilita As Single,  _
                    ByVal mu As Single,  _
                    ByVal TemperaturaRiferimento As Single,  _
                    ByVal IntervalloTemperaturaValidita As Single) As DatiMaterialiRow
            Dim rowDatiMaterialiRow As DatiMaterialiRow = CType(Me.NewRow,DatiMaterialiRow)
            Dim columnValuesArray() As Object = New Object() {CodiceMateriale, Nothing, Nothing, Nothing, Nothing, NormaUNI, MassaVolumica, ConduttivitaUtile, ConduttivitaRiferimento, m, CaloreSpecificoReale, CaloreSpecificoMedio, MassaVolumica_20gC, Permeabilita, mu, TemperaturaRiferimento, IntervalloTemperaturaValidita, Nothing, Nothing}
            If (Not (parentNomiMaterialiRowByRel_NomeMateriale) Is Nothing) Then
                columnValuesArray(1) = parentNomiMaterialiRowByRel_NomeMateriale(0)
            End If
            If (Not (parentTipoMaterialeRowByRel_TipoMateriale) Is Nothing) Then
                columnValuesArray(2) = parentTipoMaterialeRowByRel_TipoMateriale(1)
            End If
            rowDatiMaterialiRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDatiMaterialiRow)
            Return rowDatiMaterialiRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DatiMaterialiDataTable = CType(MyBase.Clone,DatiMaterialiDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DatiMaterialiDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnCodiceMateriale = MyBase.Columns("CodiceMateriale")
            Me.columnCodiceNome = MyBase.Columns("CodiceNome")
            Me.columnCodiceTipo = MyBase.Columns("CodiceTipo")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnSottoTipo = MyBase.Columns("SottoTipo")
            Me.columnNormaUNI = MyBase.Columns("NormaUNI")
            Me.columnMassaVolumica = MyBase.Columns("MassaVolumica")
            Me.columnConduttivitaUtile = MyBase.Columns("ConduttivitaUtile")
            Me.columnConduttivitaRiferimento = MyBase.Columns("ConduttivitaRiferimento")
            Me.columnm = MyBase.Columns("m")
            Me.columnCaloreSpecificoReale = MyBase.Columns("CaloreSpecificoReale")
            Me.columnCaloreSpecificoMedio = MyBase.Columns("CaloreSpecificoMedio")
            Me.columnMassaVolumica_20gC = MyBase.Columns("MassaVolumica_20gC")
            Me.columnPermeabilita = MyBase.Columns("Permeabilita")
            Me.columnmu = MyBase.Columns("mu")
            Me.columnTemperaturaRiferimento = MyBase.Columns("TemperaturaRiferimento")
            Me.columnIntervalloTemperaturaValidita = MyBase.Columns("IntervalloTemperaturaValidita")
            Me.columnC_NomeMateriale = MyBase.Columns("C_NomeMateriale")
            Me.columnC_NomeTipo = MyBase.Columns("C_NomeTipo")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnCodiceMateriale = New Global.System.Data.DataColumn("CodiceMateriale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceMateriale)
            Me.columnCodiceNome = New Global.System.Data.DataColumn("CodiceNome", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceNome)
            Me.columnCodiceTipo = New Global.System.Data.DataColumn("CodiceTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodiceTipo)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnSottoTipo = New Global.System.Data.DataColumn("SottoTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSottoTipo)
            Me.columnNormaUNI = New Global.System.Data.DataColumn("NormaUNI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNormaUNI)
            Me.columnMassaVolumica = New Global.System.Data.DataColumn("MassaVolumica", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassaVolumica)
            Me.columnConduttivitaUtile = New Global.System.Data.DataColumn("ConduttivitaUtile", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConduttivitaUtile)
            Me.columnConduttivitaRiferimento = New Global.System.Data.DataColumn("ConduttivitaRiferimento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnConduttivitaRiferimento)
            Me.columnm = New Global.System.Data.DataColumn("m", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnm)
            Me.columnCaloreSpecificoReale = New Global.System.Data.DataColumn("CaloreSpecificoReale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaloreSpecificoReale)
            Me.columnCaloreSpecificoMedio = New Global.System.Data.DataColumn("CaloreSpecificoMedio", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCaloreSpecificoMedio)
            Me.columnMassaVolumica_20gC = New Global.System.Data.DataColumn("MassaVolumica_20gC", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMassaVolumica_20gC)
            Me.columnPermeabilita = New Global.System.Data.DataColumn("Permeabilita", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPermeabilita)
            Me.columnmu = New Global.System.Data.DataColumn("mu", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmu)
            Me.columnTemperaturaRiferimento = New Global.System.Data.DataColumn("TemperaturaRiferimento", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTemperaturaRiferimento)
            Me.columnIntervalloTemperaturaValidita = New Global.System.Data.DataColumn("IntervalloTemperaturaValidita", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIntervalloTemperaturaValidita)
            Me.columnC_NomeMateriale = New Global.System.Data.DataColumn("C_NomeMateriale", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeMateriale)
            Me.columnC_NomeTipo = New Global.System.Data.DataColumn("C_NomeTipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC_NomeTipo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint11", New Global.System.Data.DataColumn() {Me.columnCodiceMateriale}, false))
            Me.columnCodiceMateriale.AllowDBNull = false
            Me.columnCodiceMateriale.Unique = true
            Me.columnCodiceMateriale.Caption = "CodiceDatiMateriale"
            Me.columnCodiceMateriale.MaxLength = 8
            Me.columnCodiceNome.MaxLength = 6
            Me.columnCodiceTipo.MaxLength = 6
            Me.columnTipo.ReadOnly = true
            Me.columnTipo.MaxLength = 2
            Me.columnSottoTipo.ReadOnly = true
            Me.columnSottoTipo.MaxLength = 2
            Me.columnConduttivitaRiferimento.MaxLength = 50
            Me.columnm.Caption = "maggiorazione conduttivita"
            Me.columnCaloreSpecificoReale.Caption = "LimiteDiFatica"
            Me.columnCaloreSpecificoMedio.Caption = "LimiteDiFatica"
            Me.columnMassaVolumica_20gC.Caption = "LimiteDiFatica"
            Me.columnmu.Caption = "Resistenza passaggiovapore"
            Me.columnTemperaturaRiferimento.Caption = "LimiteDiFatica"
            Me.columnIntervalloTemperaturaValidita.Caption = "LimiteDiFatica"
            Me.columnC_NomeMateriale.ReadOnly = true
            Me.columnC_NomeTipo.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewDatiMaterialiRow() As DatiMaterialiRow
            Return CType(Me.NewRow,DatiMaterialiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DatiMaterialiRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DatiMaterialiRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitExpressions()
            Me.TipoColumn.Expression = "SUBSTRING(CodiceTipo,1,2)"
            Me.SottoTipoColumn.Expression = "SUBSTRING(CodiceTipo,3,2)"
            Me.C_NomeMaterialeColumn.Expression = "Parent(Rel_NomeMateriale).NomeMateriale"
            Me.C_NomeTipoColumn.Expression = "Parent(Rel_TipoMateriale).NomeTipo"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DatiMaterialiRowChanged(Me, New DatiMaterialiRowChangeEvent(CType(e.Row,DatiMaterialiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DatiMaterialiRowChanging(Me, New DatiMaterialiRowChangeEvent(CType(e.Row,DatiMaterialiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DatiMaterialiRowDeleted(Me, New DatiMaterialiRowChangeEvent(CType(e.Row,DatiMaterialiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DatiMaterialiRowDeleting(Me, New DatiMaterialiRowChangeEvent(CType(e.Row,DatiMaterialiRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveDatiMaterialiRow(ByVal row As DatiMaterialiRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DtsArchivi = New DtsArchivi()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "DatiMaterialiDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class NomiMaterialiDataTable
        Inherits Global.System.Data.TypedTableBase(Of NomiMaterialiRow)
        
        Private columnCodiceNome As Global.System.Data.DataColumn
        
        Private columnNomeMateriale As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnC_CodiceTipo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            Me.New(false)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "NomiMateriali"
            Me.BeginInit
            Me.InitClass
            If initExpressions Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
    End Class
    
End Class
