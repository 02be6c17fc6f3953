Partial Public Class dteproDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class documentosemitidosDataTable
        Inherits Global.System.Data.TypedTableBase(Of documentosemitidosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fp_otros_refColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfp_otros_ref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property codigogeneracionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncodigogeneracion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property numerodecontrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnumerodecontrol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property selloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsello
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property modelodefacturacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmodelodefacturacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tipotransmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntipotransmision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fechayhorageneracionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechayhorageneracion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property emisor_codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemisor_codigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property valorenletrasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnvalorenletras
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property condiciondelaoperacionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncondiciondelaoperacion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property estadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnestado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property json_enviadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjson_enviado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property json_respuestaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjson_respuesta
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property json_anuladoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjson_anulado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property documentorelacionadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndocumentorelacionado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property desdeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndesde
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpara
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property metodoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmetodo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property recintofiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecintofiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property recintofiscal_codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrecintofiscal_codigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property seguroColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseguro
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnflete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property paisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpais
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pais_codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpais_codigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tri_turismoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntri_turismo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As documentosemitidosRow
            Get
                Return CType(Me.Rows(index),documentosemitidosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddocumentosemitidosRow(ByVal row As documentosemitidosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddocumentosemitidosRow( _
                    ByVal fecha As String,  _
                    ByVal fecha_count As Integer,  _
                    ByVal idoperacion As Integer,  _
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
                    ByVal cantidaditem As Single,  _
                    ByVal ventas_afectas As Single,  _
                    ByVal ventas_exentas As Single,  _
                    ByVal ventas_nosujetsa As Single,  _
                    ByVal ivaretenido As Single,  _
                    ByVal iva As Single,  _
                    ByVal renta As Single,  _
                    ByVal totalapagar As Single,  _
                    ByVal vuelto As Single,  _
                    ByVal vendedor As String,  _
                    ByVal caja As String,  _
                    ByVal fp_efectivo As Single,  _
                    ByVal fp_cheque As Single,  _
                    ByVal fp_cheque_ref As String,  _
                    ByVal fp_tarjeta As Single,  _
                    ByVal fp_tarjeta_ref As String,  _
                    ByVal fp_transferencia As Single,  _
                    ByVal fp_transferencia_ref As String,  _
                    ByVal fp_otros As Single,  _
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
                    ByVal seguro As Single,  _
                    ByVal flete As Single,  _
                    ByVal pais As String,  _
                    ByVal pais_codigo As String,  _
                    ByVal tri_turismo As Single) As documentosemitidosRow
            Dim rowdocumentosemitidosRow As documentosemitidosRow = CType(Me.NewRow,documentosemitidosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, fecha, fecha_count, idoperacion, tipodocumento, tipodocumento_codigo, cliente, cliente_id, dui, nit, direccion, depto, depto_codigo, municipio, municipio_codigo, correo, telefono, nrc, actividad, actividad_codigo, cantidaditem, ventas_afectas, ventas_exentas, ventas_nosujetsa, ivaretenido, iva, renta, totalapagar, vuelto, vendedor, caja, fp_efectivo, fp_cheque, fp_cheque_ref, fp_tarjeta, fp_tarjeta_ref, fp_transferencia, fp_transferencia_ref, fp_otros, fp_otros_ref, codigogeneracion, numerodecontrol, sello, modelodefacturacion, tipotransmision, fechayhorageneracion, emisor_codigo, valorenletras, condiciondelaoperacion, qr, estado, json_enviado, json_respuesta, json_anulado, documentorelacionado, desde, para, metodo, recintofiscal, recintofiscal_codigo, seguro, flete, pais, pais_codigo, tri_turismo}
            rowdocumentosemitidosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdocumentosemitidosRow)
            Return rowdocumentosemitidosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As documentosemitidosRow
            Return CType(Me.Rows.Find(New Object() {id}),documentosemitidosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As documentosemitidosDataTable = CType(MyBase.Clone,documentosemitidosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New documentosemitidosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnfecha = MyBase.Columns("fecha")
            Me.columnfecha_count = MyBase.Columns("fecha_count")
            Me.columnidoperacion = MyBase.Columns("idoperacion")
            Me.columntipodocumento = MyBase.Columns("tipodocumento")
            Me.columntipodocumento_codigo = MyBase.Columns("tipodocumento_codigo")
            Me.columncliente = MyBase.Columns("cliente")
            Me.columncliente_id = MyBase.Columns("cliente_id")
            Me.columndui = MyBase.Columns("dui")
            Me.columnnit = MyBase.Columns("nit")
            Me.columndireccion = MyBase.Columns("direccion")
            Me.columndepto = MyBase.Columns("depto")
            Me.columndepto_codigo = MyBase.Columns("depto_codigo")
            Me.columnmunicipio = MyBase.Columns("municipio")
            Me.columnmunicipio_codigo = MyBase.Columns("municipio_codigo")
            Me.columncorreo = MyBase.Columns("correo")
            Me.columntelefono = MyBase.Columns("telefono")
            Me.columnnrc = MyBase.Columns("nrc")
            Me.columnactividad = MyBase.Columns("actividad")
            Me.columnactividad_codigo = MyBase.Columns("actividad_codigo")
            Me.columncantidaditem = MyBase.Columns("cantidaditem")
            Me.columnventas_afectas = MyBase.Columns("ventas_afectas")
            Me.columnventas_exentas = MyBase.Columns("ventas_exentas")
            Me.columnventas_nosujetsa = MyBase.Columns("ventas_nosujetsa")
            Me.columnivaretenido = MyBase.Columns("ivaretenido")
            Me.columniva = MyBase.Columns("iva")
            Me.columnrenta = MyBase.Columns("renta")
            Me.columntotalapagar = MyBase.Columns("totalapagar")
            Me.columnvuelto = MyBase.Columns("vuelto")
            Me.columnvendedor = MyBase.Columns("vendedor")
            Me.columncaja = MyBase.Columns("caja")
            Me.columnfp_efectivo = MyBase.Columns("fp_efectivo")
            Me.columnfp_cheque = MyBase.Columns("fp_cheque")
            Me.columnfp_cheque_ref = MyBase.Columns("fp_cheque_ref")
            Me.columnfp_tarjeta = MyBase.Columns("fp_tarjeta")
            Me.columnfp_tarjeta_ref = MyBase.Columns("fp_tarjeta_ref")
            Me.columnfp_transferencia = MyBase.Columns("fp_transferencia")
            Me.columnfp_transferencia_ref = MyBase.Columns("fp_transferencia_ref")
            Me.columnfp_otros = MyBase.Columns("fp_otros")
            Me.columnfp_otros_ref = MyBase.Columns("fp_otros_ref")
            Me.columncodigogeneracion = MyBase.Columns("codigogeneracion")
            Me.columnnumerodecontrol = MyBase.Columns("numerodecontrol")
            Me.columnsello = MyBase.Columns("sello")
            Me.columnmodelodefacturacion = MyBase.Columns("modelodefacturacion")
            Me.columntipotransmision = MyBase.Columns("tipotransmision")
            Me.columnfechayhorageneracion = MyBase.Columns("fechayhorageneracion")
            Me.columnemisor_codigo = MyBase.Columns("emisor_codigo")
            Me.columnvalorenletras = MyBase.Columns("valorenletras")
            Me.columncondiciondelaoperacion = MyBase.Columns("condiciondelaoperacion")
            Me.columnqr = MyBase.Columns("qr")
            Me.columnestado = MyBase.Columns("estado")
            Me.columnjson_enviado = MyBase.Columns("json_enviado")
            Me.columnjson_respuesta = MyBase.Columns("json_respuesta")
            Me.columnjson_anulado = MyBase.Columns("json_anulado")
            Me.columndocumentorelacionado = MyBase.Columns("documentorelacionado")
            Me.columndesde = MyBase.Columns("desde")
            Me.columnpara = MyBase.Columns("para")
            Me.columnmetodo = MyBase.Columns("metodo")
            Me.columnrecintofiscal = MyBase.Columns("recintofiscal")
            Me.columnrecintofiscal_codigo = MyBase.Columns("recintofiscal_codigo")
            Me.columnseguro = MyBase.Columns("seguro")
            Me.columnflete = MyBase.Columns("flete")
            Me.columnpais = MyBase.Columns("pais")
            Me.columnpais_codigo = MyBase.Columns("pais_codigo")
            Me.columntri_turismo = MyBase.Columns("tri_turismo")
        End Sub
        
    End Class
    
End Class
