' Holds part of the main menu form: menu handlers that open other forms, routines that move
' product and stock data between grids, a text file and the database, and start-up checks that
' build missing database objects. actualizarexistencia and Button1_Click both walk the product
' codes in the dactualizarproductos grid. Button1_Click nets each product's kardex quantities per
' branch into the productos table. datosgenerales copies the first configuration row into the
' form's issuer fields. verificar_y_crear_objetos_saldo installs a client-balance procedure and
' the triggers that call it, then recalculates every balance once.
Imports System.IO

Partial Public Class f_menu
    Inherits System.Windows.Forms.Form

    Sub actualizarexistencia()
        ' GetDirectoryName yields C:\dte here, so the folder check below creates that folder when
        ' it is missing; AppendText then creates the file or adds to its end, so codes from
        ' earlier runs are kept.
        Dim nombreArchivo As String = "C:\dte\actualizarexistencias.txt"
        Dim carpeta As String = Path.GetDirectoryName(nombreArchivo)
        If carpeta <> "" AndAlso Not Directory.Exists(carpeta) Then
            Directory.CreateDirectory(carpeta)
        End If
        Using escritor As StreamWriter = File.AppendText(nombreArchivo)
            For Each fila As DataGridViewRow In dactualizarproductos.Rows
                If Not fila.IsNewRow Then

                    ' Leer solo la primera columna (columna 0)
                    Dim valorCelda1 As String = Convert.ToString(fila.Cells(0).Value).Trim()

                    ' Verificar si la celda tiene algún valor
                    If Not String.IsNullOrEmpty(valorCelda1) Then
                        ' Escribir en el archivo
                        escritor.WriteLine(valorCelda1)
                    End If

                End If
            Next
        End Using
    End Sub

    ''' <summary>
    ''' These handlers call Show on each form's default instance, so the form opens modelessly and a
    ''' second click reuses the same instance instead of creating a new one.
    ''' </summary>
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        f_registrohumano.Show()
    End Sub

    Private Sub EMIToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMIToolStripMenuItem.Click
        f_caja_selector.Show()
    End Sub

    Private Sub bproductos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bproductos.Click
    End Sub

    Private Sub AdministradorDeDTEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdministradorDeDTEToolStripMenuItem.Click
        f_administradordte.Show()
    End Sub

    Private Sub AdministradorDeCajasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdministradorDeCajasToolStripMenuItem.Click
        f_rcaja.Show()
    End Sub

    Private Sub IngresoDeGastosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IngresoDeGastosToolStripMenuItem.Click
        f_gastos.Show()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The pe values are declared as String, so each Single difference assigned below is
        ' converted to text before it is concatenated into the UPDATE statement.
        Dim pe1 As String = 0
        Dim pe10 As String
        Dim pe2 As String = 0
        Dim pe3 As String = 0
        Dim pe4 As String = 0
        Dim pe5 As String = 0
        Dim pe6 As String = 0
        Dim pe7 As String = 0
        Dim pe8 As String = 0
        Dim pe9 As String = 0
        pe10 = 0
        Dim cProducto As String = 0
        For Each fila As DataGridViewRow In Me.dactualizarproductos.Rows
            ' The e (received at a branch) and a (sent from a branch) totals are declared inside
            ' the loop, so every product starts again from zero.
            Dim e1 As Single = 0
            Dim e2 As Single = 0
            Dim e3 As Single = 0
            Dim e4 As Single = 0
            Dim e5 As Single = 0
            Dim e6 As Single = 0
            Dim e7 As Single = 0
            Dim e8 As Single = 0
            Dim e9 As Single = 0
            Dim e10 As Single = 0
            Dim a1 As Single = 0
            Dim a2 As Single = 0
            Dim a3 As Single = 0
            Dim a4 As Single = 0
            Dim a5 As Single = 0
            Dim a6 As Single = 0
            Dim a7 As Single = 0
            Dim a8 As Single = 0
            Dim a9 As Single = 0
            Dim a10 As Single = 0
            cProducto = fila.Cells(0).Value

            ' AND binds tighter than OR, so this matches rows of this code whose desde is
            ' non-empty, or whose para is non-empty; rows with both empty are left out.
            Me.dconsulta.DataSource = Me.data.consultar("Select * from kardex where codigo = '" & Replace(cProducto, "'", "''") & "' and desde <> '' or codigo = '" & Replace(cProducto, "'", "''") & "' and para <> ''")

            If Me.dconsulta.Rows.Count > 0 Then
                For Each fila2 As DataGridViewRow In Me.dconsulta.Rows
                    ' Column 13 is read as the source branch and column 14 as the destination
                    ' branch; cell 6 holds the quantity added to their totals.
                    Dim desde As String = fila2.Cells(13).Value
                    Dim sucursal As String = fila2.Cells(14).Value
                    ' Only the texts SUC1 to SUC10 are counted; any other branch value, including
                    ' an empty one, adds nothing to either side.
                    Select Case sucursal
                        Case "SUC1"
                            e1 = e1 + fila2.Cells(6).Value
                        Case "SUC2"
                            e2 = e2 + fila2.Cells(6).Value
                        Case "SUC3"
                            e3 = e3 + fila2.Cells(6).Value
                        Case "SUC4"
                            e4 = e4 + fila2.Cells(6).Value
                        Case "SUC5"
                            e5 = e5 + fila2.Cells(6).Value
                        Case "SUC6"
                            e6 = e6 + fila2.Cells(6).Value
                        Case "SUC7"
                            e7 = e7 + fila2.Cells(6).Value
                        Case "SUC8"
                            e8 = e8 + fila2.Cells(6).Value
                        Case "SUC9"
                            e9 = e9 + fila2.Cells(6).Value
                        Case "SUC10"
                            e10 = e10 + fila2.Cells(6).Value
                    End Select
                    Select Case desde
                        Case "SUC1"
                            a1 = a1 + fila2.Cells(6).Value
                        Case "SUC2"
                            a2 = a2 + fila2.Cells(6).Value
                        Case "SUC3"
                            a3 = a3 + fila2.Cells(6).Value
                        Case "SUC4"
                            a4 = a4 + fila2.Cells(6).Value
                        Case "SUC5"
                            a5 = a5 + fila2.Cells(6).Value
                        Case "SUC6"
                            a6 = a6 + fila2.Cells(6).Value
                        Case "SUC7"
                            a7 = a7 + fila2.Cells(6).Value
                        Case "SUC8"
                            a8 = a8 + fila2.Cells(6).Value
                        Case "SUC9"
                            a9 = a9 + fila2.Cells(6).Value
                        Case "SUC10"
                            a10 = a10 + fila2.Cells(6).Value
                    End Select
                Next
                ' Net stock per branch is received minus sent. For example, one row with branch
                ' SUC2, desde SUC1 and quantity 5 gives pe2 = 5 and pe1 = -5, while the other
                ' eight branches stay at 0.
                pe1 = e1 - a1
                pe2 = e2 - a2
                pe3 = e3 - a3
                pe4 = e4 - a4
                pe5 = e5 - a5
                pe6 = e6 - a6
                pe7 = e7 - a7
                pe8 = e8 - a8
                pe9 = e9 - a9
                pe10 = e10 - a10
                ' The update runs only when kardex returned rows, so a product without movements
                ' keeps its current e1 to e10 values.
                Me.data.ejecutarcomandoOledb("Update productos set e1 = '" & pe1 & "', e2 = '" & pe2 & "', e3 = '" & pe3 & "', e4 = '" & pe4 & "', e5 = '" & pe5 & "', e6 = '" & pe6 & "', e7 = '" & pe7 & "', e8 = '" & pe8 & "', e9 = '" & pe9 & "', e10 = '" & pe10 & "' where codigo = '" & Replace(cProducto, "'", "''") & "'")
            End If
        Next
    End Sub

    Sub datosgenerales()
        ' Only row 0 of datosgenerales is read, so the table is expected to hold at least one row.
        ' Columns are taken by fixed index, except pieticket, which is looked up by name.
        Me.dconsulta.DataSource = Me.data.consultar("Select * from datosgenerales")
        Me.emisor_legal = Me.dconsulta.Rows(0).Cells(1).Value
        Me.emisor_nombrecomercial = Me.dconsulta.Rows(0).Cells(2).Value
        Me.emisor_dui = Me.dconsulta.Rows(0).Cells(3).Value
        Me.emisor_nit = Me.dconsulta.Rows(0).Cells(4).Value
        Me.emisor_nrc = Me.dconsulta.Rows(0).Cells(5).Value
        Me.emisor_telefono = Me.dconsulta.Rows(0).Cells(6).Value
        Me.emisor_activadad_codigo = Me.dconsulta.Rows(0).Cells(7).Value
        Me.emisor_actividad = Me.dconsulta.Rows(0).Cells(8).Value.ToString
        Me.emisor_tipoestablecimiento_codigo = Me.dconsulta.Rows(0).Cells(9).Value
        Me.emisor_departamento_codigo = Me.dconsulta.Rows(0).Cells(11).Value
        Me.emisor_departamento = Me.dconsulta.Rows(0).Cells(12).Value
        Me.emisor_municipio_codigo = Me.dconsulta.Rows(0).Cells(13).Value
        Me.emisor_municipio = Me.dconsulta.Rows(0).Cells(14).Value
        Me.emisor_direccion = Me.dconsulta.Rows(0).Cells(19).Value
        Me.emisor_correo = Me.dconsulta.Rows(0).Cells(15).Value
        Me.ambiente = Me.dconsulta.Rows(0).Cells(20).Value
        Me.token = Me.dconsulta.Rows(0).Cells(21).Value
        Me.clave_publica = Me.dconsulta.Rows(0).Cells(23).Value
        Me.clave_privada = Me.dconsulta.Rows(0).Cells(24).Value
        Me.clave_api = Me.dconsulta.Rows(0).Cells(25).Value
        Me.pieticket = Me.dconsulta.Rows(0).Cells("pieticket").Value.ToString
    End Sub

    Private Sub f_menu_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub asegurar_configuracion_id(id As Integer, nombre As String, valor As String)
        ' A row is inserted only when the id is absent, so an existing setting keeps its stored
        ' description and value even if different ones are passed. Single quotes are doubled
        ' before the text goes into the SQL.
        Dim dt As DataTable = data.consultar("SELECT * FROM configuraciones WHERE id = " & id)
        If dt.Rows.Count = 0 Then
            data.ejecutarcomandoOledb("INSERT INTO configuraciones (id, descripcion, valor) VALUES (" & id & ", '" & Replace(nombre, "'", "''") & "', '" & Replace(valor, "'", "''") & "')")
        End If
    End Sub

    Private Sub verificar_y_crear_objetos_saldo()
        Try
            ' sp_recalcular_saldo_cliente is checked and created first because the second
            ' procedure and all six triggers call it. Each object is created only if absent, so
            ' calling this again does nothing, and an existing definition is never replaced.
            If Not existe_procedure("sp_recalcular_saldo_cliente") Then
                crear_procedure_sp_recalcular_saldo_cliente()
            End If

            If Not existe_procedure("sp_recalcular_saldos_todos") Then
                crear_procedure_sp_recalcular_saldos_todos()
            End If

            If Not existe_trigger("trg_doc_ai_saldo") Then
                crear_trigger_trg_doc_ai_saldo()
            End If

            If Not existe_trigger("trg_doc_au_saldo") Then
                crear_trigger_trg_doc_au_saldo()
            End If

            If Not existe_trigger("trg_doc_ad_saldo") Then
                crear_trigger_trg_doc_ad_saldo()
            End If

            If Not existe_trigger("trg_abono_ai_saldo") Then
                crear_trigger_trg_abono_ai_saldo()
            End If

            If Not existe_trigger("trg_abono_au_saldo") Then
                crear_trigger_trg_abono_au_saldo()
            End If

            If Not existe_trigger("trg_abono_ad_saldo") Then
                crear_trigger_trg_abono_ad_saldo()
            End If

            ' The full recalculation has its own empty Catch, so a failure there is ignored.
            ' Errors from the existence checks or the CREATE statements reach the outer Catch and
            ' are rethrown to the caller.
            Try
                data.ejecutarcomandoOledb("CALL sp_recalcular_saldos_todos();")
            Catch
            End Try
        Catch ex As Exception
            Throw ex
        End Try
    End Sub


    Private Function existe_procedure(nombre As String) As Boolean
        Try
            ' The search is limited to the schema of the current connection. Any query error
            ' returns False, which makes the caller try to create the procedure.
            Dim dt As DataTable = data.consultar("SELECT ROUTINE_NAME FROM information_schema.ROUTINES WHERE ROUTINE_SCHEMA = DATABASE() AND ROUTINE_TYPE = 'PROCEDURE' AND ROUTINE_NAME = '" & Replace(nombre, "'", "''") & "'")
            Return dt.Rows.Count > 0
        Catch
            Return False
        End Try
    End Function


    Private Function existe_trigger(nombre As String) As Boolean
        Try
            ' Works like existe_procedure but searches the trigger catalog. A failed query also
            ' returns False, which leads to a creation attempt.
            Dim dt As DataTable = data.consultar("SELECT TRIGGER_NAME FROM information_schema.TRIGGERS WHERE TRIGGER_SCHEMA = DATABASE() AND TRIGGER_NAME = '" & Replace(nombre, "'", "''") & "'")
            Return dt.Rows.Count > 0
        Catch
            Return False
        End Try
    End Function

    Private Sub crear_procedure_sp_recalcular_saldo_cliente()
        ' For each document, the amount pending is totalapagar minus the five payment columns. Any
        ' text that fails the number pattern, such as "1,000" or a value with spaces, counts as 0.
        ' Documents with tipodocumento_codigo 05 count negative. Documents whose estado is ANULADO
        ' in any letter case, or whose json_anulado is non-zero, are excluded.
        Dim sql As String = "CREATE PROCEDURE sp_recalcular_saldo_cliente(IN p_cliente_id INT) " &
                            "BEGIN " &
                            "DECLARE v_pendiente_docs DECIMAL(18,2) DEFAULT 0.00; " &
                            "DECLARE v_total_abonos DECIMAL(18,2) DEFAULT 0.00; " &
                            "DECLARE v_saldo DECIMAL(18,2) DEFAULT 0.00; " &
                            "SELECT COALESCE(SUM(" &
                            "((CASE WHEN COALESCE(d.totalapagar,'') REGEXP '^-?[0-9]+(\\.[0-9]+)?$' THEN CAST(d.totalapagar AS DECIMAL(18,2)) ELSE 0.00 END) - " &
                            "((CASE WHEN COALESCE(d.fp_efectivo,'') REGEXP '^-?[0-9]+(\\.[0-9]+)?$' THEN CAST(d.fp_efectivo AS DECIMAL(18,2)) ELSE 0.00 END) + " &
                            "(CASE WHEN COALESCE(d.fp_cheque,'') REGEXP '^-?[0-9]+(\\.[0-9]+)?$' THEN CAST(d.fp_cheque AS DECIMAL(18,2)) ELSE 0.00 END) + " &
                            "(CASE WHEN COALESCE(d.fp_tarjeta,'') REGEXP '^-?[0-9]+(\\.[0-9]+)?$' THEN CAST(d.fp_tarjeta AS DECIMAL(18,2)) ELSE 0.00 END) + " &
                            "(CASE WHEN COALESCE(d.fp_transferencia,'') REGEXP '^-?[0-9]+(\\.[0-9]+)?$' THEN CAST(d.fp_transferencia AS DECIMAL(18,2)) ELSE 0.00 END) + " &
                            "(CASE WHEN COALESCE(d.fp_otros,'') REGEXP '^-?[0-9]+(\\.[0-9]+)?$' THEN CAST(d.fp_otros AS DECIMAL(18,2)) ELSE 0.00 END)" &
                            ")" &
                            ")" &
                            " * (CASE WHEN d.tipodocumento_codigo = '05' OR d.tipodocumento_codigo = 5 THEN -1 ELSE 1 END)),0.00)" &
                            " INTO v_pendiente_docs " &
                            "FROM documentosemitidos d " &
                            "WHERE d.cliente_id = p_cliente_id " &
                            "AND (d.estado IS NULL OR UPPER(d.estado) <> 'ANULADO') " &
                            "AND (d.json_anulado IS NULL OR d.json_anulado = 0); " &
                            "SELECT COALESCE(SUM(CASE WHEN COALESCE(a.abono,'') REGEXP '^-?[0-9]+(\\.[0-9]+)?$' THEN CAST(a.abono AS DECIMAL(18,2)) ELSE 0.00 END),0.00)" &
                            " INTO v_total_abonos FROM abonos a WHERE a.idcliente = p_cliente_id; " &
                            "SET v_saldo = ROUND(v_pendiente_docs - v_total_abonos, 2); " &
                            "UPDATE clientes SET saldo = v_saldo WHERE id = p_cliente_id; " &
                            "END;"

        data.ejecutarcomandoOledb(sql)
    End Sub

    Private Sub crear_procedure_sp_recalcular_saldos_todos()
        ' The NOT FOUND handler sets done when the cursor runs out of rows. done is checked right
        ' after each FETCH, so the last client is not processed twice and the loop ends cleanly.
        Dim sql As String = "CREATE PROCEDURE sp_recalcular_saldos_todos() " &
                            "BEGIN " &
                            "DECLARE done INT DEFAULT 0; " &
                            "DECLARE v_id INT; " &
                            "DECLARE cur CURSOR FOR SELECT id FROM clientes; " &
                            "DECLARE CONTINUE HANDLER FOR NOT FOUND SET done = 1; " &
                            "OPEN cur; " &
                            "read_loop: LOOP " &
                            "FETCH cur INTO v_id; " &
                            "IF done = 1 THEN LEAVE read_loop; END IF; " &
                            "CALL sp_recalcular_saldo_cliente(v_id); " &
                            "END LOOP; " &
                            "CLOSE cur; " &
                            "END;"
        data.ejecutarcomandoOledb(sql)
    End Sub

    Private Sub crear_trigger_trg_doc_ai_saldo()
        ' Each document trigger runs after the row change, so the procedure sees the table already
        ' updated; rows without a cliente_id are skipped.
        data.ejecutarcomandoOledb("CREATE TRIGGER trg_doc_ai_saldo AFTER INSERT ON documentosemitidos FOR EACH ROW BEGIN IF NEW.cliente_id IS NOT NULL THEN CALL sp_recalcular_saldo_cliente(NEW.cliente_id); END IF; END;")
    End Sub

    Private Sub crear_trigger_trg_doc_au_saldo()
        ' The null-safe <=> comparison detects a change of client even to or from NULL. When a
        ' document moves to another client, both the old and the new client are recalculated.
        data.ejecutarcomandoOledb("CREATE TRIGGER trg_doc_au_saldo AFTER UPDATE ON documentosemitidos FOR EACH ROW BEGIN IF OLD.cliente_id IS NOT NULL AND NOT (OLD.cliente_id <=> NEW.cliente_id) THEN CALL sp_recalcular_saldo_cliente(OLD.cliente_id); END IF; IF NEW.cliente_id IS NOT NULL THEN CALL sp_recalcular_saldo_cliente(NEW.cliente_id); END IF; END;")
    End Sub

    Private Sub crear_trigger_trg_doc_ad_saldo()
        data.ejecutarcomandoOledb("CREATE TRIGGER trg_doc_ad_saldo AFTER DELETE ON documentosemitidos FOR EACH ROW BEGIN IF OLD.cliente_id IS NOT NULL THEN CALL sp_recalcular_saldo_cliente(OLD.cliente_id); END IF; END;")
    End Sub

    Private Sub crear_trigger_trg_abono_ai_saldo()
        data.ejecutarcomandoOledb("CREATE TRIGGER trg_abono_ai_saldo AFTER INSERT ON abonos FOR EACH ROW BEGIN IF NEW.idcliente IS NOT NULL THEN CALL sp_recalcular_saldo_cliente(NEW.idcliente); END IF; END;")
    End Sub

    Private Sub crear_trigger_trg_abono_au_saldo()
        ' Same pattern as the document update trigger, applied to abonos through its idcliente
        ' column.
        data.ejecutarcomandoOledb("CREATE TRIGGER trg_abono_au_saldo AFTER UPDATE ON abonos FOR EACH ROW BEGIN IF OLD.idcliente IS NOT NULL AND NOT (OLD.idcliente <=> NEW.idcliente) THEN CALL sp_recalcular_saldo_cliente(OLD.idcliente); END IF; IF NEW.idcliente IS NOT NULL THEN CALL sp_recalcular_saldo_cliente(NEW.idcliente); END IF; END;")
    End Sub

    Private Sub crear_trigger_trg_abono_ad_saldo()
        data.ejecutarcomandoOledb("CREATE TRIGGER trg_abono_ad_saldo AFTER DELETE ON abonos FOR EACH ROW BEGIN IF OLD.idcliente IS NOT NULL THEN CALL sp_recalcular_saldo_cliente(OLD.idcliente); END IF; END;")
    End Sub

    Private Function existe_tabla(nombre As String) As Boolean
        Try
            ' The search is limited to the current schema; any query error returns False, which
            ' leads to a creation attempt.
            Dim dt As DataTable = data.consultar("SELECT TABLE_NAME FROM information_schema.TABLES WHERE TABLE_SCHEMA = DATABASE() AND TABLE_NAME = '" & Replace(nombre, "'", "''") & "'")
            Return dt.Rows.Count > 0
        Catch ex As Exception
            Return False
        End Try
    End Function

    Private Sub crear_tabla_productos_familia()
        ' All text columns are NOT NULL with no default, so every insert into this table has to
        ' supply codigo, cantidad, descripcion and codigo_madre.
        data.ejecutarcomandoOledb("CREATE TABLE productos_familia (" &
                                  "id INT(11) NOT NULL AUTO_INCREMENT, " &
                                  "codigo TEXT NOT NULL, " &
                                  "cantidad FLOAT NOT NULL, " &
                                  "descripcion TEXT NOT NULL, " &
                                  "codigo_madre TEXT NOT NULL, " &
                                  "PRIMARY KEY (id)" &
                                  ") ENGINE=InnoDB DEFAULT CHARSET=utf8 COLLATE=utf8_general_ci")
    End Sub

    Private Sub verificar_y_crear_tabla_productos_familia()
        Try
            If Not existe_tabla("productos_familia") Then
                crear_tabla_productos_familia()
            End If
        Catch ex As Exception
            ' Unlike the balance setup, a failure here is only shown in a message box and is not
            ' thrown, so the caller goes on.
            MsgBox("No se pudo verificar o crear la tabla productos_familia." & vbNewLine & ex.Message, MsgBoxStyle.Exclamation, "Aviso")
        End Try
    End Sub

    Private Sub ConfigurarColumnasSucursalesOptimizado()
        Try
            Dim dtSucursales As DataTable = data.consultar("SELECT id FROM sucursales")
            Dim totalSucursales As Integer = 0

            If dtSucursales IsNot Nothing Then
                totalSucursales = dtSucursales.Rows.Count
            End If

            ' The branch count is clamped to 1 through 5, because only five grid columns (14 to
            ' 18) exist for branches. An empty or failed-to-load table still shows one column.
            If totalSucursales < 1 Then totalSucursales = 1
            If totalSucursales > 5 Then totalSucursales = 5

            ' Example: 3 branches show columns 14, 15 and 16 and hide 17 and 18; 8 branches show
            ' all five. Indexes the grid does not have are skipped, and any error leaves the
            ' columns as they were.
            For i As Integer = 14 To 18
                If ddatos.Columns.Count > i Then
                    ddatos.Columns(i).Visible = (i < (14 + totalSucursales))
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

End Class
