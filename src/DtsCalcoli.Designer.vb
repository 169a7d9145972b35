Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DtsCalcoli"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DtsCalcoli
    Inherits Global.System.Data.DataSet
    
    Private tableDatoErrore As DatoErroreDataTable
    
    Private tableDelta_n As Delta_nDataTable
    
    Private tableZeri_Bessel As Zeri_BesselDataTable
    
    Private tableFunzioni_Bessel As Funzioni_BesselDataTable
    
    Private tableCoef_A As Coef_ADataTable
    
    Private tablePuntiDiagramma As PuntiDiagrammaDataTable
    
    Private tablePuntiCorrezione As PuntiCorrezioneDataTable
    
    Private tablePuntiTrasportoTermico As PuntiTrasportoTermicoDataTable
    
    Private tableDelta_Cor As Delta_CorDataTable
    
    Private tableCoef_A_Cor As Coef_A_CorDataTable
    
    Private tablePuntiTrasportoTermico_Corrente As PuntiTrasportoTermico_CorrenteDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("DatoErrore")) Is Nothing) Then
                MyBase.Tables.Add(New DatoErroreDataTable(ds.Tables("DatoErrore")))
            End If
            If (Not (ds.Tables("Delta_n")) Is Nothing) Then
                MyBase.Tables.Add(New Delta_nDataTable(ds.Tables("Delta_n")))
            End If
            If (Not (ds.Tables("Zeri_Bessel")) Is Nothing) Then
                MyBase.Tables.Add(New Zeri_BesselDataTable(ds.Tables("Zeri_Bessel")))
            End If
            If (Not (ds.Tables("Funzioni_Bessel")) Is Nothing) Then
                MyBase.Tables.Add(New Funzioni_BesselDataTable(ds.Tables("Funzioni_Bessel")))
            End If
            If (Not (ds.Tables("Coef_A")) Is Nothing) Then
                MyBase.Tables.Add(New Coef_ADataTable(ds.Tables("Coef_A")))
            End If
            If (Not (ds.Tables("PuntiDiagramma")) Is Nothing) Then
                MyBase.Tables.Add(New PuntiDiagrammaDataTable(ds.Tables("PuntiDiagramma")))
            End If
            If (Not (ds.Tables("PuntiCorrezione")) Is Nothing) Then
                MyBase.Tables.Add(New PuntiCorrezioneDataTable(ds.Tables("PuntiCorrezione")))
            End If
            If (Not (ds.Tables("PuntiTrasportoTermico")) Is Nothing) Then
                MyBase.Tables.Add(New PuntiTrasportoTermicoDataTable(ds.Tables("PuntiTrasportoTermico")))
            End If
            If (Not (ds.Tables("Delta_Cor")) Is Nothing) Then
                MyBase.Tables.Add(New Delta_CorDataTable(ds.Tables("Delta_Cor")))
            End If
            If (Not (ds.Tables("Coef_A_Cor")) Is Nothing) Then
                MyBase.Tables.Add(New Coef_A_CorDataTable(ds.Tables("Coef_A_Cor")))
            End If
            If (Not (ds.Tables("PuntiTrasportoTermico_Corrente")) Is Nothing) Then
                MyBase.Tables.Add(New PuntiTrasportoTermico_CorrenteDataTable(ds.Tables("PuntiTrasportoTermico_Corrente")))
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
    Public ReadOnly Property DatoErrore() As DatoErroreDataTable
        Get
            Return Me.tableDatoErrore
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Delta_n() As Delta_nDataTable
        Get
            Return Me.tableDelta_n
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Zeri_Bessel() As Zeri_BesselDataTable
        Get
            Return Me.tableZeri_Bessel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Funzioni_Bessel() As Funzioni_BesselDataTable
        Get
            Return Me.tableFunzioni_Bessel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Coef_A() As Coef_ADataTable
        Get
            Return Me.tableCoef_A
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PuntiDiagramma() As PuntiDiagrammaDataTable
        Get
            Return Me.tablePuntiDiagramma
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PuntiCorrezione() As PuntiCorrezioneDataTable
        Get
            Return Me.tablePuntiCorrezione
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PuntiTrasportoTermico() As PuntiTrasportoTermicoDataTable
        Get
            Return Me.tablePuntiTrasportoTermico
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Delta_Cor() As Delta_CorDataTable
        Get
            Return Me.tableDelta_Cor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Coef_A_Cor() As Coef_A_CorDataTable
        Get
            Return Me.tableCoef_A_Cor
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PuntiTrasportoTermico_Corrente() As PuntiTrasportoTermico_CorrenteDataTable
        Get
            Return Me.tablePuntiTrasportoTermico_Corrente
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
        Dim cln As DtsCalcoli = CType(MyBase.Clone,DtsCalcoli)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("DatoErrore")) Is Nothing) Then
                MyBase.Tables.Add(New DatoErroreDataTable(ds.Tables("DatoErrore")))
            End If
            If (Not (ds.Tables("Delta_n")) Is Nothing) Then
                MyBase.Tables.Add(New Delta_nDataTable(ds.Tables("Delta_n")))
            End If
            If (Not (ds.Tables("Zeri_Bessel")) Is Nothing) Then
                MyBase.Tables.Add(New Zeri_BesselDataTable(ds.Tables("Zeri_Bessel")))
            End If
            If (Not (ds.Tables("Funzioni_Bessel")) Is Nothing) Then
                MyBase.Tables.Add(New Funzioni_BesselDataTable(ds.Tables("Funzioni_Bessel")))
            End If
            If (Not (ds.Tables("Coef_A")) Is Nothing) Then
                MyBase.Tables.Add(New Coef_ADataTable(ds.Tables("Coef_A")))
            End If
            If (Not (ds.Tables("PuntiDiagramma")) Is Nothing) Then
                MyBase.Tables.Add(New PuntiDiagrammaDataTable(ds.Tables("PuntiDiagramma")))
            End If
            If (Not (ds.Tables("PuntiCorrezione")) Is Nothing) Then
                MyBase.Tables.Add(New PuntiCorrezioneDataTable(ds.Tables("PuntiCorrezione")))
            End If
            If (Not (ds.Tables("PuntiTrasportoTermico")) Is Nothing) Then
                MyBase.Tables.Add(New PuntiTrasportoTermicoDataTable(ds.Tables("PuntiTrasportoTermico")))
            End If
            If (Not (ds.Tables("Delta_Cor")) Is Nothing) Then
                MyBase.Tables.Add(New Delta_CorDataTable(ds.Tables("Delta_Cor")))
            End If
            If (Not (ds.Tables("Coef_A_Cor")) Is Nothing) Then
                MyBase.Tables.Add(New Coef_A_CorDataTable(ds.Tables("Coef_A_Cor")))
            End If
            If (Not (ds.Tables("PuntiTrasportoTermico_Corrente")) Is Nothing) Then
                MyBase.Tables.Add(New PuntiTrasportoTermico_CorrenteDataTable(ds.Tables("PuntiTrasportoTermico_Corrente")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tableDatoErrore = CType(MyBase.Tables("DatoErrore"),DatoErroreDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDatoErrore) Is Nothing) Then
                Me.tableDatoErrore.InitVars
            End If
        End If
        Me.tableDelta_n = CType(MyBase.Tables("Delta_n"),Delta_nDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDelta_n) Is Nothing) Then
                Me.tableDelta_n.InitVars
            End If
        End If
        Me.tableZeri_Bessel = CType(MyBase.Tables("Zeri_Bessel"),Zeri_BesselDataTable)
        If (initTable = true) Then
            If (Not (Me.tableZeri_Bessel) Is Nothing) Then
                Me.tableZeri_Bessel.InitVars
            End If
        End If
        Me.tableFunzioni_Bessel = CType(MyBase.Tables("Funzioni_Bessel"),Funzioni_BesselDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFunzioni_Bessel) Is Nothing) Then
                Me.tableFunzioni_Bessel.InitVars
            End If
        End If
        Me.tableCoef_A = CType(MyBase.Tables("Coef_A"),Coef_ADataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoef_A) Is Nothing) Then
                Me.tableCoef_A.InitVars
            End If
        End If
        Me.tablePuntiDiagramma = CType(MyBase.Tables("PuntiDiagramma"),PuntiDiagrammaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntiDiagramma) Is Nothing) Then
                Me.tablePuntiDiagramma.InitVars
            End If
        End If
        Me.tablePuntiCorrezione = CType(MyBase.Tables("PuntiCorrezione"),PuntiCorrezioneDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntiCorrezione) Is Nothing) Then
                Me.tablePuntiCorrezione.InitVars
            End If
        End If
        Me.tablePuntiTrasportoTermico = CType(MyBase.Tables("PuntiTrasportoTermico"),PuntiTrasportoTermicoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntiTrasportoTermico) Is Nothing) Then
                Me.tablePuntiTrasportoTermico.InitVars
            End If
        End If
        Me.tableDelta_Cor = CType(MyBase.Tables("Delta_Cor"),Delta_CorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDelta_Cor) Is Nothing) Then
                Me.tableDelta_Cor.InitVars
            End If
        End If
        Me.tableCoef_A_Cor = CType(MyBase.Tables("Coef_A_Cor"),Coef_A_CorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCoef_A_Cor) Is Nothing) Then
                Me.tableCoef_A_Cor.InitVars
            End If
        End If
        Me.tablePuntiTrasportoTermico_Corrente = CType(MyBase.Tables("PuntiTrasportoTermico_Corrente"),PuntiTrasportoTermico_CorrenteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuntiTrasportoTermico_Corrente) Is Nothing) Then
                Me.tablePuntiTrasportoTermico_Corrente.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DtsCalcoli"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DtsCalcoli.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableDatoErrore = New DatoErroreDataTable
        MyBase.Tables.Add(Me.tableDatoErrore)
        Me.tableDelta_n = New Delta_nDataTable
        MyBase.Tables.Add(Me.tableDelta_n)
        Me.tableZeri_Bessel = New Zeri_BesselDataTable
        MyBase.Tables.Add(Me.tableZeri_Bessel)
        Me.tableFunzioni_Bessel = New Funzioni_BesselDataTable
        MyBase.Tables.Add(Me.tableFunzioni_Bessel)
        Me.tableCoef_A = New Coef_ADataTable
        MyBase.Tables.Add(Me.tableCoef_A)
        Me.tablePuntiDiagramma = New PuntiDiagrammaDataTable
        MyBase.Tables.Add(Me.tablePuntiDiagramma)
        Me.tablePuntiCorrezione = New PuntiCorrezioneDataTable(false)
        MyBase.Tables.Add(Me.tablePuntiCorrezione)
        Me.tablePuntiTrasportoTermico = New PuntiTrasportoTermicoDataTable
        MyBase.Tables.Add(Me.tablePuntiTrasportoTermico)
        Me.tableDelta_Cor = New Delta_CorDataTable
        MyBase.Tables.Add(Me.tableDelta_Cor)
        Me.tableCoef_A_Cor = New Coef_A_CorDataTable
        MyBase.Tables.Add(Me.tableCoef_A_Cor)
        Me.tablePuntiTrasportoTermico_Corrente = New PuntiTrasportoTermico_CorrenteDataTable
        MyBase.Tables.Add(Me.tablePuntiTrasportoTermico_Corrente)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDatoErrore() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDelta_n() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeZeri_Bessel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFunzioni_Bessel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCoef_A() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePuntiDiagramma() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePuntiCorrezione() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePuntiTrasportoTermico() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDelta_Cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCoef_A_Cor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePuntiTrasportoTermico_Corrente() As Boolean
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
        Dim ds As DtsCalcoli = New DtsCalcoli
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.PuntiCorrezione.BiotColumn.Expression = "1/InvBiot"
    End Sub
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DatoErroreDataTable
        Inherits Global.System.Data.TypedTableBase(Of DatoErroreRow)
        
        Private columnRoutine As Global.System.Data.DataColumn
        
        Private columnErrore As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DatoErrore"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatoErroreRowChanging As DatoErroreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatoErroreRowChanged As DatoErroreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatoErroreRowDeleting As DatoErroreRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event DatoErroreRowDeleted As DatoErroreRowChangeEventHandler
        
    End Class
    
End Class
