Option Strict Off
Option Explicit On

Partial Public Class dteproDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class documentosemitidosRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property correo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.correoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'correo' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.correoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property telefono() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.telefonoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'telefono' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.telefonoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nrc() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.nrcColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nrc' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.nrcColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property actividad() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.actividadColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'actividad' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.actividadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property actividad_codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.actividad_codigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'actividad_codigo' de la tabla 'documentosemitidos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.actividad_codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cantidaditem() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.cantidaditemColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cantidaditem' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.cantidaditemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ventas_afectas() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.ventas_afectasColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ventas_afectas' de la tabla 'documentosemitidos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.ventas_afectasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ventas_exentas() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.ventas_exentasColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ventas_exentas' de la tabla 'documentosemitidos' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.ventas_exentasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ventas_nosujetsa() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.ventas_nosujetsaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ventas_nosujetsa' de la tabla 'documentosemitidos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.ventas_nosujetsaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ivaretenido() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.ivaretenidoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ivaretenido' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.ivaretenidoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property iva() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.ivaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'iva' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.ivaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property renta() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.rentaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'renta' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.rentaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property totalapagar() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.totalapagarColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'totalapagar' de la tabla 'documentosemitidos' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.totalapagarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vuelto() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.vueltoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vuelto' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.vueltoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property vendedor() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.vendedorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'vendedor' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.vendedorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property caja() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.cajaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'caja' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.cajaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_efectivo() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_efectivoColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_efectivo' de la tabla 'documentosemitidos' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_efectivoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_cheque() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_chequeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_cheque' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_chequeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_cheque_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_cheque_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_cheque_ref' de la tabla 'documentosemitidos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_cheque_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_tarjeta() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_tarjetaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_tarjeta' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_tarjetaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_tarjeta_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_tarjeta_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_tarjeta_ref' de la tabla 'documentosemitidos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_tarjeta_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_transferencia() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_transferenciaColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_transferencia' de la tabla 'documentosemitidos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_transferenciaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_transferencia_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_transferencia_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_transferencia_ref' de la tabla 'documentosemitidos' es"& _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_transferencia_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_otros() As Single
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_otrosColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_otros' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_otrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fp_otros_ref() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fp_otros_refColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fp_otros_ref' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fp_otros_refColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property codigogeneracion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.codigogeneracionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'codigogeneracion' de la tabla 'documentosemitidos' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.codigogeneracionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property numerodecontrol() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.numerodecontrolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'numerodecontrol' de la tabla 'documentosemitidos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.numerodecontrolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property sello() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.selloColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'sello' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.selloColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property modelodefacturacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.modelodefacturacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'modelodefacturacion' de la tabla 'documentosemitidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.modelodefacturacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property tipotransmision() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.tipotransmisionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'tipotransmision' de la tabla 'documentosemitidos' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.tipotransmisionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property fechayhorageneracion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.fechayhorageneracionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'fechayhorageneracion' de la tabla 'documentosemitidos' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.fechayhorageneracionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property emisor_codigo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.emisor_codigoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'emisor_codigo' de la tabla 'documentosemitidos' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.emisor_codigoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property valorenletras() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.valorenletrasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'valorenletras' de la tabla 'documentosemitidos' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.valorenletrasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property condiciondelaoperacion() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.condiciondelaoperacionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'condiciondelaoperacion' de la tabla 'documentosemitidos' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.condiciondelaoperacionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property qr() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.qrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'qr' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.qrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property estado() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.estadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'estado' de la tabla 'documentosemitidos' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.estadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property json_enviado() As String
            Get
                Try 
                    Return CType(Me(Me.tabledocumentosemitidos.json_enviadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'json_enviado' de la tabla 'documentosemitidos' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledocumentosemitidos.json_enviadoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
