Partial Public Class dteproDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class datosgeneralesDataTable
        Inherits Global.System.Data.TypedTableBase(Of datosgeneralesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property municipio_codigoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmunicipio_codigo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property municipioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmunicipio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property correoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncorreo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombresucursalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombresucursal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property propinaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpropina
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encabezadoreportesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnencabezadoreportes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property direccionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndireccion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ambienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnambiente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property fechatokenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfechatoken
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clave_publicaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclave_publica
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clave_privadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclave_privada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property clave_apiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnclave_api
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rep_diaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_dia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rep_mesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_mes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property rep_anoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrep_ano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property logoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlogo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property qrimagenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnqrimagen
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property encabezadoreportes2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnencabezadoreportes2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nombrecomercialamostrarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnombrecomercialamostrar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property subtituloColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsubtitulo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property pieticketColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpieticket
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As datosgeneralesRow
            Get
                Return CType(Me.Rows(index),datosgeneralesRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AdddatosgeneralesRow(ByVal row As datosgeneralesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AdddatosgeneralesRow(ByVal nombre As String, ByVal nombrecomercial As String, ByVal dui As String, ByVal nit As String, ByVal nrc As String, ByVal telefono As String, ByVal actividad_codigo As String, ByVal actividad As String, ByVal tipoestablecimiento_codigo As String, ByVal tipoestablecimiento As String, ByVal departamento_codigo As String, ByVal departamento As String, ByVal municipio_codigo As String, ByVal municipio As String, ByVal correo As String, ByVal nombresucursal As String, ByVal propina As Integer, ByVal encabezadoreportes As String, ByVal direccion As String, ByVal ambiente As String, ByVal token As String, ByVal fechatoken As String, ByVal clave_publica As String, ByVal clave_privada As String, ByVal clave_api As String, ByVal rep_dia As String, ByVal rep_mes As String, ByVal rep_ano As String, ByVal logo() As Byte, ByVal qrimagen() As Byte, ByVal encabezadoreportes2 As String, ByVal nombrecomercialamostrar As String, ByVal subtitulo As String, ByVal pieticket As String) As datosgeneralesRow
            Dim rowdatosgeneralesRow As datosgeneralesRow = CType(Me.NewRow,datosgeneralesRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, nombre, nombrecomercial, dui, nit, nrc, telefono, actividad_codigo, actividad, tipoestablecimiento_codigo, tipoestablecimiento, departamento_codigo, departamento, municipio_codigo, municipio, correo, nombresucursal, propina, encabezadoreportes, direccion, ambiente, token, fechatoken, clave_publica, clave_privada, clave_api, rep_dia, rep_mes, rep_ano, logo, qrimagen, encabezadoreportes2, nombrecomercialamostrar, subtitulo, pieticket}
            rowdatosgeneralesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdatosgeneralesRow)
            Return rowdatosgeneralesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid(ByVal id As Integer) As datosgeneralesRow
            Return CType(Me.Rows.Find(New Object() {id}),datosgeneralesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As datosgeneralesDataTable = CType(MyBase.Clone,datosgeneralesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New datosgeneralesDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnnombre = MyBase.Columns("nombre")
            Me.columnnombrecomercial = MyBase.Columns("nombrecomercial")
            Me.columndui = MyBase.Columns("dui")
            Me.columnnit = MyBase.Columns("nit")
            Me.columnnrc = MyBase.Columns("nrc")
            Me.columntelefono = MyBase.Columns("telefono")
            Me.columnactividad_codigo = MyBase.Columns("actividad_codigo")
            Me.columnactividad = MyBase.Columns("actividad")
            Me.columntipoestablecimiento_codigo = MyBase.Columns("tipoestablecimiento_codigo")
            Me.columntipoestablecimiento = MyBase.Columns("tipoestablecimiento")
            Me.columndepartamento_codigo = MyBase.Columns("departamento_codigo")
            Me.columndepartamento = MyBase.Columns("departamento")
            Me.columnmunicipio_codigo = MyBase.Columns("municipio_codigo")
            Me.columnmunicipio = MyBase.Columns("municipio")
            Me.columncorreo = MyBase.Columns("correo")
            Me.columnnombresucursal = MyBase.Columns("nombresucursal")
            Me.columnpropina = MyBase.Columns("propina")
            Me.columnencabezadoreportes = MyBase.Columns("encabezadoreportes")
            Me.columndireccion = MyBase.Columns("direccion")
            Me.columnambiente = MyBase.Columns("ambiente")
            Me.columntoken = MyBase.Columns("token")
            Me.columnfechatoken = MyBase.Columns("fechatoken")
            Me.columnclave_publica = MyBase.Columns("clave_publica")
            Me.columnclave_privada = MyBase.Columns("clave_privada")
            Me.columnclave_api = MyBase.Columns("clave_api")
            Me.columnrep_dia = MyBase.Columns("rep_dia")
            Me.columnrep_mes = MyBase.Columns("rep_mes")
            Me.columnrep_ano = MyBase.Columns("rep_ano")
            Me.columnlogo = MyBase.Columns("logo")
            Me.columnqrimagen = MyBase.Columns("qrimagen")
            Me.columnencabezadoreportes2 = MyBase.Columns("encabezadoreportes2")
            Me.columnnombrecomercialamostrar = MyBase.Columns("nombrecomercialamostrar")
            Me.columnsubtitulo = MyBase.Columns("subtitulo")
            Me.columnpieticket = MyBase.Columns("pieticket")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnnombre = New Global.System.Data.DataColumn("nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombre)
            Me.columnnombrecomercial = New Global.System.Data.DataColumn("nombrecomercial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombrecomercial)
            Me.columndui = New Global.System.Data.DataColumn("dui", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndui)
            Me.columnnit = New Global.System.Data.DataColumn("nit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnit)
            Me.columnnrc = New Global.System.Data.DataColumn("nrc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnrc)
            Me.columntelefono = New Global.System.Data.DataColumn("telefono", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntelefono)
            Me.columnactividad_codigo = New Global.System.Data.DataColumn("actividad_codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactividad_codigo)
            Me.columnactividad = New Global.System.Data.DataColumn("actividad", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnactividad)
            Me.columntipoestablecimiento_codigo = New Global.System.Data.DataColumn("tipoestablecimiento_codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoestablecimiento_codigo)
            Me.columntipoestablecimiento = New Global.System.Data.DataColumn("tipoestablecimiento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntipoestablecimiento)
            Me.columndepartamento_codigo = New Global.System.Data.DataColumn("departamento_codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepartamento_codigo)
            Me.columndepartamento = New Global.System.Data.DataColumn("departamento", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndepartamento)
            Me.columnmunicipio_codigo = New Global.System.Data.DataColumn("municipio_codigo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmunicipio_codigo)
            Me.columnmunicipio = New Global.System.Data.DataColumn("municipio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmunicipio)
            Me.columncorreo = New Global.System.Data.DataColumn("correo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncorreo)
            Me.columnnombresucursal = New Global.System.Data.DataColumn("nombresucursal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombresucursal)
            Me.columnpropina = New Global.System.Data.DataColumn("propina", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpropina)
            Me.columnencabezadoreportes = New Global.System.Data.DataColumn("encabezadoreportes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencabezadoreportes)
            Me.columndireccion = New Global.System.Data.DataColumn("direccion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndireccion)
            Me.columnambiente = New Global.System.Data.DataColumn("ambiente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnambiente)
            Me.columntoken = New Global.System.Data.DataColumn("token", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntoken)
            Me.columnfechatoken = New Global.System.Data.DataColumn("fechatoken", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfechatoken)
            Me.columnclave_publica = New Global.System.Data.DataColumn("clave_publica", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclave_publica)
            Me.columnclave_privada = New Global.System.Data.DataColumn("clave_privada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclave_privada)
            Me.columnclave_api = New Global.System.Data.DataColumn("clave_api", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnclave_api)
            Me.columnrep_dia = New Global.System.Data.DataColumn("rep_dia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_dia)
            Me.columnrep_mes = New Global.System.Data.DataColumn("rep_mes", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_mes)
            Me.columnrep_ano = New Global.System.Data.DataColumn("rep_ano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrep_ano)
            Me.columnlogo = New Global.System.Data.DataColumn("logo", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlogo)
            Me.columnqrimagen = New Global.System.Data.DataColumn("qrimagen", GetType(Byte()), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnqrimagen)
            Me.columnencabezadoreportes2 = New Global.System.Data.DataColumn("encabezadoreportes2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnencabezadoreportes2)
            Me.columnnombrecomercialamostrar = New Global.System.Data.DataColumn("nombrecomercialamostrar", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnombrecomercialamostrar)
            Me.columnsubtitulo = New Global.System.Data.DataColumn("subtitulo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsubtitulo)
            Me.columnpieticket = New Global.System.Data.DataColumn("pieticket", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpieticket)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid}, true))
            Me.columnid.AutoIncrement = true
            Me.columnid.AutoIncrementSeed = -1
            Me.columnid.AutoIncrementStep = -1
            Me.columnid.AllowDBNull = false
            Me.columnid.Unique = true
            Me.columnnombre.AllowDBNull = false
            Me.columnnombre.MaxLength = 250
            Me.columnnombrecomercial.AllowDBNull = false
            Me.columnnombrecomercial.MaxLength = 250
            Me.columndui.AllowDBNull = false
            Me.columndui.MaxLength = 250
            Me.columnnit.AllowDBNull = false
            Me.columnnit.MaxLength = 250
            Me.columnnrc.AllowDBNull = false
            Me.columnnrc.MaxLength = 250
            Me.columntelefono.AllowDBNull = false
            Me.columntelefono.MaxLength = 250
            Me.columnactividad_codigo.AllowDBNull = false
            Me.columnactividad_codigo.MaxLength = 250
            Me.columnactividad.AllowDBNull = false
            Me.columnactividad.MaxLength = 250
            Me.columntipoestablecimiento_codigo.AllowDBNull = false
            Me.columntipoestablecimiento_codigo.MaxLength = 250
            Me.columntipoestablecimiento.AllowDBNull = false
            Me.columntipoestablecimiento.MaxLength = 250
            Me.columndepartamento_codigo.AllowDBNull = false
            Me.columndepartamento_codigo.MaxLength = 250
            Me.columndepartamento.AllowDBNull = false
            Me.columndepartamento.MaxLength = 250
            Me.columnmunicipio_codigo.AllowDBNull = false
            Me.columnmunicipio_codigo.MaxLength = 250
            Me.columnmunicipio.AllowDBNull = false
            Me.columnmunicipio.MaxLength = 250
            Me.columncorreo.AllowDBNull = false
            Me.columncorreo.MaxLength = 250
            Me.columnnombresucursal.AllowDBNull = false
            Me.columnnombresucursal.MaxLength = 250
            Me.columnpropina.AllowDBNull = false
            Me.columnencabezadoreportes.AllowDBNull = false
            Me.columnencabezadoreportes.MaxLength = 250
            Me.columndireccion.AllowDBNull = false
            Me.columndireccion.MaxLength = 300
            Me.columnambiente.AllowDBNull = false
            Me.columnambiente.MaxLength = 100
            Me.columntoken.AllowDBNull = false
            Me.columntoken.MaxLength = 65535
            Me.columnfechatoken.AllowDBNull = false
            Me.columnfechatoken.MaxLength = 65535
            Me.columnclave_publica.AllowDBNull = false
            Me.columnclave_publica.MaxLength = 65535
            Me.columnclave_privada.AllowDBNull = false
            Me.columnclave_privada.MaxLength = 65535
            Me.columnclave_api.AllowDBNull = false
            Me.columnclave_api.MaxLength = 65535
            Me.columnrep_dia.AllowDBNull = false
            Me.columnrep_dia.MaxLength = 250
            Me.columnrep_mes.AllowDBNull = false
            Me.columnrep_mes.MaxLength = 250
            Me.columnrep_ano.AllowDBNull = false
            Me.columnrep_ano.MaxLength = 250
            Me.columnlogo.AllowDBNull = false
            Me.columnqrimagen.AllowDBNull = false
            Me.columnencabezadoreportes2.AllowDBNull = false
            Me.columnencabezadoreportes2.MaxLength = 65535
            Me.columnnombrecomercialamostrar.AllowDBNull = false
            Me.columnnombrecomercialamostrar.MaxLength = 65535
            Me.columnsubtitulo.MaxLength = 65535
            Me.columnpieticket.MaxLength = 65535
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewdatosgeneralesRow() As datosgeneralesRow
            Return CType(Me.NewRow,datosgeneralesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New datosgeneralesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(datosgeneralesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent datosgeneralesRowChanged(Me, New datosgeneralesRowChangeEvent(CType(e.Row,datosgeneralesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent datosgeneralesRowChanging(Me, New datosgeneralesRowChangeEvent(CType(e.Row,datosgeneralesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent datosgeneralesRowDeleted(Me, New datosgeneralesRowChangeEvent(CType(e.Row,datosgeneralesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent datosgeneralesRowDeleting(Me, New datosgeneralesRowChangeEvent(CType(e.Row,datosgeneralesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovedatosgeneralesRow(ByVal row As datosgeneralesRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
