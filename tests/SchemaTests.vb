Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports DTE_Pro

''' <summary>
''' The shipped dump (src/lubricantes_obvevia.sql) through the program's own "create base" code,
''' the connection-file rules of conexion, and the balance objects the main window creates at start.
''' </summary>
Public Class SchemaTests

    Private Shared Function Llamar(obj As Object, metodo As String, ParamArray args() As Object) As Object
        Try
            Return obj.GetType().GetMethod(metodo, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(obj, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    Private Shared Function Consultar(cadena As String, texto As String) As DataTable
        Dim dt As New DataTable()
        Using da As New MySqlDataAdapter(texto, cadena)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    <Fact>
    Public Sub CrearBase_CargaElVolcadoConLasFilasQueLeeElInicio()
        PruebaBase.Preparar()
        Const nombre As String = "dtepro_crearbase"
        Dim cadena As String = PruebaBase.Servidor & "database=" & nombre & ";"
        PruebaBase.Ejecutar("DROP DATABASE IF EXISTS " & nombre)
        Dim f As New f_nuevaconexion()
        Try
            ' The same three steps as f_nuevaconexion.CrearBaseEImportar, on the connection typed in the form.
            f.txtserver.Text = "127.0.0.1" : f.txtport.Text = "3306" : f.txtuser.Text = "dtepro" : f.txtpassword.Text = "dtepro" : f.txtdatabase.Text = nombre
            Llamar(f, "CrearBaseDeDatos", Llamar(f, "ObtenerCadenaServidor"), nombre)
            Dim volcado As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lubricantes_obvevia.sql"), System.Text.Encoding.UTF8)
            Llamar(f, "EjecutarScriptSql", Llamar(f, "ObtenerCadenaConBD"), CStr(Llamar(f, "AdaptarScriptSql", volcado, nombre)))

            ' datosgenerales: one row, read by position in f_menu.datosgenerales.
            Dim dg As DataTable = Consultar(cadena, "Select * from datosgenerales")
            Assert.Equal(1, dg.Rows.Count)
            For Each i In {1, 2, 3, 4, 5, 6, 7, 9, 11, 12, 13, 14, 15, 19, 20, 21, 23, 24, 25}
                Assert.IsType(Of String)(dg.Rows(0)(i))
            Next
            Assert.Equal("00", dg.Rows(0)(20))
            Assert.Equal("dtepro-token-local", dg.Rows(0)(21))
            Assert.Equal("clavelocal123", dg.Rows(0)(24))
            Using ms As New MemoryStream(CType(dg.Rows(0)("logo"), Byte()))
                Using img As Image = Image.FromStream(ms)
                    Assert.True(img.Width > 0)
                End Using
            End Using

            ' configuraciones ids 1 to 11 are the lowest ids (read by position); restaurant mode off.
            Dim conf As DataTable = Consultar(cadena, "SELECT id, descripcion, valor FROM configuraciones ORDER BY id")
            Assert.Equal(Enumerable.Range(1, 11), conf.Rows.Cast(Of DataRow).Select(Function(r) CInt(r("id"))))
            Assert.Equal("no", conf.Rows(6)(2))

            Assert.Equal("localhost", Consultar(cadena, "SELECT * FROM correo LIMIT 1").Rows(0)(1))
            Assert.Equal("PDF", Consultar(cadena, "SELECT * FROM productos_linea ORDER BY descripcion").Rows(0)("print_comanda"))
            Assert.Equal(1, Consultar(cadena, "SELECT * FROM sucursales WHERE nombre = 'SUC1' AND cod_establecimiento = 'M001'").Rows.Count)
            Assert.Equal(1, Consultar(cadena, "SELECT * FROM usuarios WHERE usuario = 'admin' AND rol = 'ADMINISTRADOR' AND sucursal = 'SUC1'").Rows.Count)
            Assert.Equal(3, Consultar(cadena, "SELECT * FROM correlativos WHERE descripcion IN ('abonos','cotizacion','operacion')").Rows.Count)
            Assert.Equal({"01", "03", "05", "11", "14"}, Consultar(cadena, "SELECT codigo FROM `cat-002` WHERE uso = 'x' ORDER BY codigo").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Finally
            f.Dispose()
            PruebaBase.Ejecutar("DROP DATABASE IF EXISTS " & nombre)
        End Try
    End Sub

    <Fact>
    Public Sub ArchivoDeConexion_SaltaComentariosYUneLineas_LlegaALaBase()
        PruebaBase.Preparar()
        Dim ruta As String = Path.Combine(Path.GetTempPath(), "conexion_en_lineas.txt")
        File.WriteAllLines(ruta, {"# Conexion local", "server=127.0.0.1;", "  port=3306;", "", "; usuario del programa", "user id=dtepro;", "password=dtepro;", "database=" & PruebaBase.Base & ";"}, System.Text.Encoding.UTF8)
        Dim cadena As String = CStr(Llamar(New conexion(), "LeerArchivoConexionPorLineas", ruta))

        Assert.Equal("server=127.0.0.1;port=3306;user id=dtepro;password=dtepro;database=" & PruebaBase.Base & ";", cadena)
        Assert.Equal(1, Consultar(cadena, "Select * from datosgenerales").Rows.Count)
    End Sub

    <Fact>
    Public Sub InicioDelMenu_CreaLosObjetosDeSaldo_YElSaldoSeRecalcula()
        PruebaBase.Preparar()
        Using f As New f_menu()
            Llamar(f, "verificar_y_crear_tabla_productos_familia")
            Llamar(f, "verificar_y_crear_objetos_saldo")
        End Using
        Assert.Equal(2, PruebaBase.Sql("SELECT ROUTINE_NAME FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = DATABASE() AND ROUTINE_NAME LIKE 'sp_recalcular_saldo%'").Rows.Count)
        Assert.Equal(6, PruebaBase.Sql("SELECT TRIGGER_NAME FROM information_schema.TRIGGERS WHERE TRIGGER_SCHEMA = DATABASE() AND TRIGGER_NAME LIKE 'trg_%_saldo'").Rows.Count)
        Assert.Equal(1, PruebaBase.Sql("SHOW TABLES LIKE 'productos_familia'").Rows.Count)

        ' A sale of 100 with 40 in cash leaves 60 owed; a payment of 25 leaves 35; a document with
        ' no client (cliente_id '') still inserts.
        PruebaBase.Ejecutar("INSERT INTO clientes (nombre, tipo) VALUES ('CLIENTE SALDO', 'CLIENTE')")
        Dim id As String = PruebaBase.Sql("SELECT MAX(id) FROM clientes").Rows(0)(0).ToString()
        Try
            PruebaBase.Ejecutar("INSERT INTO documentosemitidos (tipodocumento_codigo, cliente_id, totalapagar, fp_efectivo, estado, codigogeneracion) VALUES ('01', '" & id & "', 100, 40, 'PROCESADO', 'PRUEBA-SALDO')")
            PruebaBase.Ejecutar("INSERT INTO documentosemitidos (tipodocumento_codigo, cliente_id, totalapagar, codigogeneracion) VALUES ('01', '', 10, 'PRUEBA-SALDO')")
            Assert.Equal(60.0F, CSng(PruebaBase.Sql("SELECT saldo FROM clientes WHERE id = " & id).Rows(0)(0)))
            PruebaBase.Ejecutar("INSERT INTO abonos (tipo, idcliente, abono) VALUES ('CXC', " & id & ", 25)")
            Assert.Equal(35.0F, CSng(PruebaBase.Sql("SELECT saldo FROM clientes WHERE id = " & id).Rows(0)(0)))
        Finally
            PruebaBase.Ejecutar("DELETE FROM abonos WHERE idcliente = " & id)
            PruebaBase.Ejecutar("DELETE FROM documentosemitidos WHERE codigogeneracion = 'PRUEBA-SALDO'")
            PruebaBase.Ejecutar("DELETE FROM clientes WHERE id = " & id)
        End Try
    End Sub

End Class
