Namespace dteproDataSetTableAdapters
    
    Partial Public Class documentosemitidosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private _connection As Global.MySql.Data.MySqlClient.MySqlConnection
        
        Private _commandCollection() As Global.MySql.Data.MySqlClient.MySqlCommand
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.MySql.Data.MySqlClient.MySqlConnection()
            Me._connection.ConnectionString = Global.DTE_Pro.My.MySettings.Default.dteproConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.MySql.Data.MySqlClient.MySqlCommand(11) {}
            Me._commandCollection(0) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT       documentosemitidos.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            documentosemitidos"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            
            Me._commandCollection(1) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT * FROM documentosemitidos WHERE idcaja = @p1"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Dim param As Global.MySql.Data.MySqlClient.MySqlParameter = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idcaja"
            Me._commandCollection(1).Parameters.Add(param)
            
            Me._commandCollection(2) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT actividad, actividad_codigo, caja, cantidaditem, cliente, cliente_id, codig"& _ 
                "ogeneracion, condiciondelaoperacion, correo, depto, depto_codigo, desde, direcci"& _ 
                "on, documentorelacionado, dui, emisor_codigo, estado, fecha, fecha_count, fechay"& _ 
                "horageneracion, flete, fp_cheque, fp_cheque_ref, fp_efectivo, fp_otros, fp_otros"& _ 
                "_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, id, id"& _ 
                "operacion, iva, ivaretenido, json_anulado, json_enviado, json_respuesta, metodo,"& _ 
                " modelodefacturacion, municipio, municipio_codigo, nit, nrc, numerodecontrol, pa"& _ 
                "is, pais_codigo, para, qr, recintofiscal, recintofiscal_codigo, renta, seguro, s"& _ 
                "ello, telefono, tipodocumento, tipodocumento_codigo, tipotransmision, totalapaga"& _ 
                "r, tri_turismo, valorenletras, vendedor, ventas_afectas, ventas_exentas, ventas_"& _ 
                "nosujetsa, vuelto FROM documentosemitidos WHERE (fecha_count >= @p1) AND (fecha_"& _ 
                "count <= @p2) AND (caja = @p3) AND estado = 'PROCESADO'"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(2).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "caja"
            Me._commandCollection(2).Parameters.Add(param)
            
            Me._commandCollection(3) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT actividad, actividad_codigo, caja, cantidaditem, cliente, cliente_id, codig"& _ 
                "ogeneracion, condiciondelaoperacion, correo, depto, depto_codigo, desde, direcci"& _ 
                "on, documentorelacionado, dui, emisor_codigo, estado, fecha, fecha_count, fechay"& _ 
                "horageneracion, flete, fp_cheque, fp_cheque_ref, fp_efectivo, fp_otros, fp_otros"& _ 
                "_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, id, id"& _ 
                "operacion, iva, ivaretenido, json_anulado, json_enviado, json_respuesta, metodo,"& _ 
                " modelodefacturacion, municipio, municipio_codigo, nit, nrc, numerodecontrol, pa"& _ 
                "is, pais_codigo, para, qr, recintofiscal, recintofiscal_codigo, renta, seguro, s"& _ 
                "ello, telefono, tipodocumento, tipodocumento_codigo, tipotransmision, totalapaga"& _ 
                "r, tri_turismo, valorenletras, vendedor, ventas_afectas, ventas_exentas, ventas_"& _ 
                "nosujetsa, vuelto FROM documentosemitidos WHERE (fecha_count >= @p1) AND (fecha_"& _ 
                "count <= @p2) AND (metodo = 'COMPRA') AND (para = @p3)"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(3).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "para"
            Me._commandCollection(3).Parameters.Add(param)
            
            Me._commandCollection(4) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT actividad, actividad_codigo, caja, cantidaditem, cliente, cliente_id, codig"& _ 
                "ogeneracion, condiciondelaoperacion, correo, depto, depto_codigo, desde, direcci"& _ 
                "on, documentorelacionado, dui, emisor_codigo, estado, fecha, fecha_count, fechay"& _ 
                "horageneracion, flete, fp_cheque, fp_cheque_ref, fp_efectivo, fp_otros, fp_otros"& _ 
                "_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, id, id"& _ 
                "operacion, iva, ivaretenido, json_anulado, json_enviado, json_respuesta, metodo,"& _ 
                " modelodefacturacion, municipio, municipio_codigo, nit, nrc, numerodecontrol, pa"& _ 
                "is, pais_codigo, para, qr, recintofiscal, recintofiscal_codigo, renta, seguro, s"& _ 
                "ello, telefono, tipodocumento, tipodocumento_codigo, tipotransmision, totalapaga"& _ 
                "r, tri_turismo, valorenletras, vendedor, ventas_afectas, ventas_exentas, ventas_"& _ 
                "nosujetsa, vuelto FROM documentosemitidos WHERE (fecha_count >= @p1) AND (fecha_"& _ 
                "count <= @p2) AND (metodo = 'COMPRA') AND (para = @p3) AND (cliente_id = @p4) an"& _ 
                "d estado <> 'ANULADO'"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "para"
            Me._commandCollection(4).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p4"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "cliente_id"
            Me._commandCollection(4).Parameters.Add(param)
            
            Me._commandCollection(5) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT actividad, actividad_codigo, caja, cantidaditem, cliente, cliente_id, codig"& _ 
                "ogeneracion, condiciondelaoperacion, correo, depto, depto_codigo, desde, direcci"& _ 
                "on, documentorelacionado, dui, emisor_codigo, estado, fecha, fecha_count, fechay"& _ 
                "horageneracion, flete, fp_cheque, fp_cheque_ref, fp_efectivo, fp_otros, fp_otros"& _ 
                "_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, id, id"& _ 
                "operacion, iva, ivaretenido, json_anulado, json_enviado, json_respuesta, metodo,"& _ 
                " modelodefacturacion, municipio, municipio_codigo, nit, nrc, numerodecontrol, pa"& _ 
                "is, pais_codigo, para, qr, recintofiscal, recintofiscal_codigo, renta, seguro, s"& _ 
                "ello, telefono, tipodocumento, tipodocumento_codigo, tipotransmision, totalapaga"& _ 
                "r, tri_turismo, valorenletras, vendedor, ventas_afectas, ventas_exentas, ventas_"& _ 
                "nosujetsa, vuelto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM documentosemitidos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE cliente_"& _ 
                "id = @p1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND (IFNULL(fp_efectivo, 0) + IFNULL(fp_cheque, 0) + IFNULL(fp_tarjeta, 0) + IFNULL"& _ 
                "(fp_transferencia, 0) + IFNULL(fp_otros, 0)) <> IFNULL(totalapagar, 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "cliente_id"
            Me._commandCollection(5).Parameters.Add(param)
            
            Me._commandCollection(6) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" FROM documentosemitidos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHER"& _ 
                "E cliente_id = @p1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND fecha_count >= @p2"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND "& _ 
                "fecha_count <= @p3"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  AND ("&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    IFNULL(fp_efectivo, 0) +"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    IFNULL(fp_c"& _ 
                "heque, 0) +"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    IFNULL(fp_tarjeta, 0) +"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    IFNULL(fp_transf"& _ 
                "erencia, 0) +"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"    IFNULL(fp_otros, 0)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  ) <> IFNULL(totalapagar, 0)"& _ 
                Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "cliente_id"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(6).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(6).Parameters.Add(param)
            
            Me._commandCollection(7) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT actividad, actividad_codigo, caja, cantidaditem, cliente, cliente_id, codig"& _ 
                "ogeneracion, condiciondelaoperacion, correo, depto, depto_codigo, desde, direcci"& _ 
                "on, documentorelacionado, dui, emisor_codigo, estado, fecha, fecha_count, fechay"& _ 
                "horageneracion, flete, fp_cheque, fp_cheque_ref, fp_efectivo, fp_otros, fp_otros"& _ 
                "_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, id, id"& _ 
                "operacion, iva, ivaretenido, json_anulado, json_enviado, json_respuesta, metodo,"& _ 
                " modelodefacturacion, municipio, municipio_codigo, nit, nrc, numerodecontrol, pa"& _ 
                "is, pais_codigo, para, qr, recintofiscal, recintofiscal_codigo, renta, seguro, s"& _ 
                "ello, telefono, tipodocumento, tipodocumento_codigo, tipotransmision, totalapaga"& _ 
                "r, tri_turismo, valorenletras, vendedor, ventas_afectas, ventas_exentas, ventas_"& _ 
                "nosujetsa, vuelto FROM documentosemitidos WHERE (idoperacion = @parametro)"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@parametro"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "idoperacion"
            Me._commandCollection(7).Parameters.Add(param)
            
            Me._commandCollection(8) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(8).Connection = Me.Connection
            Me._commandCollection(8).CommandText = "SELECT       documentosemitidos.*"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FRO"& _ 
                "M            documentosemitidos"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"fecha_count >= @p"& _ 
                "1 and fecha_count <= @p2 and tipodocumento = @p3"
            Me._commandCollection(8).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(8).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "tipodocumento"
            Me._commandCollection(8).Parameters.Add(param)
            
            Me._commandCollection(9) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(9).Connection = Me.Connection
            Me._commandCollection(9).CommandText = "SELECT * from documentosemitidos WHERE (fecha_count >= @p1) AND (fecha_count <= @p"& _ 
                "2) AND (metodo = 'VENTA')  AND (tipodocumento = @p3) and estado = 'PROCESADO'"
            Me._commandCollection(9).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(9).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "tipodocumento"
            Me._commandCollection(9).Parameters.Add(param)
            
            Me._commandCollection(10) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(10).Connection = Me.Connection
            Me._commandCollection(10).CommandText = "SELECT actividad, actividad_codigo, caja, cantidaditem, cliente, cliente_id, codig"& _ 
                "ogeneracion, condiciondelaoperacion, correo, depto, depto_codigo, desde, direcci"& _ 
                "on, documentorelacionado, dui, emisor_codigo, estado, fecha, fecha_count, fechay"& _ 
                "horageneracion, flete, fp_cheque, fp_cheque_ref, fp_efectivo, fp_otros, fp_otros"& _ 
                "_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, id, id"& _ 
                "operacion, iva, ivaretenido, json_anulado, json_enviado, json_respuesta, metodo,"& _ 
                " modelodefacturacion, municipio, municipio_codigo, nit, nrc, numerodecontrol, pa"& _ 
                "is, pais_codigo, para, qr, recintofiscal, recintofiscal_codigo, renta, seguro, s"& _ 
                "ello, telefono, tipodocumento, tipodocumento_codigo, tipotransmision, totalapaga"& _ 
                "r, tri_turismo, valorenletras, vendedor, ventas_afectas, ventas_exentas, ventas_"& _ 
                "nosujetsa, vuelto FROM documentosemitidos WHERE (fecha_count >= @p1) AND (fecha_"& _ 
                "count <= @p2) AND (metodo = 'VENTA') AND (desde = @p3) AND (tipodocumento_codigo"& _ 
                " <> '05') AND (tipodocumento_codigo <> '14') and estado = 'PROCESADO'"
            Me._commandCollection(10).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(10).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(10).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "desde"
            Me._commandCollection(10).Parameters.Add(param)
            
            Me._commandCollection(11) = New Global.MySql.Data.MySqlClient.MySqlCommand()
            Me._commandCollection(11).Connection = Me.Connection
            Me._commandCollection(11).CommandText = "SELECT actividad, actividad_codigo, caja, cantidaditem, cliente, cliente_id, codig"& _ 
                "ogeneracion, condiciondelaoperacion, correo, depto, depto_codigo, desde, direcci"& _ 
                "on, documentorelacionado, dui, emisor_codigo, estado, fecha, fecha_count, fechay"& _ 
                "horageneracion, flete, fp_cheque, fp_cheque_ref, fp_efectivo, fp_otros, fp_otros"& _ 
                "_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, id, id"& _ 
                "operacion, iva, ivaretenido, json_anulado, json_enviado, json_respuesta, metodo,"& _ 
                " modelodefacturacion, municipio, municipio_codigo, nit, nrc, numerodecontrol, pa"& _ 
                "is, pais_codigo, para, qr, recintofiscal, recintofiscal_codigo, renta, seguro, s"& _ 
                "ello, telefono, tipodocumento, tipodocumento_codigo, tipotransmision, totalapaga"& _ 
                "r, tri_turismo, valorenletras, vendedor, ventas_afectas, ventas_exentas, ventas_"& _ 
                "nosujetsa, vuelto FROM documentosemitidos WHERE (fecha_count >= @p1) AND (fecha_"& _ 
                "count <= @p2) AND (metodo = 'VENTA') AND (desde = @p3) AND (vendedor = @p4) AND "& _ 
                "(tipodocumento_codigo <> '05') AND (tipodocumento_codigo <> '14') and estado = '"& _ 
                "PROCESADO'"
            Me._commandCollection(11).CommandType = Global.System.Data.CommandType.Text
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p1"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p2"
            param.DbType = Global.System.Data.DbType.[Int32]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Int32
            param.IsNullable = true
            param.SourceColumn = "fecha_count"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p3"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "desde"
            Me._commandCollection(11).Parameters.Add(param)
            param = New Global.MySql.Data.MySqlClient.MySqlParameter()
            param.ParameterName = "@p4"
            param.DbType = Global.System.Data.DbType.[String]
            param.MySqlDbType = Global.MySql.Data.MySqlClient.MySqlDbType.Text
            param.Size = 2147483647
            param.IsNullable = true
            param.SourceColumn = "vendedor"
            Me._commandCollection(11).Parameters.Add(param)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As dteproDataSet.documentosemitidosDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As dteproDataSet.documentosemitidosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As dteproDataSet.documentosemitidosDataTable = New dteproDataSet.documentosemitidosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xcajaFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function xcajaGetDataBy(ByVal p1 As Global.System.Nullable(Of Integer)) As dteproDataSet.documentosemitidosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            Dim dataTable As dteproDataSet.documentosemitidosDataTable = New dteproDataSet.documentosemitidosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xcajaxrangoFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function xcajaxrangoGetDataBy(ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As String) As dteproDataSet.documentosemitidosDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            Dim dataTable As dteproDataSet.documentosemitidosDataTable = New dteproDataSet.documentosemitidosDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xcomprayrangoysucursalFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xcomprayrangoysucyidproveedorFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As String, ByVal p4 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(p4,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xidclienteFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (p1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xidclientexrangoFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As String, ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (p1 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1,String)
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xidoperacionFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal parametro As Global.System.Nullable(Of Integer)) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (parametro.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(parametro.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xrangoytipodocumentoFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(8)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xventaxdteFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(9)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xventayrangoysucursalFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(10)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function xventayrangoysucursalyvendedorFillBy(ByVal dataTable As dteproDataSet.documentosemitidosDataTable, ByVal p1 As Global.System.Nullable(Of Integer), ByVal p2 As Global.System.Nullable(Of Integer), ByVal p3 As String, ByVal p4 As String) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(11)
            If (p1.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(0).Value = CType(p1.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (p2.HasValue = true) Then
                Me.Adapter.SelectCommand.Parameters(1).Value = CType(p2.Value,Integer)
            Else
                Me.Adapter.SelectCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (p3 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(2).Value = CType(p3,String)
            End If
            If (p4 Is Nothing) Then
                Me.Adapter.SelectCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.SelectCommand.Parameters(3).Value = CType(p4,String)
            End If
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
    End Class
    
End Namespace
