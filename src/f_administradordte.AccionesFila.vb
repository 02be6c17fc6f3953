' Handles clicks on the action columns of the ddatos grid of issued documents: ticket printing,
' opening the document's form, exporting its JSON, emailing, opening the QR link, editing and
' annulling. Each action reads the current row by fixed cell index and, for document and email
' actions, looks up the row's documentosemitidos record into the shared f_menu.dconsulta grid. The
' shared field metodo and the row's DTE type code together pick which form is filled and shown.
' Annulment marks kardex and document rows as annulled through string-built SQL, with values
' passed through EscaparSql.
Imports System.IO
Imports Newtonsoft.Json.Linq

Partial Public Class f_administradordte
    Inherits System.Windows.Forms.Form


    Private Sub ddatos_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles ddatos.CellContentClick


        ' These four cells are read on every content click, before the column is checked. A null
        ' Value in cell 49, 5, 3 or 15 therefore throws before any action runs. The fields set
        ' here stay set for the other forms and methods that read them.
        contenidoqr = ddatos.CurrentRow.Cells(49).Value.ToString
        Dim tipodte As String = ddatos.CurrentRow.Cells(5).Value.ToString
        idoperacion = ddatos.CurrentRow.Cells(3).Value.ToString
        correodestino = ddatos.CurrentRow.Cells(15).Value.ToString


        ' Action columns are 56 through 62, each tested by its own If. A click matches at most one
        ' of them, and a click on any other column only refreshes the four values above.
        If e.ColumnIndex = 56 Then
            ImprimirTicket()
        End If

        'DOCUMENTO 
        If e.ColumnIndex = 57 Then
            ' The lookup replaces f_menu.dconsulta's data, and Rows(0) assumes the idoperacion
            ' matches at least one row. Cell 57 of that record is later compared with "COMPRA" to
            ' choose between the sale and purchase views of a type 03 document.
            f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")
            Dim texto As String = f_menu.dconsulta.Rows(0).Cells(57).Value.ToString

            ' metodo is a form field that this handler does not set in this branch. It keeps
            ' whatever value was set earlier, including "VENTA" forced by the annul action below.
            Select Case metodo

                Case "AJUSTE DE INVENTARIOS"
                    f_rajustesetraslados.idoperacion = idoperacion
                    f_rajustesetraslados.Show()
                Case "TRASLADO"
                    f_rajustesetraslados.idoperacion = idoperacion
                    f_rajustesetraslados.Show()
                Case Else
                    ''GENERAMOS EL JSON Y VALIDACION 
                    dte_qr()


                    'ESTO SOLO ES SI ES UNA VENTA 

                    Select Case tipodte

                        ' With texto "COMPRA", the read-only purchase view is opened. Any other
                        ' value fills f_creditofiscal with the related document id taken from the
                        ' lookup.
                        Case "03"
                            ''Es ccf
                            If texto <> "COMPRA" Then
                                nc_tipodtediferentea = "Comprobante de crédito fiscal"
                                f_creditofiscal.nc_tipodtediferentea = nc_tipodtediferentea

                                f_creditofiscal.llamadodesde = "administradordte"
                                f_creditofiscal.idopracion = CInt(idoperacion)
                                f_factura.correo_destino = correodestino
                                f_creditofiscal.idrelacion = f_menu.dconsulta.Rows(0).Cells("documentorelacionado").Value
                                f_creditofiscal.Show()
                            Else

                                f_compra_cf_vista.llamadodesde = "administradordte"
                                f_compra_cf_vista.idopracion = CInt(idoperacion)
                                f_compra_cf_vista.correo_destino = correodestino

                                f_compra_cf_vista.Show()
                            End If

                        Case "01"
                            Dim jsonOriginal As String = ""
                            ' Cell 51 holds the document JSON. Null or DBNull leaves jsonOriginal
                            ' empty, which skips the header update entirely and leaves
                            ' encabezadoreportes2 at its previous value.
                            If ddatos.CurrentRow IsNot Nothing AndAlso
                                ddatos(51, ddatos.CurrentRow.Index).Value IsNot Nothing AndAlso
                                Not IsDBNull(ddatos(51, ddatos.CurrentRow.Index).Value) Then

                                jsonOriginal = ddatos(51, ddatos.CurrentRow.Index).Value.ToString().Trim()
                            End If
                            ' DesSerializar JSON y leer numDocumento completo
                            If jsonOriginal <> "" Then
                                ' Only the header update is inside this Try. A parse error shows a
                                ' message, but the invoice form below still opens.
                                Try
                                    Dim jsonObj As JObject = JObject.Parse(jsonOriginal)
                                    ' Declarar tipoDocumentoReceptor antes de usarla
                                    Dim tipoDocumentoReceptor As String = ""
                                    Dim numDocumento As String = ""

                                    If jsonObj("receptor") IsNot Nothing Then
                                        If jsonObj("receptor")("tipoDocumento") IsNot Nothing Then
                                            tipoDocumentoReceptor = jsonObj("receptor")("tipoDocumento").ToString()
                                        End If
                                        If jsonObj("receptor")("numDocumento") IsNot Nothing Then
                                            numDocumento = jsonObj("receptor")("numDocumento").ToString()
                                        End If
                                    End If

                                    ' Example:
                                    ' {"receptor":{"tipoDocumento":"37","numDocumento":"A1"}} sets
                                    ' the header to "Otros Tipo de Doc. : A1". Any other type, or
                                    ' a missing receptor, blanks it.
                                    If tipoDocumentoReceptor = "37" Then
                                        ' The UPDATE has no WHERE clause, so every row of
                                        ' datosgenerales gets the same header text.
                                        data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes2 = 'Otros Tipo de Doc. : " & EscaparSql(numDocumento) & "'")
                                    Else
                                        data.ejecutarcomandoOledb("Update datosgenerales set encabezadoreportes2 = ''")
                                    End If
                                Catch ex As Exception
                                    MsgBox("Error leyendo JSON: " & ex.Message)
                                End Try
                            End If

                            f_factura.idoperacion = CInt(idoperacion)
                            f_factura.correo_destino = correodestino


                            f_factura.Show()

                        Case "14"
                            'Se agrego aquí porque funciona casi igual
                            f_sujetoexcluido.idoperacion = CInt(idoperacion)
                            f_sujetoexcluido.correo_destino = correodestino
                            f_sujetoexcluido.Show()

                        ' Both forms receive the operation id. Only one is shown:
                        ' f_notadecreditoproveedor when metodo is "COMPRA", and f_creditofiscal
                        ' otherwise.
                        Case "05"
                            nc_tipodtediferentea = "Nota  de crédito"
                            f_creditofiscal.nc_tipodtediferentea = nc_tipodtediferentea

                            f_creditofiscal.llamadodesde = "administradordte"
                            f_creditofiscal.idopracion = CInt(idoperacion)
                            f_creditofiscal.idrelacion = f_menu.dconsulta.Rows(0).Cells("documentorelacionado").Value

                            f_notadecreditoproveedor.idopracion = CInt(idoperacion)
                            f_factura.correo_destino = correodestino


                            If metodo = "COMPRA" Then
                                f_notadecreditoproveedor.Show()
                            Else
                                f_creditofiscal.Show()
                            End If


                        ' Type codes not listed in this Select open no form after dte_qr has run.
                        Case "11"
                            f_facturaexportacion.idoperacion = CInt(idoperacion)

                            f_facturaexportacion.Show()


                    End Select
            End Select

        End If


        'aqui termina el documento 

        'JSON 
        If e.ColumnIndex = 58 Then
            ' Cells 51, 52 and 53 hold the document JSON, the invalidation JSON and the response
            ' JSON. The document JSON must parse, or the Catch reports the error and nothing is
            ' saved.
            Dim json_documento As String = ddatos.CurrentRow.Cells(51).Value.ToString
            Dim json_invalidacion As String = ddatos.CurrentRow.Cells(52).Value.ToString
            Dim json_respuestamh As String = ddatos.CurrentRow.Cells(53).Value.ToString


            Try
                ' Parsear los objetos principales
                Dim obj1 As JObject = JObject.Parse(json_documento)

                ' Si no hay respuesta de MH se combina con la invalidación
                If String.IsNullOrWhiteSpace(json_respuestamh) Or json_respuestamh = "0" Then
                    Dim obj2inv As JObject = JObject.Parse(json_invalidacion)
                    obj1.Merge(obj2inv, New JsonMergeSettings With {.MergeArrayHandling = MergeArrayHandling.Union})
                Else
                    Dim obj2 As JObject = JObject.Parse(json_respuestamh)
                    obj1.Merge(obj2, New JsonMergeSettings With {.MergeArrayHandling = MergeArrayHandling.Union})
                End If

                ' Obtener el numeroControl del primer objeto (documento)
                Dim numeroControl As String = obj1("identificacion")("numeroControl").ToString()

                ' Convertir el objeto combinado a string
                Dim jsonCombinado As String = obj1.ToString()

                ' Guardar con formato JSON bonito (indentado)
                Dim saveFileDialog As New SaveFileDialog()
                saveFileDialog.Filter = "JSON Files (*.json)|*.json"
                saveFileDialog.Title = "Guardar archivo JSON combinado"
                ' The suggested file name is the control number, e.g. "X-01.json". The user can
                ' still change it in the dialog.
                saveFileDialog.FileName = numeroControl & ".json"

                If saveFileDialog.ShowDialog() = DialogResult.OK Then
                    File.WriteAllText(saveFileDialog.FileName, jsonCombinado)
                    MsgBox("JSON guardado con éxito.")
                Else
                    MsgBox("Guardado cancelado.")
                End If

            Catch ex As Exception
                MsgBox("Error al procesar JSON: " & ex.Message)
            End Try

        End If


        'CORREO 
        If e.ColumnIndex = 59 Then
            ' Validación: verificar si el campo 'correo_destino' está vacío o nulo
            If correodestino Is Nothing OrElse String.IsNullOrEmpty(correodestino) Then
                ' Mostrar mensaje de error
                MessageBox.Show("El campo 'correo destino' está vacío o no tiene un valor asignado.", "Advertencia", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            Else

                ' Si 'correo_destino' tiene un valor, mostrar el MessageBox para confirmar el envío
                Dim resultado As DialogResult = MessageBox.Show("¿Desea enviar este DTE al correo " & correodestino & "?", "Confirmación", MessageBoxButtons.YesNo, MessageBoxIcon.Question)

                ' Verificar si el usuario hizo clic en "Sí"
                If resultado = DialogResult.Yes Then

                    'GENERAMOS EL JSON Y VALIDACION 
                    dte_qr()


                    ' Each case fills the target form, shows it, then calls PerformClick on its
                    ' benviarporcorreo button. The sending is therefore done by that form's own
                    ' click handler. Types not listed here send nothing, although dte_qr has
                    ' already run.
                    Select Case tipodte
                        Case "03"


                            'Debemos traer el id relacionado 
                            f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")
                            Dim idrelacion As String = f_menu.dconsulta.Rows(0).Cells("documentorelacionado").Value

                            f_creditofiscal.idrelacion = idrelacion
                            f_creditofiscal.idopracion = idoperacion
                            f_factura.correo_destino = correodestino
                            f_creditofiscal.nc_tipodtediferentea = "Comprobante de crédito fiscal"

                            f_creditofiscal.Show()

                            f_creditofiscal.llamadodesde = "administradordte"


                            f_creditofiscal.benviarporcorreo.PerformClick()

                        Case "05"

                            'Debemos traer el id relacionado 
                            f_menu.dconsulta.DataSource = data.consultar("Select * from documentosemitidos where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")
                            Dim idrelacion As String = f_menu.dconsulta.Rows(0).Cells("documentorelacionado").Value

                            f_creditofiscal.idrelacion = idrelacion

                            f_creditofiscal.idopracion = idoperacion
                            f_factura.correo_destino = correodestino
                            f_creditofiscal.nc_tipodtediferentea = "Nota  de crédito"
                            f_creditofiscal.Show()

                            f_creditofiscal.llamadodesde = "administradordte"
                            f_creditofiscal.benviarporcorreo.PerformClick()

                        Case "01"

                            f_factura.idoperacion = CInt(idoperacion)
                            f_factura.correo_destino = correodestino
                            ' Only the type 01 path passes cell 41 as numerodecontrol before
                            ' sending.
                            f_factura.numerodecontrol = ddatos.CurrentRow.Cells(41).Value

                            f_factura.Show()

                            f_factura.benviarporcorreo.PerformClick()

                        Case "14"

                            f_sujetoexcluido.idoperacion = CInt(idoperacion)
                            f_sujetoexcluido.correo_destino = correodestino
                            f_sujetoexcluido.Show()

                            f_sujetoexcluido.benviarporcorreo.PerformClick()

                    End Select
                End If
            End If
        End If

        'QR 
        If e.ColumnIndex = 60 Then
            Dim url As String = contenidoqr
            If Not String.IsNullOrEmpty(url) Then
                ' Process.Start with a URL opens it in the default browser; an empty QR cell does
                ' nothing. Mono 6.8 looks up the desktop's opener (xdg-open) for a URL but does not
                ' run it and throws Win32Exception; the URL then goes to xdg-open directly.
                Try
                    Process.Start(url)
                Catch ex As System.ComponentModel.Win32Exception
                    Process.Start("xdg-open", """" & url & """")
                End Try
            End If
        End If

        'MODIFICAR
        If e.ColumnIndex = 61 Then
            ' The form is shown before the id is written into tid. consultarid then loads the
            ' record using that text.
            f_admindte_edit.Show()
            f_admindte_edit.tid.Text = ddatos.CurrentRow.Cells(0).Value
            f_admindte_edit.consultarid()

        End If

        If e.ColumnIndex = 62 Then
            ' Cell 50 holds the document state. An already annulled row stops here with no
            ' changes.
            If CStr(ddatos.CurrentRow.Cells(50).Value) = "ANULADO" Then
                MsgBox("Este documento ya fue anulado", MsgBoxStyle.Critical)
            Else

                ' Asegúrate de que los códigos correspondan a documentos FSE 

                If ttipodedocumento.Text = "Factura de sujeto excluido" Then
                    metodo = "VENTA"
                End If

                Select Case metodo
                    Case "VENTA"

                        ' Obtiene el código de tipo DTE y el metodo 
                        If ddatos.CurrentRow.Cells(42).Value <> "" Then
                            f_dteanulacion.Show()
                            f_dteanulacion.tipodte_codigo2 = ddatos.CurrentRow.Cells(5).Value.ToString

                        End If

                    Case Else

                        ' A document without a sello (cell 42) is annulled once, by the block after this Select.
                        If ddatos.CurrentRow.Cells(42).Value <> "" AndAlso MsgBox("Desea eliminar este documento? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            'Eliminamos los detalles en kardex
                            data.ejecutarcomandoOledb("Update kardex set desde = 'ANULADA', para = 'ANULADA' where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")
                            'Actualizamos kardex 
                            f_menu.dconsulta.DataSource = data.consultar("Select * from kardex where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")

                            ' Cell 5 of each kardex row is the article id. The ids are queued in
                            ' f_menu.dactualizarproductos before actualizarexistencia is called,
                            ' so the grid must be filled first. Updating desde and para first does
                            ' not change which rows the query returns, because it filters only by
                            ' idoperacion.
                            For Each fila As DataGridViewRow In f_menu.dconsulta.Rows
                                Dim id As String = fila.Cells(5).Value ' Idarticulo
                                f_menu.dactualizarproductos.Rows.Add(id)
                            Next
                            f_menu.actualizarexistencia()

                            'Eliminamos documento 
                            data.ejecutarcomandoOledb("Update documentosemitidos set estado = 'ANULADO' where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")
                            MsgBox("Documento ha sido anulado exitosamente", MsgBoxStyle.Critical)
                        End If
                End Select

                ' This runs for every method once the Select finishes. A row with empty cell 42 is
                ' offered the local annulment regardless of metodo.
                If ddatos.CurrentRow.Cells(42).Value = "" Then

                    If MsgBox("Desea eliminar este documento? ", MsgBoxStyle.Information + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        'Eliminamos los detalles en kardex
                        data.ejecutarcomandoOledb("Update kardex set desde = 'ANULADA', para = 'ANULADA' where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")
                        'Actualizamos kardex 
                        f_menu.dconsulta.DataSource = data.consultar("Select * from kardex where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")

                        For Each fila As DataGridViewRow In f_menu.dconsulta.Rows
                            Dim id As String = fila.Cells(5).Value ' Idarticulo
                            f_menu.dactualizarproductos.Rows.Add(id)
                        Next

                        f_menu.actualizarexistencia()
                        ' Example: client id "C15" becomes "C15_anulado". Only this path rewrites
                        ' cliente_id; the path for a non-empty cell 42 keeps it unchanged.
                        Dim idcliente As String = ddatos.CurrentRow.Cells(7).Value.ToString & "_anulado"
                        'Eliminamos documento 
                        data.ejecutarcomandoOledb("Update documentosemitidos set estado = 'ANULADO', cliente_id = '" & EscaparSql(idcliente) & "' where idoperacion = '" & EscaparSql(ddatos.CurrentRow.Cells(3).Value) & "'")

                        MsgBox("Documento ha sido anulado exitosamente", MsgBoxStyle.Critical)

                    End If
                End If
            End If


        End If


    End Sub

    ''' <summary>
    ''' Single quotes are doubled so a value can sit inside a quoted SQL literal, e.g. O'Neil
    ''' becomes O''Neil. Convert.ToString turns Nothing and DBNull into an empty string rather than
    ''' throwing.
    ''' </summary>
    Private Function EscaparSql(ByVal valor As Object) As String
        Return Convert.ToString(valor).Replace("'", "''")
    End Function


End Class
