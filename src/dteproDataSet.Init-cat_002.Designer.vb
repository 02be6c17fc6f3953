Partial Public Class dteproDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me._tablecat_002 = CType(MyBase.Tables("cat-002"),_cat_002DataTable)
        If (initTable = true) Then
            If (Not (Me._tablecat_002) Is Nothing) Then
                Me._tablecat_002.InitVars
            End If
        End If
        Me._tablecat_005 = CType(MyBase.Tables("cat-005"),_cat_005DataTable)
        If (initTable = true) Then
            If (Not (Me._tablecat_005) Is Nothing) Then
                Me._tablecat_005.InitVars
            End If
        End If
        Me._tablecat_012 = CType(MyBase.Tables("cat-012"),_cat_012DataTable)
        If (initTable = true) Then
            If (Not (Me._tablecat_012) Is Nothing) Then
                Me._tablecat_012.InitVars
            End If
        End If
        Me._tablecat_013 = CType(MyBase.Tables("cat-013"),_cat_013DataTable)
        If (initTable = true) Then
            If (Not (Me._tablecat_013) Is Nothing) Then
                Me._tablecat_013.InitVars
            End If
        End If
        Me._tablecat_019 = CType(MyBase.Tables("cat-019"),_cat_019DataTable)
        If (initTable = true) Then
            If (Not (Me._tablecat_019) Is Nothing) Then
                Me._tablecat_019.InitVars
            End If
        End If
        Me._tablecat_022 = CType(MyBase.Tables("cat-022"),_cat_022DataTable)
        If (initTable = true) Then
            If (Not (Me._tablecat_022) Is Nothing) Then
                Me._tablecat_022.InitVars
            End If
        End If
        Me._tablecat_024 = CType(MyBase.Tables("cat-024"),_cat_024DataTable)
        If (initTable = true) Then
            If (Not (Me._tablecat_024) Is Nothing) Then
                Me._tablecat_024.InitVars
            End If
        End If
        Me.tableproductos = CType(MyBase.Tables("productos"),productosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductos) Is Nothing) Then
                Me.tableproductos.InitVars
            End If
        End If
        Me.tableclientes = CType(MyBase.Tables("clientes"),clientesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableclientes) Is Nothing) Then
                Me.tableclientes.InitVars
            End If
        End If
        Me.tabledocumentosemitidos = CType(MyBase.Tables("documentosemitidos"),documentosemitidosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocumentosemitidos) Is Nothing) Then
                Me.tabledocumentosemitidos.InitVars
            End If
        End If
        Me.tabledatosgenerales = CType(MyBase.Tables("datosgenerales"),datosgeneralesDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledatosgenerales) Is Nothing) Then
                Me.tabledatosgenerales.InitVars
            End If
        End If
        Me.tablekardex = CType(MyBase.Tables("kardex"),kardexDataTable)
        If (initTable = true) Then
            If (Not (Me.tablekardex) Is Nothing) Then
                Me.tablekardex.InitVars
            End If
        End If
        Me.tabledocumentosrelacionados = CType(MyBase.Tables("documentosrelacionados"),documentosrelacionadosDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledocumentosrelacionados) Is Nothing) Then
                Me.tabledocumentosrelacionados.InitVars
            End If
        End If
        Me.tableproductos_linea = CType(MyBase.Tables("productos_linea"),productos_lineaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproductos_linea) Is Nothing) Then
                Me.tableproductos_linea.InitVars
            End If
        End If
        Me.tablecaja = CType(MyBase.Tables("caja"),cajaDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecaja) Is Nothing) Then
                Me.tablecaja.InitVars
            End If
        End If
        Me.tablegastos = CType(MyBase.Tables("gastos"),gastosDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegastos) Is Nothing) Then
                Me.tablegastos.InitVars
            End If
        End If
        Me.tableajustesdeinventario = CType(MyBase.Tables("ajustesdeinventario"),ajustesdeinventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableajustesdeinventario) Is Nothing) Then
                Me.tableajustesdeinventario.InitVars
            End If
        End If
        Me.tableabonos = CType(MyBase.Tables("abonos"),abonosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableabonos) Is Nothing) Then
                Me.tableabonos.InitVars
            End If
        End If
        Me.tableusuarios = CType(MyBase.Tables("usuarios"),usuariosDataTable)
        If (initTable = true) Then
            If (Not (Me.tableusuarios) Is Nothing) Then
                Me.tableusuarios.InitVars
            End If
        End If
        Me.tablecotizaciones_detalle = CType(MyBase.Tables("cotizaciones_detalle"),cotizaciones_detalleDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecotizaciones_detalle) Is Nothing) Then
                Me.tablecotizaciones_detalle.InitVars
            End If
        End If
        Me.tableprint_frecuencia = CType(MyBase.Tables("print_frecuencia"),print_frecuenciaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableprint_frecuencia) Is Nothing) Then
                Me.tableprint_frecuencia.InitVars
            End If
        End If
        Me.tableord_grupos = CType(MyBase.Tables("ord_grupos"),ord_gruposDataTable)
        If (initTable = true) Then
            If (Not (Me.tableord_grupos) Is Nothing) Then
                Me.tableord_grupos.InitVars
            End If
        End If
        Me.tabledsInventario = CType(MyBase.Tables("dsInventario"),dsInventarioDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledsInventario) Is Nothing) Then
                Me.tabledsInventario.InitVars
            End If
        End If
        Me.tabledskardex = CType(MyBase.Tables("dskardex"),dskardexDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledskardex) Is Nothing) Then
                Me.tabledskardex.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dteproDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dteproDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me._tablecat_002 = New _cat_002DataTable()
        MyBase.Tables.Add(Me._tablecat_002)
        Me._tablecat_005 = New _cat_005DataTable()
        MyBase.Tables.Add(Me._tablecat_005)
        Me._tablecat_012 = New _cat_012DataTable()
        MyBase.Tables.Add(Me._tablecat_012)
        Me._tablecat_013 = New _cat_013DataTable()
        MyBase.Tables.Add(Me._tablecat_013)
        Me._tablecat_019 = New _cat_019DataTable()
        MyBase.Tables.Add(Me._tablecat_019)
        Me._tablecat_022 = New _cat_022DataTable()
        MyBase.Tables.Add(Me._tablecat_022)
        Me._tablecat_024 = New _cat_024DataTable()
        MyBase.Tables.Add(Me._tablecat_024)
        Me.tableproductos = New productosDataTable()
        MyBase.Tables.Add(Me.tableproductos)
        Me.tableclientes = New clientesDataTable()
        MyBase.Tables.Add(Me.tableclientes)
        Me.tabledocumentosemitidos = New documentosemitidosDataTable()
        MyBase.Tables.Add(Me.tabledocumentosemitidos)
        Me.tabledatosgenerales = New datosgeneralesDataTable()
        MyBase.Tables.Add(Me.tabledatosgenerales)
        Me.tablekardex = New kardexDataTable()
        MyBase.Tables.Add(Me.tablekardex)
        Me.tabledocumentosrelacionados = New documentosrelacionadosDataTable()
        MyBase.Tables.Add(Me.tabledocumentosrelacionados)
        Me.tableproductos_linea = New productos_lineaDataTable()
        MyBase.Tables.Add(Me.tableproductos_linea)
        Me.tablecaja = New cajaDataTable()
        MyBase.Tables.Add(Me.tablecaja)
        Me.tablegastos = New gastosDataTable()
        MyBase.Tables.Add(Me.tablegastos)
        Me.tableajustesdeinventario = New ajustesdeinventarioDataTable()
        MyBase.Tables.Add(Me.tableajustesdeinventario)
        Me.tableabonos = New abonosDataTable()
        MyBase.Tables.Add(Me.tableabonos)
        Me.tableusuarios = New usuariosDataTable()
        MyBase.Tables.Add(Me.tableusuarios)
        Me.tablecotizaciones_detalle = New cotizaciones_detalleDataTable()
        MyBase.Tables.Add(Me.tablecotizaciones_detalle)
        Me.tableprint_frecuencia = New print_frecuenciaDataTable()
        MyBase.Tables.Add(Me.tableprint_frecuencia)
        Me.tableord_grupos = New ord_gruposDataTable()
        MyBase.Tables.Add(Me.tableord_grupos)
        Me.tabledsInventario = New dsInventarioDataTable()
        MyBase.Tables.Add(Me.tabledsInventario)
        Me.tabledskardex = New dskardexDataTable()
        MyBase.Tables.Add(Me.tabledskardex)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_cat_002() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_cat_005() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_cat_012() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_cat_013() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_cat_019() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_cat_022() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerialize_cat_024() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeproductos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeclientes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedocumentosemitidos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedatosgenerales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializekardex() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedocumentosrelacionados() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeproductos_linea() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecaja() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializegastos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeajustesdeinventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeabonos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeusuarios() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializecotizaciones_detalle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeprint_frecuencia() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeord_grupos() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedsInventario() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializedskardex() As Boolean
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
        Dim ds As dteproDataSet = New dteproDataSet()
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _cat_002RowChangeEventHandler(ByVal sender As Object, ByVal e As _cat_002RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _cat_005RowChangeEventHandler(ByVal sender As Object, ByVal e As _cat_005RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _cat_012RowChangeEventHandler(ByVal sender As Object, ByVal e As _cat_012RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _cat_013RowChangeEventHandler(ByVal sender As Object, ByVal e As _cat_013RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _cat_019RowChangeEventHandler(ByVal sender As Object, ByVal e As _cat_019RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _cat_022RowChangeEventHandler(ByVal sender As Object, ByVal e As _cat_022RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub _cat_024RowChangeEventHandler(ByVal sender As Object, ByVal e As _cat_024RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub productosRowChangeEventHandler(ByVal sender As Object, ByVal e As productosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub clientesRowChangeEventHandler(ByVal sender As Object, ByVal e As clientesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub documentosemitidosRowChangeEventHandler(ByVal sender As Object, ByVal e As documentosemitidosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub datosgeneralesRowChangeEventHandler(ByVal sender As Object, ByVal e As datosgeneralesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub kardexRowChangeEventHandler(ByVal sender As Object, ByVal e As kardexRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub documentosrelacionadosRowChangeEventHandler(ByVal sender As Object, ByVal e As documentosrelacionadosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub productos_lineaRowChangeEventHandler(ByVal sender As Object, ByVal e As productos_lineaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cajaRowChangeEventHandler(ByVal sender As Object, ByVal e As cajaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub gastosRowChangeEventHandler(ByVal sender As Object, ByVal e As gastosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ajustesdeinventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As ajustesdeinventarioRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub abonosRowChangeEventHandler(ByVal sender As Object, ByVal e As abonosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub usuariosRowChangeEventHandler(ByVal sender As Object, ByVal e As usuariosRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub cotizaciones_detalleRowChangeEventHandler(ByVal sender As Object, ByVal e As cotizaciones_detalleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub print_frecuenciaRowChangeEventHandler(ByVal sender As Object, ByVal e As print_frecuenciaRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ord_gruposRowChangeEventHandler(ByVal sender As Object, ByVal e As ord_gruposRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dsInventarioRowChangeEventHandler(ByVal sender As Object, ByVal e As dsInventarioRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub dskardexRowChangeEventHandler(ByVal sender As Object, ByVal e As dskardexRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class _cat_002DataTable
        Inherits Global.System.Data.TypedTableBase(Of _cat_002Row)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columncodigo As Global.System.Data.DataColumn
        
        Private columnvalores As Global.System.Data.DataColumn
        
        Private columnuso As Global.System.Data.DataColumn
        
        Private columncorrelativo As Global.System.Data.DataColumn
        
        Private columnsuc1 As Global.System.Data.DataColumn
        
        Private columnsuc2 As Global.System.Data.DataColumn
        
        Private columnsuc3 As Global.System.Data.DataColumn
        
        Private columnsuc4 As Global.System.Data.DataColumn
        
        Private columnsuc5 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "cat-002"
            Me.BeginInit
            Me.InitClass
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valoresColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalores
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property usoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnuso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property correlativoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncorrelativo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property suc1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuc1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property suc2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuc2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property suc3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuc3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property suc4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuc4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property suc5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnsuc5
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As _cat_002Row
            Get
                Return CType(Me.Rows(index),_cat_002Row)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _cat_002RowChanging As _cat_002RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _cat_002RowChanged As _cat_002RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _cat_002RowDeleting As _cat_002RowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event _cat_002RowDeleted As _cat_002RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Add_cat_002Row(ByVal row As _cat_002Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Add_cat_002Row(ByVal id As Integer, ByVal codigo As String, ByVal valores As String, ByVal uso As String, ByVal correlativo As Integer, ByVal suc1 As Integer, ByVal suc2 As Integer, ByVal suc3 As Integer, ByVal suc4 As Integer, ByVal suc5 As Integer) As _cat_002Row
            Dim row_cat_002Row As _cat_002Row = CType(Me.NewRow,_cat_002Row)
            Dim columnValuesArray() As Object = New Object() {id, codigo, valores, uso, correlativo, suc1, suc2, suc3, suc4, suc5}
            row_cat_002Row.ItemArray = columnValuesArray
            Me.Rows.Add(row_cat_002Row)
            Return row_cat_002Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As _cat_002Row
            Return CType(Me.Rows.Find(New Object() {id}),_cat_002Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As _cat_002DataTable = CType(MyBase.Clone,_cat_002DataTable)
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
