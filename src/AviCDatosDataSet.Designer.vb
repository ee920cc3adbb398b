Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("AviCDatosDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class AviCDatosDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableCategorias As CategoriasDataTable
    
    Private tableCientes As CientesDataTable
    
    Private tableConcursoAves As ConcursoAvesDataTable
    
    Private tableConcursos As ConcursosDataTable
    
    Private tableCriadores As CriadoresDataTable
    
    Private tableCrias As CriasDataTable
    
    Private tableEspecies As EspeciesDataTable
    
    Private tableGastos As GastosDataTable
    
    Private tablelogotipo As logotipoDataTable
    
    Private tableNodrizas As NodrizasDataTable
    
    Private tableNueva As NuevaDataTable
    
    Private tablePajaros As PajarosDataTable
    
    Private tableParejas As ParejasDataTable
    
    Private tablePuestas As PuestasDataTable
    
    Private tableSbcategoria As SbcategoriaDataTable
    
    Private tabletemporada As temporadaDataTable
    
    Private tableTratamientos As TratamientosDataTable
    
    Private tableVariedades As VariedadesDataTable
    
    Private tableVentas As VentasDataTable
    
    Private relationConcursos_ConcursoAves As Global.System.Data.DataRelation
    
    Private relationtemporada_Parejas As Global.System.Data.DataRelation
    
    Private relationParejas_Puestas As Global.System.Data.DataRelation
    
    Private relationParejas_Crias As Global.System.Data.DataRelation
    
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
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("Categorias")) Is Nothing) Then
                MyBase.Tables.Add(New CategoriasDataTable(ds.Tables("Categorias")))
            End If
            If (Not (ds.Tables("Cientes")) Is Nothing) Then
                MyBase.Tables.Add(New CientesDataTable(ds.Tables("Cientes")))
            End If
            If (Not (ds.Tables("ConcursoAves")) Is Nothing) Then
                MyBase.Tables.Add(New ConcursoAvesDataTable(ds.Tables("ConcursoAves")))
            End If
            If (Not (ds.Tables("Concursos")) Is Nothing) Then
                MyBase.Tables.Add(New ConcursosDataTable(ds.Tables("Concursos")))
            End If
            If (Not (ds.Tables("Criadores")) Is Nothing) Then
                MyBase.Tables.Add(New CriadoresDataTable(ds.Tables("Criadores")))
            End If
            If (Not (ds.Tables("Crias")) Is Nothing) Then
                MyBase.Tables.Add(New CriasDataTable(ds.Tables("Crias")))
            End If
            If (Not (ds.Tables("Especies")) Is Nothing) Then
                MyBase.Tables.Add(New EspeciesDataTable(ds.Tables("Especies")))
            End If
            If (Not (ds.Tables("Gastos")) Is Nothing) Then
                MyBase.Tables.Add(New GastosDataTable(ds.Tables("Gastos")))
            End If
            If (Not (ds.Tables("logotipo")) Is Nothing) Then
                MyBase.Tables.Add(New logotipoDataTable(ds.Tables("logotipo")))
            End If
            If (Not (ds.Tables("Nodrizas")) Is Nothing) Then
                MyBase.Tables.Add(New NodrizasDataTable(ds.Tables("Nodrizas")))
            End If
            If (Not (ds.Tables("Nueva")) Is Nothing) Then
                MyBase.Tables.Add(New NuevaDataTable(ds.Tables("Nueva")))
            End If
            If (Not (ds.Tables("Pajaros")) Is Nothing) Then
                MyBase.Tables.Add(New PajarosDataTable(ds.Tables("Pajaros")))
            End If
            If (Not (ds.Tables("Parejas")) Is Nothing) Then
                MyBase.Tables.Add(New ParejasDataTable(ds.Tables("Parejas")))
            End If
            If (Not (ds.Tables("Puestas")) Is Nothing) Then
                MyBase.Tables.Add(New PuestasDataTable(ds.Tables("Puestas")))
            End If
            If (Not (ds.Tables("Sbcategoria")) Is Nothing) Then
                MyBase.Tables.Add(New SbcategoriaDataTable(ds.Tables("Sbcategoria")))
            End If
            If (Not (ds.Tables("temporada")) Is Nothing) Then
                MyBase.Tables.Add(New temporadaDataTable(ds.Tables("temporada")))
            End If
            If (Not (ds.Tables("Tratamientos")) Is Nothing) Then
                MyBase.Tables.Add(New TratamientosDataTable(ds.Tables("Tratamientos")))
            End If
            If (Not (ds.Tables("Variedades")) Is Nothing) Then
                MyBase.Tables.Add(New VariedadesDataTable(ds.Tables("Variedades")))
            End If
            If (Not (ds.Tables("Ventas")) Is Nothing) Then
                MyBase.Tables.Add(New VentasDataTable(ds.Tables("Ventas")))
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
    Public ReadOnly Property Categorias() As CategoriasDataTable
        Get
            Return Me.tableCategorias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Cientes() As CientesDataTable
        Get
            Return Me.tableCientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ConcursoAves() As ConcursoAvesDataTable
        Get
            Return Me.tableConcursoAves
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Concursos() As ConcursosDataTable
        Get
            Return Me.tableConcursos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Criadores() As CriadoresDataTable
        Get
            Return Me.tableCriadores
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Crias() As CriasDataTable
        Get
            Return Me.tableCrias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Especies() As EspeciesDataTable
        Get
            Return Me.tableEspecies
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Gastos() As GastosDataTable
        Get
            Return Me.tableGastos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property logotipo() As logotipoDataTable
        Get
            Return Me.tablelogotipo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nodrizas() As NodrizasDataTable
        Get
            Return Me.tableNodrizas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Nueva() As NuevaDataTable
        Get
            Return Me.tableNueva
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Pajaros() As PajarosDataTable
        Get
            Return Me.tablePajaros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Parejas() As ParejasDataTable
        Get
            Return Me.tableParejas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Puestas() As PuestasDataTable
        Get
            Return Me.tablePuestas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Sbcategoria() As SbcategoriaDataTable
        Get
            Return Me.tableSbcategoria
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property temporada() As temporadaDataTable
        Get
            Return Me.tabletemporada
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Tratamientos() As TratamientosDataTable
        Get
            Return Me.tableTratamientos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Variedades() As VariedadesDataTable
        Get
            Return Me.tableVariedades
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ventas() As VentasDataTable
        Get
            Return Me.tableVentas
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
        Dim cln As AviCDatosDataSet = CType(MyBase.Clone,AviCDatosDataSet)
        cln.InitVars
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
            If (Not (ds.Tables("Categorias")) Is Nothing) Then
                MyBase.Tables.Add(New CategoriasDataTable(ds.Tables("Categorias")))
            End If
            If (Not (ds.Tables("Cientes")) Is Nothing) Then
                MyBase.Tables.Add(New CientesDataTable(ds.Tables("Cientes")))
            End If
            If (Not (ds.Tables("ConcursoAves")) Is Nothing) Then
                MyBase.Tables.Add(New ConcursoAvesDataTable(ds.Tables("ConcursoAves")))
            End If
            If (Not (ds.Tables("Concursos")) Is Nothing) Then
                MyBase.Tables.Add(New ConcursosDataTable(ds.Tables("Concursos")))
            End If
            If (Not (ds.Tables("Criadores")) Is Nothing) Then
                MyBase.Tables.Add(New CriadoresDataTable(ds.Tables("Criadores")))
            End If
            If (Not (ds.Tables("Crias")) Is Nothing) Then
                MyBase.Tables.Add(New CriasDataTable(ds.Tables("Crias")))
            End If
            If (Not (ds.Tables("Especies")) Is Nothing) Then
                MyBase.Tables.Add(New EspeciesDataTable(ds.Tables("Especies")))
            End If
            If (Not (ds.Tables("Gastos")) Is Nothing) Then
                MyBase.Tables.Add(New GastosDataTable(ds.Tables("Gastos")))
            End If
            If (Not (ds.Tables("logotipo")) Is Nothing) Then
                MyBase.Tables.Add(New logotipoDataTable(ds.Tables("logotipo")))
            End If
            If (Not (ds.Tables("Nodrizas")) Is Nothing) Then
                MyBase.Tables.Add(New NodrizasDataTable(ds.Tables("Nodrizas")))
            End If
            If (Not (ds.Tables("Nueva")) Is Nothing) Then
                MyBase.Tables.Add(New NuevaDataTable(ds.Tables("Nueva")))
            End If
            If (Not (ds.Tables("Pajaros")) Is Nothing) Then
                MyBase.Tables.Add(New PajarosDataTable(ds.Tables("Pajaros")))
            End If
            If (Not (ds.Tables("Parejas")) Is Nothing) Then
                MyBase.Tables.Add(New ParejasDataTable(ds.Tables("Parejas")))
            End If
            If (Not (ds.Tables("Puestas")) Is Nothing) Then
                MyBase.Tables.Add(New PuestasDataTable(ds.Tables("Puestas")))
            End If
            If (Not (ds.Tables("Sbcategoria")) Is Nothing) Then
                MyBase.Tables.Add(New SbcategoriaDataTable(ds.Tables("Sbcategoria")))
            End If
            If (Not (ds.Tables("temporada")) Is Nothing) Then
                MyBase.Tables.Add(New temporadaDataTable(ds.Tables("temporada")))
            End If
            If (Not (ds.Tables("Tratamientos")) Is Nothing) Then
                MyBase.Tables.Add(New TratamientosDataTable(ds.Tables("Tratamientos")))
            End If
            If (Not (ds.Tables("Variedades")) Is Nothing) Then
                MyBase.Tables.Add(New VariedadesDataTable(ds.Tables("Variedades")))
            End If
            If (Not (ds.Tables("Ventas")) Is Nothing) Then
                MyBase.Tables.Add(New VentasDataTable(ds.Tables("Ventas")))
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
        Me.tableCategorias = CType(MyBase.Tables("Categorias"),CategoriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategorias) Is Nothing) Then
                Me.tableCategorias.InitVars
            End If
        End If
        Me.tableCientes = CType(MyBase.Tables("Cientes"),CientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCientes) Is Nothing) Then
                Me.tableCientes.InitVars
            End If
        End If
        Me.tableConcursoAves = CType(MyBase.Tables("ConcursoAves"),ConcursoAvesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConcursoAves) Is Nothing) Then
                Me.tableConcursoAves.InitVars
            End If
        End If
        Me.tableConcursos = CType(MyBase.Tables("Concursos"),ConcursosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableConcursos) Is Nothing) Then
                Me.tableConcursos.InitVars
            End If
        End If
        Me.tableCriadores = CType(MyBase.Tables("Criadores"),CriadoresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCriadores) Is Nothing) Then
                Me.tableCriadores.InitVars
            End If
        End If
        Me.tableCrias = CType(MyBase.Tables("Crias"),CriasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCrias) Is Nothing) Then
                Me.tableCrias.InitVars
            End If
        End If
        Me.tableEspecies = CType(MyBase.Tables("Especies"),EspeciesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEspecies) Is Nothing) Then
                Me.tableEspecies.InitVars
            End If
        End If
        Me.tableGastos = CType(MyBase.Tables("Gastos"),GastosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGastos) Is Nothing) Then
                Me.tableGastos.InitVars
            End If
        End If
        Me.tablelogotipo = CType(MyBase.Tables("logotipo"),logotipoDataTable)
        If (initTable = true) Then
            If (Not (Me.tablelogotipo) Is Nothing) Then
                Me.tablelogotipo.InitVars
            End If
        End If
        Me.tableNodrizas = CType(MyBase.Tables("Nodrizas"),NodrizasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNodrizas) Is Nothing) Then
                Me.tableNodrizas.InitVars
            End If
        End If
        Me.tableNueva = CType(MyBase.Tables("Nueva"),NuevaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNueva) Is Nothing) Then
                Me.tableNueva.InitVars
            End If
        End If
        Me.tablePajaros = CType(MyBase.Tables("Pajaros"),PajarosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePajaros) Is Nothing) Then
                Me.tablePajaros.InitVars
            End If
        End If
        Me.tableParejas = CType(MyBase.Tables("Parejas"),ParejasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParejas) Is Nothing) Then
                Me.tableParejas.InitVars
            End If
        End If
        Me.tablePuestas = CType(MyBase.Tables("Puestas"),PuestasDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePuestas) Is Nothing) Then
                Me.tablePuestas.InitVars
            End If
        End If
        Me.tableSbcategoria = CType(MyBase.Tables("Sbcategoria"),SbcategoriaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSbcategoria) Is Nothing) Then
                Me.tableSbcategoria.InitVars
            End If
        End If
        Me.tabletemporada = CType(MyBase.Tables("temporada"),temporadaDataTable)
        If (initTable = true) Then
            If (Not (Me.tabletemporada) Is Nothing) Then
                Me.tabletemporada.InitVars
            End If
        End If
        Me.tableTratamientos = CType(MyBase.Tables("Tratamientos"),TratamientosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTratamientos) Is Nothing) Then
                Me.tableTratamientos.InitVars
            End If
        End If
        Me.tableVariedades = CType(MyBase.Tables("Variedades"),VariedadesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVariedades) Is Nothing) Then
                Me.tableVariedades.InitVars
            End If
        End If
        Me.tableVentas = CType(MyBase.Tables("Ventas"),VentasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVentas) Is Nothing) Then
                Me.tableVentas.InitVars
            End If
        End If
        Me.relationConcursos_ConcursoAves = Me.Relations("Concursos_ConcursoAves")
        Me.relationtemporada_Parejas = Me.Relations("temporada_Parejas")
        Me.relationParejas_Puestas = Me.Relations("Parejas_Puestas")
        Me.relationParejas_Crias = Me.Relations("Parejas_Crias")
    End Sub
    
End Class
