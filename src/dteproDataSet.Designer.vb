Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dteproDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dteproDataSet
    Inherits Global.System.Data.DataSet
    
    Private _tablecat_002 As _cat_002DataTable
    
    Private _tablecat_005 As _cat_005DataTable
    
    Private _tablecat_012 As _cat_012DataTable
    
    Private _tablecat_013 As _cat_013DataTable
    
    Private _tablecat_019 As _cat_019DataTable
    
    Private _tablecat_022 As _cat_022DataTable
    
    Private _tablecat_024 As _cat_024DataTable
    
    Private tableproductos As productosDataTable
    
    Private tableclientes As clientesDataTable
    
    Private tabledocumentosemitidos As documentosemitidosDataTable
    
    Private tabledatosgenerales As datosgeneralesDataTable
    
    Private tablekardex As kardexDataTable
    
    Private tabledocumentosrelacionados As documentosrelacionadosDataTable
    
    Private tableproductos_linea As productos_lineaDataTable
    
    Private tablecaja As cajaDataTable
    
    Private tablegastos As gastosDataTable
    
    Private tableajustesdeinventario As ajustesdeinventarioDataTable
    
    Private tableabonos As abonosDataTable
    
    Private tableusuarios As usuariosDataTable
    
    Private tablecotizaciones_detalle As cotizaciones_detalleDataTable
    
    Private tableprint_frecuencia As print_frecuenciaDataTable
    
    Private tableord_grupos As ord_gruposDataTable
    
    Private tabledsInventario As dsInventarioDataTable
    
    Private tabledskardex As dskardexDataTable
    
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
            If (Not (ds.Tables("cat-002")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_002DataTable(ds.Tables("cat-002")))
            End If
            If (Not (ds.Tables("cat-005")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_005DataTable(ds.Tables("cat-005")))
            End If
            If (Not (ds.Tables("cat-012")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_012DataTable(ds.Tables("cat-012")))
            End If
            If (Not (ds.Tables("cat-013")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_013DataTable(ds.Tables("cat-013")))
            End If
            If (Not (ds.Tables("cat-019")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_019DataTable(ds.Tables("cat-019")))
            End If
            If (Not (ds.Tables("cat-022")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_022DataTable(ds.Tables("cat-022")))
            End If
            If (Not (ds.Tables("cat-024")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_024DataTable(ds.Tables("cat-024")))
            End If
            If (Not (ds.Tables("productos")) Is Nothing) Then
                MyBase.Tables.Add(New productosDataTable(ds.Tables("productos")))
            End If
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("documentosemitidos")) Is Nothing) Then
                MyBase.Tables.Add(New documentosemitidosDataTable(ds.Tables("documentosemitidos")))
            End If
            If (Not (ds.Tables("datosgenerales")) Is Nothing) Then
                MyBase.Tables.Add(New datosgeneralesDataTable(ds.Tables("datosgenerales")))
            End If
            If (Not (ds.Tables("kardex")) Is Nothing) Then
                MyBase.Tables.Add(New kardexDataTable(ds.Tables("kardex")))
            End If
            If (Not (ds.Tables("documentosrelacionados")) Is Nothing) Then
                MyBase.Tables.Add(New documentosrelacionadosDataTable(ds.Tables("documentosrelacionados")))
            End If
            If (Not (ds.Tables("productos_linea")) Is Nothing) Then
                MyBase.Tables.Add(New productos_lineaDataTable(ds.Tables("productos_linea")))
            End If
            If (Not (ds.Tables("caja")) Is Nothing) Then
                MyBase.Tables.Add(New cajaDataTable(ds.Tables("caja")))
            End If
            If (Not (ds.Tables("gastos")) Is Nothing) Then
                MyBase.Tables.Add(New gastosDataTable(ds.Tables("gastos")))
            End If
            If (Not (ds.Tables("ajustesdeinventario")) Is Nothing) Then
                MyBase.Tables.Add(New ajustesdeinventarioDataTable(ds.Tables("ajustesdeinventario")))
            End If
            If (Not (ds.Tables("abonos")) Is Nothing) Then
                MyBase.Tables.Add(New abonosDataTable(ds.Tables("abonos")))
            End If
            If (Not (ds.Tables("usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New usuariosDataTable(ds.Tables("usuarios")))
            End If
            If (Not (ds.Tables("cotizaciones_detalle")) Is Nothing) Then
                MyBase.Tables.Add(New cotizaciones_detalleDataTable(ds.Tables("cotizaciones_detalle")))
            End If
            If (Not (ds.Tables("print_frecuencia")) Is Nothing) Then
                MyBase.Tables.Add(New print_frecuenciaDataTable(ds.Tables("print_frecuencia")))
            End If
            If (Not (ds.Tables("ord_grupos")) Is Nothing) Then
                MyBase.Tables.Add(New ord_gruposDataTable(ds.Tables("ord_grupos")))
            End If
            If (Not (ds.Tables("dsInventario")) Is Nothing) Then
                MyBase.Tables.Add(New dsInventarioDataTable(ds.Tables("dsInventario")))
            End If
            If (Not (ds.Tables("dskardex")) Is Nothing) Then
                MyBase.Tables.Add(New dskardexDataTable(ds.Tables("dskardex")))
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
    Public ReadOnly Property _cat_002() As _cat_002DataTable
        Get
            Return Me._tablecat_002
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _cat_005() As _cat_005DataTable
        Get
            Return Me._tablecat_005
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _cat_012() As _cat_012DataTable
        Get
            Return Me._tablecat_012
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _cat_013() As _cat_013DataTable
        Get
            Return Me._tablecat_013
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _cat_019() As _cat_019DataTable
        Get
            Return Me._tablecat_019
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _cat_022() As _cat_022DataTable
        Get
            Return Me._tablecat_022
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property _cat_024() As _cat_024DataTable
        Get
            Return Me._tablecat_024
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productos() As productosDataTable
        Get
            Return Me.tableproductos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property clientes() As clientesDataTable
        Get
            Return Me.tableclientes
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property documentosemitidos() As documentosemitidosDataTable
        Get
            Return Me.tabledocumentosemitidos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property datosgenerales() As datosgeneralesDataTable
        Get
            Return Me.tabledatosgenerales
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property kardex() As kardexDataTable
        Get
            Return Me.tablekardex
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property documentosrelacionados() As documentosrelacionadosDataTable
        Get
            Return Me.tabledocumentosrelacionados
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property productos_linea() As productos_lineaDataTable
        Get
            Return Me.tableproductos_linea
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property caja() As cajaDataTable
        Get
            Return Me.tablecaja
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property gastos() As gastosDataTable
        Get
            Return Me.tablegastos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ajustesdeinventario() As ajustesdeinventarioDataTable
        Get
            Return Me.tableajustesdeinventario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property abonos() As abonosDataTable
        Get
            Return Me.tableabonos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property usuarios() As usuariosDataTable
        Get
            Return Me.tableusuarios
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property cotizaciones_detalle() As cotizaciones_detalleDataTable
        Get
            Return Me.tablecotizaciones_detalle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property print_frecuencia() As print_frecuenciaDataTable
        Get
            Return Me.tableprint_frecuencia
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ord_grupos() As ord_gruposDataTable
        Get
            Return Me.tableord_grupos
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dsInventario() As dsInventarioDataTable
        Get
            Return Me.tabledsInventario
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property dskardex() As dskardexDataTable
        Get
            Return Me.tabledskardex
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
        Dim cln As dteproDataSet = CType(MyBase.Clone,dteproDataSet)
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
            If (Not (ds.Tables("cat-002")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_002DataTable(ds.Tables("cat-002")))
            End If
            If (Not (ds.Tables("cat-005")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_005DataTable(ds.Tables("cat-005")))
            End If
            If (Not (ds.Tables("cat-012")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_012DataTable(ds.Tables("cat-012")))
            End If
            If (Not (ds.Tables("cat-013")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_013DataTable(ds.Tables("cat-013")))
            End If
            If (Not (ds.Tables("cat-019")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_019DataTable(ds.Tables("cat-019")))
            End If
            If (Not (ds.Tables("cat-022")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_022DataTable(ds.Tables("cat-022")))
            End If
            If (Not (ds.Tables("cat-024")) Is Nothing) Then
                MyBase.Tables.Add(New _cat_024DataTable(ds.Tables("cat-024")))
            End If
            If (Not (ds.Tables("productos")) Is Nothing) Then
                MyBase.Tables.Add(New productosDataTable(ds.Tables("productos")))
            End If
            If (Not (ds.Tables("clientes")) Is Nothing) Then
                MyBase.Tables.Add(New clientesDataTable(ds.Tables("clientes")))
            End If
            If (Not (ds.Tables("documentosemitidos")) Is Nothing) Then
                MyBase.Tables.Add(New documentosemitidosDataTable(ds.Tables("documentosemitidos")))
            End If
            If (Not (ds.Tables("datosgenerales")) Is Nothing) Then
                MyBase.Tables.Add(New datosgeneralesDataTable(ds.Tables("datosgenerales")))
            End If
            If (Not (ds.Tables("kardex")) Is Nothing) Then
                MyBase.Tables.Add(New kardexDataTable(ds.Tables("kardex")))
            End If
            If (Not (ds.Tables("documentosrelacionados")) Is Nothing) Then
                MyBase.Tables.Add(New documentosrelacionadosDataTable(ds.Tables("documentosrelacionados")))
            End If
            If (Not (ds.Tables("productos_linea")) Is Nothing) Then
                MyBase.Tables.Add(New productos_lineaDataTable(ds.Tables("productos_linea")))
            End If
            If (Not (ds.Tables("caja")) Is Nothing) Then
                MyBase.Tables.Add(New cajaDataTable(ds.Tables("caja")))
            End If
            If (Not (ds.Tables("gastos")) Is Nothing) Then
                MyBase.Tables.Add(New gastosDataTable(ds.Tables("gastos")))
            End If
            If (Not (ds.Tables("ajustesdeinventario")) Is Nothing) Then
                MyBase.Tables.Add(New ajustesdeinventarioDataTable(ds.Tables("ajustesdeinventario")))
            End If
            If (Not (ds.Tables("abonos")) Is Nothing) Then
                MyBase.Tables.Add(New abonosDataTable(ds.Tables("abonos")))
            End If
            If (Not (ds.Tables("usuarios")) Is Nothing) Then
                MyBase.Tables.Add(New usuariosDataTable(ds.Tables("usuarios")))
            End If
            If (Not (ds.Tables("cotizaciones_detalle")) Is Nothing) Then
                MyBase.Tables.Add(New cotizaciones_detalleDataTable(ds.Tables("cotizaciones_detalle")))
            End If
            If (Not (ds.Tables("print_frecuencia")) Is Nothing) Then
                MyBase.Tables.Add(New print_frecuenciaDataTable(ds.Tables("print_frecuencia")))
            End If
            If (Not (ds.Tables("ord_grupos")) Is Nothing) Then
                MyBase.Tables.Add(New ord_gruposDataTable(ds.Tables("ord_grupos")))
            End If
            If (Not (ds.Tables("dsInventario")) Is Nothing) Then
                MyBase.Tables.Add(New dsInventarioDataTable(ds.Tables("dsInventario")))
            End If
            If (Not (ds.Tables("dskardex")) Is Nothing) Then
                MyBase.Tables.Add(New dskardexDataTable(ds.Tables("dskardex")))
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
    
End Class
