Option Strict Off
Option Explicit On

Namespace dteproDataSetTableAdapters
    
    Partial Public Class documentosemitidosTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete( _
                    ByVal Original_id As Integer,  _
                    ByVal Original_fecha_count As Global.System.Nullable(Of Integer),  _
                    ByVal Original_idoperacion As Global.System.Nullable(Of Integer),  _
                    ByVal Original_cantidaditem As Global.System.Nullable(Of Single),  _
                    ByVal Original_ventas_afectas As Global.System.Nullable(Of Single),  _
                    ByVal Original_ventas_exentas As Global.System.Nullable(Of Single),  _
                    ByVal Original_ventas_nosujetsa As Global.System.Nullable(Of Single),  _
                    ByVal Original_ivaretenido As Global.System.Nullable(Of Single),  _
                    ByVal Original_iva As Global.System.Nullable(Of Single),  _
                    ByVal Original_renta As Global.System.Nullable(Of Single),  _
                    ByVal Original_totalapagar As Global.System.Nullable(Of Single),  _
                    ByVal Original_vuelto As Global.System.Nullable(Of Single),  _
                    ByVal Original_fp_efectivo As Global.System.Nullable(Of Single),  _
                    ByVal Original_fp_cheque As Global.System.Nullable(Of Single),  _
                    ByVal Original_fp_tarjeta As Global.System.Nullable(Of Single),  _
                    ByVal Original_fp_transferencia As Global.System.Nullable(Of Single),  _
                    ByVal Original_fp_otros As Global.System.Nullable(Of Single),  _
                    ByVal Original_seguro As Global.System.Nullable(Of Single),  _
                    ByVal Original_flete As Global.System.Nullable(Of Single),  _
                    ByVal Original_tri_turismo As Global.System.Nullable(Of Single)) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_id,Integer)
            If (Original_fecha_count.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_fecha_count.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (Original_idoperacion.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_idoperacion.Value,Integer)
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (Original_cantidaditem.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_cantidaditem.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(5).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Original_ventas_afectas.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = CType(Original_ventas_afectas.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (Original_ventas_exentas.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = CType(Original_ventas_exentas.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (Original_ventas_nosujetsa.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = CType(Original_ventas_nosujetsa.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(11).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (Original_ivaretenido.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = CType(Original_ivaretenido.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(13).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (Original_iva.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = CType(Original_iva.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(15).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (Original_renta.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = CType(Original_renta.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(17).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (Original_totalapagar.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = CType(Original_totalapagar.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(19).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (Original_vuelto.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = CType(Original_vuelto.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(21).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (Original_fp_efectivo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = CType(Original_fp_efectivo.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(23).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (Original_fp_cheque.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = CType(Original_fp_cheque.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(25).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (Original_fp_tarjeta.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = CType(Original_fp_tarjeta.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(27).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(28).Value = Global.System.DBNull.Value
            End If
            If (Original_fp_transferencia.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = CType(Original_fp_transferencia.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(29).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (Original_fp_otros.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = CType(Original_fp_otros.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(31).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(32).Value = Global.System.DBNull.Value
            End If
            If (Original_seguro.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = CType(Original_seguro.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(33).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(34).Value = Global.System.DBNull.Value
            End If
            If (Original_flete.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = CType(Original_flete.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(35).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(36).Value = Global.System.DBNull.Value
            End If
            If (Original_tri_turismo.HasValue = true) Then
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = CType(Original_tri_turismo.Value,Single)
            Else
                Me.Adapter.DeleteCommand.Parameters(37).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(38).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert( _
                    ByVal fecha As String,  _
                    ByVal fecha_count As Global.System.Nullable(Of Integer),  _
                    ByVal idoperacion As Global.System.Nullable(Of Integer),  _
                    ByVal tipodocumento As String,  _
                    ByVal tipodocumento_codigo As String,  _
                    ByVal cliente As String,  _
                    ByVal cliente_id As String,  _
                    ByVal dui As String,  _
                    ByVal nit As String,  _
                    ByVal direccion As String,  _
                    ByVal depto As String,  _
                    ByVal depto_codigo As String,  _
                    ByVal municipio As String,  _
                    ByVal municipio_codigo As String,  _
                    ByVal correo As String,  _
                    ByVal telefono As String,  _
                    ByVal nrc As String,  _
                    ByVal actividad As String,  _
                    ByVal actividad_codigo As String,  _
                    ByVal cantidaditem As Global.System.Nullable(Of Single),  _
                    ByVal ventas_afectas As Global.System.Nullable(Of Single),  _
                    ByVal ventas_exentas As Global.System.Nullable(Of Single),  _
                    ByVal ventas_nosujetsa As Global.System.Nullable(Of Single),  _
                    ByVal ivaretenido As Global.System.Nullable(Of Single),  _
                    ByVal iva As Global.System.Nullable(Of Single),  _
                    ByVal renta As Global.System.Nullable(Of Single),  _
                    ByVal totalapagar As Global.System.Nullable(Of Single),  _
                    ByVal vuelto As Global.System.Nullable(Of Single),  _
                    ByVal vendedor As String,  _
                    ByVal caja As String,  _
                    ByVal fp_efectivo As Global.System.Nullable(Of Single),  _
                    ByVal fp_cheque As Global.System.Nullable(Of Single),  _
                    ByVal fp_cheque_ref As String,  _
                    ByVal fp_tarjeta As Global.System.Nullable(Of Single),  _
                    ByVal fp_tarjeta_ref As String,  _
                    ByVal fp_transferencia As Global.System.Nullable(Of Single),  _
                    ByVal fp_transferencia_ref As String,  _
                    ByVal fp_otros As Global.System.Nullable(Of Single),  _
                    ByVal fp_otros_ref As String,  _
                    ByVal codigogeneracion As String,  _
                    ByVal numerodecontrol As String,  _
                    ByVal sello As String,  _
                    ByVal modelodefacturacion As String,  _
                    ByVal tipotransmision As String,  _
                    ByVal fechayhorageneracion As String,  _
                    ByVal emisor_codigo As String,  _
                    ByVal valorenletras As String,  _
                    ByVal condiciondelaoperacion As String,  _
                    ByVal qr As String,  _
                    ByVal estado As String,  _
                    ByVal json_enviado As String,  _
                    ByVal json_respuesta As String,  _
                    ByVal json_anulado As String,  _
                    ByVal documentorelacionado As String,  _
                    ByVal desde As String,  _
                    ByVal para As String,  _
                    ByVal metodo As String,  _
                    ByVal recintofiscal As String,  _
                    ByVal recintofiscal_codigo As String,  _
                    ByVal seguro As Global.System.Nullable(Of Single),  _
                    ByVal flete As Global.System.Nullable(Of Single),  _
                    ByVal pais As String,  _
                    ByVal pais_codigo As String,  _
                    ByVal tri_turismo As Global.System.Nullable(Of Single)) As Integer
            If (fecha Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(fecha,String)
            End If
            If (fecha_count.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(fecha_count.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (idoperacion.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(idoperacion.Value,Integer)
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (tipodocumento Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(tipodocumento,String)
            End If
            If (tipodocumento_codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(tipodocumento_codigo,String)
            End If
            If (cliente Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(cliente,String)
            End If
            If (cliente_id Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(cliente_id,String)
            End If
            If (dui Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(dui,String)
            End If
            If (nit Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(nit,String)
            End If
            If (direccion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(direccion,String)
            End If
            If (depto Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(depto,String)
            End If
            If (depto_codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(depto_codigo,String)
            End If
            If (municipio Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(municipio,String)
            End If
            If (municipio_codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(municipio_codigo,String)
            End If
            If (correo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(correo,String)
            End If
            If (telefono Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(telefono,String)
            End If
            If (nrc Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(nrc,String)
            End If
            If (actividad Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(actividad,String)
            End If
            If (actividad_codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(actividad_codigo,String)
            End If
            If (cantidaditem.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(cantidaditem.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ventas_afectas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ventas_afectas.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            End If
            If (ventas_exentas.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(21).Value = CType(ventas_exentas.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(21).Value = Global.System.DBNull.Value
            End If
            If (ventas_nosujetsa.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(22).Value = CType(ventas_nosujetsa.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(22).Value = Global.System.DBNull.Value
            End If
            If (ivaretenido.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(23).Value = CType(ivaretenido.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(23).Value = Global.System.DBNull.Value
            End If
            If (iva.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(24).Value = CType(iva.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(24).Value = Global.System.DBNull.Value
            End If
            If (renta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(25).Value = CType(renta.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(25).Value = Global.System.DBNull.Value
            End If
            If (totalapagar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(26).Value = CType(totalapagar.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(26).Value = Global.System.DBNull.Value
            End If
            If (vuelto.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(27).Value = CType(vuelto.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(27).Value = Global.System.DBNull.Value
            End If
            If (vendedor Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(28).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(28).Value = CType(vendedor,String)
            End If
            If (caja Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(29).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(29).Value = CType(caja,String)
            End If
            If (fp_efectivo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(30).Value = CType(fp_efectivo.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(30).Value = Global.System.DBNull.Value
            End If
            If (fp_cheque.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(31).Value = CType(fp_cheque.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(31).Value = Global.System.DBNull.Value
            End If
            If (fp_cheque_ref Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(32).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(32).Value = CType(fp_cheque_ref,String)
            End If
            If (fp_tarjeta.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(33).Value = CType(fp_tarjeta.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(33).Value = Global.System.DBNull.Value
            End If
            If (fp_tarjeta_ref Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(34).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(34).Value = CType(fp_tarjeta_ref,String)
            End If
            If (fp_transferencia.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(35).Value = CType(fp_transferencia.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(35).Value = Global.System.DBNull.Value
            End If
            If (fp_transferencia_ref Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(36).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(36).Value = CType(fp_transferencia_ref,String)
            End If
            If (fp_otros.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(37).Value = CType(fp_otros.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(37).Value = Global.System.DBNull.Value
            End If
            If (fp_otros_ref Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(38).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(38).Value = CType(fp_otros_ref,String)
            End If
            If (codigogeneracion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(39).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(39).Value = CType(codigogeneracion,String)
            End If
            If (numerodecontrol Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(40).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(40).Value = CType(numerodecontrol,String)
            End If
            If (sello Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(41).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(41).Value = CType(sello,String)
            End If
            If (modelodefacturacion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(42).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(42).Value = CType(modelodefacturacion,String)
            End If
            If (tipotransmision Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(43).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(43).Value = CType(tipotransmision,String)
            End If
            If (fechayhorageneracion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(44).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(44).Value = CType(fechayhorageneracion,String)
            End If
            If (emisor_codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(45).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(45).Value = CType(emisor_codigo,String)
            End If
            If (valorenletras Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(46).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(46).Value = CType(valorenletras,String)
            End If
            If (condiciondelaoperacion Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(47).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(47).Value = CType(condiciondelaoperacion,String)
            End If
            If (qr Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(48).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(48).Value = CType(qr,String)
            End If
            If (estado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(49).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(49).Value = CType(estado,String)
            End If
            If (json_enviado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(50).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(50).Value = CType(json_enviado,String)
            End If
            If (json_respuesta Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(51).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(51).Value = CType(json_respuesta,String)
            End If
            If (json_anulado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(52).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(52).Value = CType(json_anulado,String)
            End If
            If (documentorelacionado Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(53).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(53).Value = CType(documentorelacionado,String)
            End If
            If (desde Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(54).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(54).Value = CType(desde,String)
            End If
            If (para Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(55).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(55).Value = CType(para,String)
            End If
            If (metodo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(56).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(56).Value = CType(metodo,String)
            End If
            If (recintofiscal Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(57).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(57).Value = CType(recintofiscal,String)
            End If
            If (recintofiscal_codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(58).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(58).Value = CType(recintofiscal_codigo,String)
            End If
            If (seguro.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(59).Value = CType(seguro.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(59).Value = Global.System.DBNull.Value
            End If
            If (flete.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(60).Value = CType(flete.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(60).Value = Global.System.DBNull.Value
            End If
            If (pais Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(61).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(61).Value = CType(pais,String)
            End If
            If (pais_codigo Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(62).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(62).Value = CType(pais_codigo,String)
            End If
            If (tri_turismo.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(63).Value = CType(tri_turismo.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(63).Value = Global.System.DBNull.Value
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
    End Class
    
End Namespace
