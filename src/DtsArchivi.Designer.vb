Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsArchivi"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsArchivi
    Inherits Global.System.Data.DataSet
    
    Private tableDatiMateriali As DatiMaterialiDataTable
    
    Private tableNomiMateriali As NomiMaterialiDataTable
    
    Private tableTipoMateriale As TipoMaterialeDataTable
    
    Private tableUnitaMisura As UnitaMisuraDataTable
    
    Private tableGrandezzeFisiche As GrandezzeFisicheDataTable
    
    Private tableCoefficienti As CoefficientiDataTable
    
    Private tableTipoStruttura As TipoStrutturaDataTable
    
    Private tableFunzionediBesseL As FunzionediBesseLDataTable
    
    Private relationRel_NomeMateriale As Global.System.Data.DataRelation
    
    Private relationRel_TipoStruttura As Global.System.Data.DataRelation
    
    Private relationRel_TipoMateriale As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
        Me.InitExpressions
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.ExcludeSchema) Then
                Me.InitExpressions
            End If
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DatiMateriali")) Is Nothing) Then
                MyBase.Tables.Add(New DatiMaterialiDataTable(ds.Tables("DatiMateriali")))
            End If
            If (Not (ds.Tables("NomiMateriali")) Is Nothing) Then
                MyBase.Tables.Add(New NomiMaterialiDataTable(ds.Tables("NomiMateriali")))
            End If
            If (Not (ds.Tables("TipoMateriale")) Is Nothing) Then
                MyBase.Tables.Add(New TipoMaterialeDataTable(ds.Tables("TipoMateriale")))
            End If
            If (Not (ds.Tables("UnitaMisura")) Is Nothing) Then
                MyBase.Tables.Add(New UnitaMisuraDataTable(ds.Tables("UnitaMisura")))
            End If
            If (Not (ds.Tables("GrandezzeFisiche")) Is Nothing) Then
                MyBase.Tables.Add(New GrandezzeFisicheDataTable(ds.Tables("GrandezzeFisiche")))
            End If
            If (Not (ds.Tables("Coefficienti")) Is Nothing) Then
                MyBase.Tables.Add(New CoefficientiDataTable(ds.Tables("Coefficienti")))
            End If
            If (Not (ds.Tables("TipoStruttura")) Is Nothing) Then
                MyBase.Tables.Add(New TipoStrutturaDataTable(ds.Tables("TipoStruttura")))
            End If
            If (Not (ds.Tables("FunzionediBesseL")) Is Nothing) Then
                MyBase.Tables.Add(New FunzionediBesseLDataTable(ds.Tables("FunzionediBesseL")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            Me.InitExpressions
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DatiMateriali() As DatiMaterialiDataTable
        Get
            Return Me.tableDatiMateriali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property NomiMateriali() As NomiMaterialiDataTable
        Get
            Return Me.tableNomiMateriali
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoMateriale() As TipoMaterialeDataTable
        Get
            Return Me.tableTipoMateriale
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitaMisura() As UnitaMisuraDataTable
        Get
            Return Me.tableUnitaMisura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property GrandezzeFisiche() As GrandezzeFisicheDataTable
        Get
            Return Me.tableGrandezzeFisiche
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Coefficienti() As CoefficientiDataTable
        Get
            Return Me.tableCoefficienti
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TipoStruttura() As TipoStrutturaDataTable
        Get
            Return Me.tableTipoStruttura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FunzionediBesseL() As FunzionediBesseLDataTable
        Get
            Return Me.tableFunzionediBesseL
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DtsArchivi = CType(MyBase.Clone,DtsArchivi)
        cln.InitVars
        cln.InitExpressions
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("DatiMateriali")) Is Nothing) Then
                MyBase.Tables.Add(New DatiMaterialiDataTable(ds.Tables("DatiMateriali")))
            End If
            If (Not (ds.Tables("NomiMateriali")) Is Nothing) Then
                MyBase.Tables.Add(New NomiMaterialiDataTable(ds.Tables("NomiMateriali")))
            End If
            If (Not (ds.Tables("TipoMateriale")) Is Nothing) Then
                MyBase.Tables.Add(New TipoMaterialeDataTable(ds.Tables("TipoMateriale")))
            End If
            If (Not (ds.Tables("UnitaMisura")) Is Nothing) Then
                MyBase.Tables.Add(New UnitaMisuraDataTable(ds.Tables("UnitaMisura")))
            End If
            If (Not (ds.Tables("GrandezzeFisiche")) Is Nothing) Then
                MyBase.Tables.Add(New GrandezzeFisicheDataTable(ds.Tables("GrandezzeFisiche")))
            End If
            If (Not (ds.Tables("Coefficienti")) Is Nothing) Then
                MyBase.Tables.Add(New CoefficientiDataTable(ds.Tables("Coefficienti")))
            End If
            If (Not (ds.Tables("TipoStruttura")) Is Nothing) Then
                MyBase.Tables.Add(New TipoStrutturaDataTable(ds.Tables("TipoStruttura")))
            End If
            If (Not (ds.Tables("FunzionediBesseL")) Is Nothing) Then
                MyBase.Tables.Add(New FunzionediBesseLDataTable(ds.Tables("FunzionediBesseL")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableDatiMateriali = CType(MyBase.Tables("DatiMateriali"),DatiMaterialiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatiMateriali) Is Nothing) Then
                Me.tableDatiMateriali.InitVars
            End If
        End If
        Me.tableNomiMateriali = CType(MyBase.Tables("NomiMateriali"),NomiMaterialiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNomiMateriali) Is Nothing) Then
                Me.tableNomiMateriali.InitVars
            End If
        End If
        Me.tableTipoMateriale = CType(MyBase.Tables("TipoMateriale"),TipoMaterialeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoMateriale) Is Nothing) Then
                Me.tableTipoMateriale.InitVars
            End If
        End If
        Me.tableUnitaMisura = CType(MyBase.Tables("UnitaMisura"),UnitaMisuraDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitaMisura) Is Nothing) Then
                Me.tableUnitaMisura.InitVars
            End If
        End If
        Me.tableGrandezzeFisiche = CType(MyBase.Tables("GrandezzeFisiche"),GrandezzeFisicheDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGrandezzeFisiche) Is Nothing) Then
                Me.tableGrandezzeFisiche.InitVars
            End If
        End If
        Me.tableCoefficienti = CType(MyBase.Tables("Coefficienti"),CoefficientiDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoefficienti) Is Nothing) Then
                Me.tableCoefficienti.InitVars
            End If
        End If
        Me.tableTipoStruttura = CType(MyBase.Tables("TipoStruttura"),TipoStrutturaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTipoStruttura) Is Nothing) Then
                Me.tableTipoStruttura.InitVars
            End If
        End If
        Me.tableFunzionediBesseL = CType(MyBase.Tables("FunzionediBesseL"),FunzionediBesseLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFunzionediBesseL) Is Nothing) Then
                Me.tableFunzionediBesseL.InitVars
            End If
        End If
        Me.relationRel_NomeMateriale = Me.Relations("Rel_NomeMateriale")
        Me.relationRel_TipoStruttura = Me.Relations("Rel_TipoStruttura")
        Me.relationRel_TipoMateriale = Me.Relations("Rel_TipoMateriale")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsArchivi"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsArchivi.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDatiMateriali = New DatiMaterialiDataTable(false)
        MyBase.Tables.Add(Me.tableDatiMateriali)
        Me.tableNomiMateriali = New NomiMaterialiDataTable(false)
        MyBase.Tables.Add(Me.tableNomiMateriali)
        Me.tableTipoMateriale = New TipoMaterialeDataTable(false)
        MyBase.Tables.Add(Me.tableTipoMateriale)
        Me.tableUnitaMisura = New UnitaMisuraDataTable
        MyBase.Tables.Add(Me.tableUnitaMisura)
        Me.tableGrandezzeFisiche = New GrandezzeFisicheDataTable
        MyBase.Tables.Add(Me.tableGrandezzeFisiche)
        Me.tableCoefficienti = New CoefficientiDataTable
        MyBase.Tables.Add(Me.tableCoefficienti)
        Me.tableTipoStruttura = New TipoStrutturaDataTable
        MyBase.Tables.Add(Me.tableTipoStruttura)
        Me.tableFunzionediBesseL = New FunzionediBesseLDataTable
        MyBase.Tables.Add(Me.tableFunzionediBesseL)
        Me.relationRel_NomeMateriale = New Global.System.Data.DataRelation("Rel_NomeMateriale", New Global.System.Data.DataColumn() {Me.tableNomiMateriali.CodiceNomeColumn}, New Global.System.Data.DataColumn() {Me.tableDatiMateriali.CodiceNomeColumn}, false)
        Me.Relations.Add(Me.relationRel_NomeMateriale)
        Me.relationRel_TipoStruttura = New Global.System.Data.DataRelation("Rel_TipoStruttura", New Global.System.Data.DataColumn() {Me.tableTipoStruttura.CodiceTipoColumn}, New Global.System.Data.DataColumn() {Me.tableCoefficienti.CodiceTipoColumn}, false)
        Me.Relations.Add(Me.relationRel_TipoStruttura)
        Me.relationRel_TipoMateriale = New Global.System.Data.DataRelation("Rel_TipoMateriale", New Global.System.Data.DataColumn() {Me.tableTipoMateriale.CodiceTipoColumn}, New Global.System.Data.DataColumn() {Me.tableDatiMateriali.CodiceTipoColumn}, false)
        Me.Relations.Add(Me.relationRel_TipoMateriale)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatiMateriali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeNomiMateriali() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipoMateriale() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitaMisura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGrandezzeFisiche() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCoefficienti() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTipoStruttura() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFunzionediBesseL() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DtsArchivi = New DtsArchivi()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitExpressions()
        Me.DatiMateriali.TipoColumn.Expression = "SUBSTRING(CodiceTipo,1,2)"
        Me.DatiMateriali.SottoTipoColumn.Expression = "SUBSTRING(CodiceTipo,3,2)"
        Me.DatiMateriali.C_NomeMaterialeColumn.Expression = "Parent(Rel_NomeMateriale).NomeMateriale"
        Me.DatiMateriali.C_NomeTipoColumn.Expression = "Parent(Rel_TipoMateriale).NomeTipo"
        Me.NomiMateriali.TipoColumn.Expression = "SUBSTRING(CodiceNome,1,2)"
        Me.NomiMateriali.C_CodiceTipoColumn.Expression = "SUBSTRING(CodiceNome,1,4)"
        Me.TipoMateriale.TipoColumn.Expression = "SUBSTRING(CodiceTipo,1,2)"
        Me.TipoMateriale.SottoTipoColumn.Expression = "SUBSTRING(CodiceTipo,3,2)"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DatiMaterialiDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatiMaterialiRow)
        
        Private columnCodiceMateriale As Global.System.Data.DataColumn
        
        Private columnCodiceNome As Global.System.Data.DataColumn
        
        Private columnCodiceTipo As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnSottoTipo As Global.System.Data.DataColumn
        
        Private columnNormaUNI As Global.System.Data.DataColumn
        
        Private columnMassaVolumica As Global.System.Data.DataColumn
        
        Private columnConduttivitaUtile As Global.System.Data.DataColumn
        
        Private columnConduttivitaRiferimento As Global.System.Data.DataColumn
        
        Private columnm As Global.System.Data.DataColumn
        
        Private columnCaloreSpecificoReale As Global.System.Data.DataColumn
        
        Private columnCaloreSpecificoMedio As Global.System.Data.DataColumn
        
        Private columnMassaVolumica_20gC As Global.System.Data.DataColumn
        
        Private columnPermeabilita As Global.System.Data.DataColumn
        
        Private columnmu As Global.System.Data.DataColumn
        
        Private columnTemperaturaRiferimento As Global.System.Data.DataColumn
        
        Private columnIntervalloTemperaturaValidita As Global.System.Data.DataColumn
        
        Private columnC_NomeMateriale As Global.System.Data.DataColumn
        
        Private columnC_NomeTipo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatiMateriali"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New(ByVal initExpressions As Boolean)
            MyBase.New
            Me.TableName = "DatiMateriali"
            Me.BeginInit
            Me.InitClass
            If (initExpressions = true) Then
                Me.InitExpressions
            End If
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceMaterialeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceMateriale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CodiceNomeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodiceNome
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMaterialiRowChanging As DatiMaterialiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMaterialiRowChanged As DatiMaterialiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMaterialiRowDeleting As DatiMaterialiRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatiMaterialiRowDeleted As DatiMaterialiRowChangeEventHandler
        
    End Class
    
End Class
