Option Strict Off
Option Explicit On

Namespace dteproDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Partial Public Class documentosemitidosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.MySql.Data.MySqlClient.MySqlDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.MySql.Data.MySqlClient.MySqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Property Connection() As Global.MySql.Data.MySqlClient.MySqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.MySql.Data.MySqlClient.MySqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
            Dim tableMapping As System.Data.Common.DataTableMapping = New System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "documentosemitidos"
            tableMapping.ColumnMappings.Add("id", "id")
            tableMapping.ColumnMappings.Add("fecha", "fecha")
            tableMapping.ColumnMappings.Add("fecha_count", "fecha_count")
            tableMapping.ColumnMappings.Add("idoperacion", "idoperacion")
            tableMapping.ColumnMappings.Add("tipodocumento", "tipodocumento")
            tableMapping.ColumnMappings.Add("tipodocumento_codigo", "tipodocumento_codigo")
            tableMapping.ColumnMappings.Add("cliente", "cliente")
            tableMapping.ColumnMappings.Add("cliente_id", "cliente_id")
            tableMapping.ColumnMappings.Add("dui", "dui")
            tableMapping.ColumnMappings.Add("nit", "nit")
            tableMapping.ColumnMappings.Add("direccion", "direccion")
            tableMapping.ColumnMappings.Add("depto", "depto")
            tableMapping.ColumnMappings.Add("depto_codigo", "depto_codigo")
            tableMapping.ColumnMappings.Add("municipio", "municipio")
            tableMapping.ColumnMappings.Add("municipio_codigo", "municipio_codigo")
            tableMapping.ColumnMappings.Add("correo", "correo")
            tableMapping.ColumnMappings.Add("telefono", "telefono")
            tableMapping.ColumnMappings.Add("nrc", "nrc")
            tableMapping.ColumnMappings.Add("actividad", "actividad")
            tableMapping.ColumnMappings.Add("actividad_codigo", "actividad_codigo")
            tableMapping.ColumnMappings.Add("cantidaditem", "cantidaditem")
            tableMapping.ColumnMappings.Add("ventas_afectas", "ventas_afectas")
            tableMapping.ColumnMappings.Add("ventas_exentas", "ventas_exentas")
            tableMapping.ColumnMappings.Add("ventas_nosujetsa", "ventas_nosujetsa")
            tableMapping.ColumnMappings.Add("ivaretenido", "ivaretenido")
            tableMapping.ColumnMappings.Add("iva", "iva")
            tableMapping.ColumnMappings.Add("renta", "renta")
            tableMapping.ColumnMappings.Add("totalapagar", "totalapagar")
            tableMapping.ColumnMappings.Add("vuelto", "vuelto")
            tableMapping.ColumnMappings.Add("vendedor", "vendedor")
            tableMapping.ColumnMappings.Add("caja", "caja")
            tableMapping.ColumnMappings.Add("fp_efectivo", "fp_efectivo")
            tableMapping.ColumnMappings.Add("fp_cheque", "fp_cheque")
            tableMapping.ColumnMappings.Add("fp_cheque_ref", "fp_cheque_ref")
            tableMapping.ColumnMappings.Add("fp_tarjeta", "fp_tarjeta")
            tableMapping.ColumnMappings.Add("fp_tarjeta_ref", "fp_tarjeta_ref")
            tableMapping.ColumnMappings.Add("fp_transferencia", "fp_transferencia")
            tableMapping.ColumnMappings.Add("fp_transferencia_ref", "fp_transferencia_ref")
            tableMapping.ColumnMappings.Add("fp_otros", "fp_otros")
            tableMapping.ColumnMappings.Add("fp_otros_ref", "fp_otros_ref")
            tableMapping.ColumnMappings.Add("codigogeneracion", "codigogeneracion")
            tableMapping.ColumnMappings.Add("numerodecontrol", "numerodecontrol")
            tableMapping.ColumnMappings.Add("sello", "sello")
            tableMapping.ColumnMappings.Add("modelodefacturacion", "modelodefacturacion")
            tableMapping.ColumnMappings.Add("tipotransmision", "tipotransmision")
            tableMapping.ColumnMappings.Add("fechayhorageneracion", "fechayhorageneracion")
            tableMapping.ColumnMappings.Add("emisor_codigo", "emisor_codigo")
            tableMapping.ColumnMappings.Add("valorenletras", "valorenletras")
            tableMapping.ColumnMappings.Add("condiciondelaoperacion", "condiciondelaoperacion")
            tableMapping.ColumnMappings.Add("qr", "qr")
            tableMapping.ColumnMappings.Add("estado", "estado")
            tableMapping.ColumnMappings.Add("json_enviado", "json_enviado")
            tableMapping.ColumnMappings.Add("json_respuesta", "json_respuesta")
            tableMapping.ColumnMappings.Add("json_anulado", "json_anulado")
            tableMapping.ColumnMappings.Add("documentorelacionado", "documentorelacionado")
            tableMapping.ColumnMappings.Add("desde", "desde")
            tableMapping.ColumnMappings.Add("para", "para")
            tableMapping.ColumnMappings.Add("metodo", "metodo")
            tableMapping.ColumnMappings.Add("recintofiscal", "recintofiscal")
            tableMapping.ColumnMappings.Add("recintofiscal_codigo", "recintofiscal_codigo")
            tableMapping.ColumnMappings.Add("seguro", "seguro")
            tableMapping.ColumnMappings.Add("flete", "flete")
            tableMapping.ColumnMappings.Add("pais", "pais")
            tableMapping.ColumnMappings.Add("pais_codigo", "pais_codigo")
            tableMapping.ColumnMappings.Add("tri_turismo", "tri_turismo")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM `documentosemitidos` WHERE ((`id` = @Original_id) AND ((@IsNull_fech"& _ 
                "a_count = 1 AND `fecha_count` IS NULL) OR (`fecha_count` = @Original_fecha_count"& _ 
                ")) AND ((@IsNull_idoperacion = 1 AND `idoperacion` IS NULL) OR (`idoperacion` = "& _ 
                "@Original_idoperacion)) AND ((@IsNull_cantidaditem = 1 AND `cantidaditem` IS NUL"& _ 
                "L) OR (`cantidaditem` = @Original_cantidaditem)) AND ((@IsNull_ventas_afectas = "& _ 
                "1 AND `ventas_afectas` IS NULL) OR (`ventas_afectas` = @Original_ventas_afectas)"& _ 
                ") AND ((@IsNull_ventas_exentas = 1 AND `ventas_exentas` IS NULL) OR (`ventas_exe"& _ 
                "ntas` = @Original_ventas_exentas)) AND ((@IsNull_ventas_nosujetsa = 1 AND `venta"& _ 
                "s_nosujetsa` IS NULL) OR (`ventas_nosujetsa` = @Original_ventas_nosujetsa)) AND "& _ 
                "((@IsNull_ivaretenido = 1 AND `ivaretenido` IS NULL) OR (`ivaretenido` = @Origin"& _ 
                "al_ivaretenido)) AND ((@IsNull_iva = 1 AND `iva` IS NULL) OR (`iva` = @Original_"& _ 
                "iva)) AND ((@IsNull_renta = 1 AND `renta` IS NULL) OR (`renta` = @Original_renta"& _ 
                ")) AND ((@IsNull_totalapagar = 1 AND `totalapagar` IS NULL) OR (`totalapagar` = "& _ 
                "@Original_totalapagar)) AND ((@IsNull_vuelto = 1 AND `vuelto` IS NULL) OR (`vuel"& _ 
                "to` = @Original_vuelto)) AND ((@IsNull_fp_efectivo = 1 AND `fp_efectivo` IS NULL"& _ 
                ") OR (`fp_efectivo` = @Original_fp_efectivo)) AND ((@IsNull_fp_cheque = 1 AND `f"& _ 
                "p_cheque` IS NULL) OR (`fp_cheque` = @Original_fp_cheque)) AND ((@IsNull_fp_tarj"& _ 
                "eta = 1 AND `fp_tarjeta` IS NULL) OR (`fp_tarjeta` = @Original_fp_tarjeta)) AND "& _ 
                "((@IsNull_fp_transferencia = 1 AND `fp_transferencia` IS NULL) OR (`fp_transferen"& _ 
                "cia` = @Original_fp_transferencia)) AND ((@IsNull_fp_otros = 1 AND `fp_otros` IS"& _ 
                " NULL) OR (`fp_otros` = @Original_fp_otros)) AND ((@IsNull_seguro = 1 AND `segur"& _ 
                "o` IS NULL) OR (`seguro` = @Original_seguro)) AND ((@IsNull_flete = 1 AND `flete"& _ 
                "` IS NULL) OR (`flete` = @Original_flete)) AND ((@IsNull_tri_turismo = 1 AND `tr"& _ 
                "i_turismo` IS NULL) OR (`tri_turismo` = @Original_tri_turismo)))"
            Me._adapter.DeleteCommand.CommandType = System.Data.CommandType.Text
            Dim param As MySql.Data.MySqlClient.MySqlParameter = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fecha_count"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fecha_count"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_idoperacion"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idoperacion"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_idoperacion"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idoperacion"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_cantidaditem"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "cantidaditem"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_cantidaditem"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "cantidaditem"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ventas_afectas"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ventas_afectas"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ventas_afectas"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_afectas"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ventas_exentas"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ventas_exentas"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ventas_exentas"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_exentas"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ventas_nosujetsa"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ventas_nosujetsa"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ventas_nosujetsa"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_nosujetsa"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ivaretenido"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ivaretenido"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ivaretenido"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ivaretenido"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_iva"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "iva"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_iva"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "iva"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_renta"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "renta"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_renta"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "renta"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_totalapagar"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "totalapagar"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_totalapagar"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "totalapagar"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_vuelto"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "vuelto"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vuelto"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "vuelto"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_efectivo"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_efectivo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_efectivo"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_efectivo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_cheque"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_cheque"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_cheque"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_cheque"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_tarjeta"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_tarjeta"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_tarjeta"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_tarjeta"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_transferencia"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_transferencia"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_transferencia"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_transferencia"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_otros"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_otros"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_otros"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_otros"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_seguro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "seguro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_seguro"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "seguro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_flete"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "flete"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_flete"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "flete"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_tri_turismo"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "tri_turismo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.DeleteCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_tri_turismo"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "tri_turismo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.DeleteCommand.Parameters.Add(param)
            Me._adapter.InsertCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO `documentosemitidos` (`fecha`, `fecha_count`, `idoperacion`, `tipodoc"& _ 
                "umento`, `tipodocumento_codigo`, `cliente`, `cliente_id`, `dui`, `nit`, `direccio"& _ 
                "n`, `depto`, `depto_codigo`, `municipio`, `municipio_codigo`, `correo`, `telefono"& _ 
                "`, `nrc`, `actividad`, `actividad_codigo`, `cantidaditem`, `ventas_afectas`, `ven"& _ 
                "tas_exentas`, `ventas_nosujetsa`, `ivaretenido`, `iva`, `renta`, `totalapagar`, `"& _ 
                "vuelto`, `vendedor`, `caja`, `fp_efectivo`, `fp_cheque`, `fp_cheque_ref`, `fp_tar"& _ 
                "jeta`, `fp_tarjeta_ref`, `fp_transferencia`, `fp_transferencia_ref`, `fp_otros`,"& _ 
                " `fp_otros_ref`, `codigogeneracion`, `numerodecontrol`, `sello`, `modelodefactur"& _ 
                "acion`, `tipotransmision`, `fechayhorageneracion`, `emisor_codigo`, `valorenletr"& _ 
                "as`, `condiciondelaoperacion`, `qr`, `estado`, `json_enviado`, `json_respuesta`,"& _ 
                " `json_anulado`, `documentorelacionado`, `desde`, `para`, `metodo`, `recintofisc"& _ 
                "al`, `recintofiscal_codigo`, `seguro`, `flete`, `pais`, `pais_codigo`, `tri_turi"& _ 
                "smo`) VALUES (@fecha, @fecha_count, @idoperacion, @tipodocumento, @tipodocumento"& _ 
                "_codigo, @cliente, @cliente_id, @dui, @nit, @direccion, @depto, @depto_codigo, @"& _ 
                "municipio, @municipio_codigo, @correo, @telefono, @nrc, @actividad, @actividad_c"& _ 
                "odigo, @cantidaditem, @ventas_afectas, @ventas_exentas, @ventas_nosujetsa, @ivar"& _ 
                "etenido, @iva, @renta, @totalapagar, @vuelto, @vendedor, @caja, @fp_efectivo, @f"& _ 
                "p_cheque, @fp_cheque_ref, @fp_tarjeta, @fp_tarjeta_ref, @fp_transferencia, @fp_t"& _ 
                "ransferencia_ref, @fp_otros, @fp_otros_ref, @codigogeneracion, @numerodecontrol,"& _ 
                " @sello, @modelodefacturacion, @tipotransmision, @fechayhorageneracion, @emisor_"& _ 
                "codigo, @valorenletras, @condiciondelaoperacion, @qr, @estado, @json_enviado, @j"& _ 
                "son_respuesta, @json_anulado, @documentorelacionado, @desde, @para, @metodo, @re"& _ 
                "cintofiscal, @recintofiscal_codigo, @seguro, @flete, @pais, @pais_codigo, @tri_t"& _ 
                "urismo)"
            Me._adapter.InsertCommand.CommandType = System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fecha"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fecha"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fecha_count"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idoperacion"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idoperacion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tipodocumento"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "tipodocumento"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tipodocumento_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "tipodocumento_codigo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cliente"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "cliente"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cliente_id"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "cliente_id"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@dui"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "dui"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@nit"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "nit"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@direccion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "direccion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@depto"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "depto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@depto_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "depto_codigo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@municipio"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "municipio"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@municipio_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "municipio_codigo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@correo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "correo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@telefono"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "telefono"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@nrc"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "nrc"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@actividad"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "actividad"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@actividad_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "actividad_codigo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cantidaditem"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "cantidaditem"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ventas_afectas"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_afectas"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ventas_exentas"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_exentas"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ventas_nosujetsa"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_nosujetsa"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ivaretenido"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ivaretenido"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@iva"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "iva"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@renta"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "renta"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@totalapagar"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "totalapagar"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vuelto"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "vuelto"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vendedor"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "vendedor"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@caja"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "caja"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_efectivo"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_efectivo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_cheque"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_cheque"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_cheque_ref"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fp_cheque_ref"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_tarjeta"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_tarjeta"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_tarjeta_ref"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fp_tarjeta_ref"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_transferencia"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_transferencia"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_transferencia_ref"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fp_transferencia_ref"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_otros"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_otros"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_otros_ref"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fp_otros_ref"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@codigogeneracion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "codigogeneracion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@numerodecontrol"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "numerodecontrol"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@sello"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "sello"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@modelodefacturacion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "modelodefacturacion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tipotransmision"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "tipotransmision"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fechayhorageneracion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fechayhorageneracion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@emisor_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "emisor_codigo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@valorenletras"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "valorenletras"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@condiciondelaoperacion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "condiciondelaoperacion"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@qr"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "qr"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@estado"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "estado"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@json_enviado"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "json_enviado"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@json_respuesta"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "json_respuesta"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@json_anulado"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "json_anulado"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@documentorelacionado"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "documentorelacionado"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@desde"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "desde"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@para"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "para"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@metodo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "metodo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@recintofiscal"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "recintofiscal"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@recintofiscal_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "recintofiscal_codigo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@seguro"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "seguro"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@flete"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "flete"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@pais"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "pais"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@pais_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "pais_codigo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tri_turismo"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "tri_turismo"
            Me._adapter.InsertCommand.Parameters.Add(param)
            Me._adapter.UpdateCommand = New MySql.Data.MySqlClient.MySqlCommand()
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE `documentosemitidos` SET `fecha` = @fecha, `fecha_count` = @fecha_count, `i"& _ 
                "doperacion` = @idoperacion, `tipodocumento` = @tipodocumento, `tipodocumento_cod"& _ 
                "igo` = @tipodocumento_codigo, `cliente` = @cliente, `cliente_id` = @cliente_id, "& _ 
                "`dui` = @dui, `nit` = @nit, `direccion` = @direccion, `depto` = @depto, `depto_c"& _ 
                "odigo` = @depto_codigo, `municipio` = @municipio, `municipio_codigo` = @municipio"& _ 
                "_codigo, `correo` = @correo, `telefono` = @telefono, `nrc` = @nrc, `actividad` ="& _ 
                " @actividad, `actividad_codigo` = @actividad_codigo, `cantidaditem` = @cantidadi"& _ 
                "tem, `ventas_afectas` = @ventas_afectas, `ventas_exentas` = @ventas_exentas, `ve"& _ 
                "ntas_nosujetsa` = @ventas_nosujetsa, `ivaretenido` = @ivaretenido, `iva` = @iva,"& _ 
                " `renta` = @renta, `totalapagar` = @totalapagar, `vuelto` = @vuelto, `vendedor` "& _ 
                "= @vendedor, `caja` = @caja, `fp_efectivo` = @fp_efectivo, `fp_cheque` = @fp_che"& _ 
                "que, `fp_cheque_ref` = @fp_cheque_ref, `fp_tarjeta` = @fp_tarjeta, `fp_tarjeta_r"& _ 
                "ef` = @fp_tarjeta_ref, `fp_transferencia` = @fp_transferencia, `fp_transferencia"& _ 
                "_ref` = @fp_transferencia_ref, `fp_otros` = @fp_otros, `fp_otros_ref` = @fp_otro"& _ 
                "s_ref, `codigogeneracion` = @codigogeneracion, `numerodecontrol` = @numerodecont"& _ 
                "rol, `sello` = @sello, `modelodefacturacion` = @modelodefacturacion, `tipotransmi"& _ 
                "sion` = @tipotransmision, `fechayhorageneracion` = @fechayhorageneracion, `emisor"& _ 
                "_codigo` = @emisor_codigo, `valorenletras` = @valorenletras, `condiciondelaopera"& _ 
                "cion` = @condiciondelaoperacion, `qr` = @qr, `estado` = @estado, `json_enviado` "& _ 
                "= @json_enviado, `json_respuesta` = @json_respuesta, `json_anulado` = @json_anul"& _ 
                "ado, `documentorelacionado` = @documentorelacionado, `desde` = @desde, `para` = "& _ 
                "@para, `metodo` = @metodo, `recintofiscal` = @recintofiscal, `recintofiscal_codi"& _ 
                "go` = @recintofiscal_codigo, `seguro` = @seguro, `flete` = @flete, `pais` = @pai"& _ 
                "s, `pais_codigo` = @pais_codigo, `tri_turismo` = @tri_turismo WHERE ((`id` = @Or"& _ 
                "iginal_id) AND ((@IsNull_fecha_count = 1 AND `fecha_count` IS NULL) OR (`fecha_c"& _ 
                "ount` = @Original_fecha_count)) AND ((@IsNull_idoperacion = 1 AND `idoperacion` "& _ 
                "IS NULL) OR (`idoperacion` = @Original_idoperacion)) AND ((@IsNull_cantidaditem "& _ 
                "= 1 AND `cantidaditem` IS NULL) OR (`cantidaditem` = @Original_cantidaditem)) AN"& _ 
                "D ((@IsNull_ventas_afectas = 1 AND `ventas_afectas` IS NULL) OR (`ventas_afectas"& _ 
                "` = @Original_ventas_afectas)) AND ((@IsNull_ventas_exentas = 1 AND `ventas_exen"& _ 
                "tas` IS NULL) OR (`ventas_exentas` = @Original_ventas_exentas)) AND ((@IsNull_ve"& _ 
                "ntas_nosujetsa = 1 AND `ventas_nosujetsa` IS NULL) OR (`ventas_nosujetsa` = @Orig"& _ 
                "inal_ventas_nosujetsa)) AND ((@IsNull_ivaretenido = 1 AND `ivaretenido` IS NULL)"& _ 
                " OR (`ivaretenido` = @Original_ivaretenido)) AND ((@IsNull_iva = 1 AND `iva` IS "& _ 
                "NULL) OR (`iva` = @Original_iva)) AND ((@IsNull_renta = 1 AND `renta` IS NULL) O"& _ 
                "R (`renta` = @Original_renta)) AND ((@IsNull_totalapagar = 1 AND `totalapagar` I"& _ 
                "S NULL) OR (`totalapagar` = @Original_totalapagar)) AND ((@IsNull_vuelto = 1 AND"& _ 
                " `vuelto` IS NULL) OR (`vuelto` = @Original_vuelto)) AND ((@IsNull_fp_efectivo ="& _ 
                " 1 AND `fp_efectivo` IS NULL) OR (`fp_efectivo` = @Original_fp_efectivo)) AND (("& _ 
                "@IsNull_fp_cheque = 1 AND `fp_cheque` IS NULL) OR (`fp_cheque` = @Original_fp_ch"& _ 
                "eque)) AND ((@IsNull_fp_tarjeta = 1 AND `fp_tarjeta` IS NULL) OR (`fp_tarjeta` ="& _ 
                " @Original_fp_tarjeta)) AND ((@IsNull_fp_transferencia = 1 AND `fp_transferencia"& _ 
                "` IS NULL) OR (`fp_transferencia` = @Original_fp_transferencia)) AND ((@IsNull_f"& _ 
                "p_otros = 1 AND `fp_otros` IS NULL) OR (`fp_otros` = @Original_fp_otros)) AND (("& _ 
                "@IsNull_seguro = 1 AND `seguro` IS NULL) OR (`seguro` = @Original_seguro)) AND ("& _ 
                "(@IsNull_flete = 1 AND `flete` IS NULL) OR (`flete` = @Original_flete)) AND ((@I"& _ 
                "sNull_tri_turismo = 1 AND `tri_turismo` IS NULL) OR (`tri_turismo` = @Original_t"& _ 
                "ri_turismo)))"
            Me._adapter.UpdateCommand.CommandType = System.Data.CommandType.Text
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fecha"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fecha"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fecha_count"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@idoperacion"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idoperacion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tipodocumento"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "tipodocumento"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tipodocumento_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "tipodocumento_codigo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cliente"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "cliente"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cliente_id"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "cliente_id"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@dui"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "dui"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@nit"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "nit"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@direccion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "direccion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@depto"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "depto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@depto_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "depto_codigo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@municipio"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "municipio"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@municipio_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "municipio_codigo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@correo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "correo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@telefono"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "telefono"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@nrc"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "nrc"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@actividad"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "actividad"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@actividad_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "actividad_codigo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@cantidaditem"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "cantidaditem"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ventas_afectas"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_afectas"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ventas_exentas"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_exentas"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ventas_nosujetsa"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_nosujetsa"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@ivaretenido"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ivaretenido"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@iva"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "iva"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@renta"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "renta"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@totalapagar"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "totalapagar"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vuelto"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "vuelto"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@vendedor"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "vendedor"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@caja"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "caja"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_efectivo"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_efectivo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_cheque"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_cheque"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_cheque_ref"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fp_cheque_ref"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_tarjeta"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_tarjeta"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_tarjeta_ref"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fp_tarjeta_ref"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_transferencia"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_transferencia"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_transferencia_ref"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fp_transferencia_ref"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_otros"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_otros"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fp_otros_ref"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fp_otros_ref"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@codigogeneracion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "codigogeneracion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@numerodecontrol"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "numerodecontrol"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@sello"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "sello"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@modelodefacturacion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "modelodefacturacion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tipotransmision"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "tipotransmision"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@fechayhorageneracion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "fechayhorageneracion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@emisor_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "emisor_codigo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@valorenletras"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "valorenletras"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@condiciondelaoperacion"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "condiciondelaoperacion"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@qr"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "qr"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@estado"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "estado"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@json_enviado"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "json_enviado"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@json_respuesta"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "json_respuesta"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@json_anulado"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "json_anulado"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@documentorelacionado"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "documentorelacionado"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@desde"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "desde"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@para"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "para"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@metodo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "metodo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@recintofiscal"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "recintofiscal"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@recintofiscal_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "recintofiscal_codigo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@seguro"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "seguro"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@flete"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "flete"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@pais"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "pais"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@pais_codigo"
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Text
            param.IsNullable = true
            param.SourceColumn = "pais_codigo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@tri_turismo"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "tri_turismo"
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_id"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "id"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fecha_count"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fecha_count"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_idoperacion"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idoperacion"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_idoperacion"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idoperacion"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_cantidaditem"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "cantidaditem"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_cantidaditem"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "cantidaditem"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ventas_afectas"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ventas_afectas"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ventas_afectas"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_afectas"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ventas_exentas"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ventas_exentas"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ventas_exentas"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_exentas"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ventas_nosujetsa"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ventas_nosujetsa"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ventas_nosujetsa"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ventas_nosujetsa"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_ivaretenido"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "ivaretenido"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_ivaretenido"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "ivaretenido"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_iva"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "iva"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_iva"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "iva"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_renta"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "renta"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_renta"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "renta"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_totalapagar"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "totalapagar"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_totalapagar"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "totalapagar"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_vuelto"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "vuelto"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_vuelto"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "vuelto"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_efectivo"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_efectivo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_efectivo"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_efectivo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_cheque"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_cheque"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_cheque"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_cheque"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_tarjeta"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_tarjeta"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_tarjeta"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_tarjeta"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_transferencia"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_transferencia"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_transferencia"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_transferencia"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_fp_otros"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fp_otros"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_fp_otros"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "fp_otros"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_seguro"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "seguro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_seguro"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "seguro"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_flete"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "flete"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_flete"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "flete"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@IsNull_tri_turismo"
            param.DbType = System.Data.DbType.Int32
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "tri_turismo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            param.SourceColumnNullMapping = true
            Me._adapter.UpdateCommand.Parameters.Add(param)
            param = New MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@Original_tri_turismo"
            param.DbType = System.Data.DbType.Single
            param.MySqlDbType = MySql.Data.MySqlClient.MySqlDbType.Float
            param.IsNullable = true
            param.SourceColumn = "tri_turismo"
            param.SourceVersion = System.Data.DataRowVersion.Original
            Me._adapter.UpdateCommand.Parameters.Add(param)
        End Sub
        
    End Class
    
End Namespace
