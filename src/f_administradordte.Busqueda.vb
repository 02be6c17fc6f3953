' Searches the emitted documents table and shows the results in the ddatos grid. The search button
' filters by a day range taken from the tdesde and thasta pickers, and by the form-level metodo
' value, which it may change first. It then calls sumar. The picture-box click instead runs a
' free-text substring search across every listed column, limited to the current metodo, and does
' not call sumar.
Imports MySql.Data.MySqlClient

Partial Public Class f_administradordte
    Inherits System.Windows.Forms.Form

    Private Sub bbuscardte_Click(sender As Object, e As EventArgs) Handles bbuscardte.Click
        ' Only when this document type is chosen and gtipodte is enabled are the extra columns
        ' shown and metodo switched to "COMPRA". Because that happens before the query, the query
        ' below falls into Case Else with metodo "COMPRA". Nothing here hides those columns again,
        ' so they stay visible for later searches.
        If ttipodedocumento.Text = "Factura de sujeto excluido" AndAlso gtipodte.Enabled Then
            ddatos.Columns(54).Visible = True
            ddatos.Columns(56).Visible = True
            ddatos.Columns(57).Visible = True
            ddatos.Columns(58).Visible = True
            ddatos.Columns(59).Visible = True
            gtipodte.Enabled = True
            metodo = "COMPRA"

        End If

        ' The day counters are measured from this fixed base date, so they can be compared with
        ' the stored fecha_count values.
        Dim datecreacion As DateTime = "1/1/2024"
        ' DateDiff with DateInterval.Day counts whole days from the base date. A picker date 10
        ' days after the base gives 10, and a date before the base gives a negative number.
        Dim desdeContador As Integer = DateDiff(DateInterval.Day, datecreacion, tdesde.Value.Date)
        Dim hastaContador As Integer = DateDiff(DateInterval.Day, datecreacion, thasta.Value.Date)


        ' Both bounds are inclusive. If desde is later than hasta, the range is empty and the grid
        ' shows no rows.
        Select Case metodo

            ' For inventory adjustments and transfers, the query ignores the document type
            ' selector and filters only by day range and metodo.
            Case "AJUSTE DE INVENTARIOS"
                ddatos.DataSource = data.consultar("Select * from documentosemitidos where fecha_count >= '" & desdeContador & "' and fecha_count <= '" & hastaContador & "' and metodo = '" & metodo & "'")
            Case "TRASLADO"
                ddatos.DataSource = data.consultar("Select * from documentosemitidos where fecha_count >= '" & desdeContador & "' and fecha_count <= '" & hastaContador & "' and metodo = '" & metodo & "'")
            Case Else
                ' Every other metodo also filters on the selected document type, which is passed
                ' through EscapeString first.
                ddatos.DataSource = data.consultar("Select * from documentosemitidos where tipodocumento = '" & MySqlHelper.EscapeString(ttipodedocumento.Text) & "' and fecha_count >= '" & desdeContador & "' and fecha_count <= '" & hastaContador & "' and metodo = '" & metodo & "'")

        End Select


        ' The totals routine runs here after the grid has been rebound.
        sumar()
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        ' The free-text value is escaped once and then reused in every LIKE clause below.
        Dim str = MySqlHelper.EscapeString(tbuscarpersonalizado.Text)
        Dim sql As String
        ' Each column gets a '%text%' substring match, and each OR branch repeats the metodo
        ' condition, so only rows of the current metodo can match. With empty text, '%%' matches
        ' any non-null value, so every row of that metodo with at least one non-null listed column
        ' is returned.
        sql = "SELECT * FROM documentosemitidos WHERE ((id LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fecha LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fecha_count LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (idoperacion LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (tipodocumento LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (tipodocumento_codigo LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (cliente LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (cliente_id LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (dui LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (nit LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (direccion LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (depto LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (depto_codigo LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (municipio LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (municipio_codigo LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (correo LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (telefono LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (nrc LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (actividad LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (actividad_codigo LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (cantidaditem LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (ventas_afectas LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (ventas_exentas LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (ventas_nosujetsa LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (ivaretenido LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (iva LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (renta LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (totalapagar LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (vuelto LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (vendedor LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (caja LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_efectivo LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_cheque LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_cheque_ref LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_tarjeta LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_tarjeta_ref LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_transferencia LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_transferencia_ref LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_otros LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fp_otros_ref LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (codigogeneracion LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (numerodecontrol LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (sello LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (modelodefacturacion LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (tipotransmision LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (fechayhorageneracion LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (emisor_codigo LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (valorenletras LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (condiciondelaoperacion LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (qr LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (estado LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (json_enviado LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (json_respuesta LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (json_anulado LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (documentorelacionado LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (desde LIKE '%" + str + "%' AND metodo = '" + metodo + "') OR (para LIKE '%" + str + "%' AND metodo = '" + metodo + "'))"
        ' This replaces the grid's data source outright. Unlike the button search, it does not
        ' call sumar afterwards.
        ddatos.DataSource = data.consultar(sql)
    End Sub

End Class
