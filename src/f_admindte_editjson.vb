Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq

Public Class f_admindte_editjson
    Public id As String
    Dim data As New conexion
    Private epJson As New ErrorProvider

    ' ===== Config =====
    Private ReadOnly _connStr As String = "Server=.;Database=TuBD;Trusted_Connection=True;"
    ''' <summary>
    ''' Key of the row that is read at load and written by GuardarJsonEnBD. This SqlClient path uses
    ''' it, not the public id field.
    ''' </summary>
    Private _idRegistro As Integer = 123              ' ajusta
    Private ReadOnly _tabla As String = "tabla"       ' ajusta
    Private ReadOnly _columnaJson As String = "json_col"
    Private ReadOnly _columnaId As String = "id"
    ''' <summary>
    ''' Set while the formatter rewrites the text, so that TextChanged does not restart the debounce
    ''' timer for a programmatic change.
    ''' </summary>
    Private _suspendValidate As Boolean = False
    ''' <summary>
    ''' Zero-based index of the line currently tinted as an error, or -1 when none is tinted. It
    ''' lets the next validation undo exactly that highlight.
    ''' </summary>
    Private _lastErrorLine As Integer = -1
    Private _jsonOriginal As String = "{}"

    Private Sub f_JsonEditor_Load(sender As Object, e As EventArgs)
        ' A blank column value becomes "{}", so the editor starts with parseable JSON and
        ' validation shows a tree instead of an error.
        Dim raw = CargarJsonDesdeBD(_idRegistro)
        _jsonOriginal = If(String.IsNullOrWhiteSpace(raw), "{}", raw)
        txtJson.Text = _jsonOriginal


        ' Validates at once instead of waiting for the debounce timer, so the label and tree match
        ' the loaded text.
        ValidarJsonAsync()
    End Sub

    Private Function CargarJsonDesdeBD(id As Integer) As String
        Using cn As New SqlConnection(_connStr)
            cn.Open()
            ' Table and column names cannot be parameters, so they are bracketed into the text,
            ' while the key goes through @id.
            Dim sql = $"SELECT [{_columnaJson}] FROM [{_tabla}] WHERE [{_columnaId}]=@id"
            Using cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddWithValue("@id", id)
                Dim res = cmd.ExecuteScalar()
                ' ExecuteScalar returns Nothing when no row matches, giving "{}". A database NULL
                ' is DBNull, whose ToString is empty, and the Load handler then turns that into
                ' "{}".
                Return If(res IsNot Nothing, res.ToString(), "{}")
            End Using
        End Using
    End Function

    Private Sub GuardarJsonEnBD(id As Integer, json As String)
        Using cn As New SqlConnection(_connStr)
            cn.Open()
            ' If no row has the key, nothing changes and no error is raised here.
            Dim sql = $"UPDATE [{_tabla}] SET [{_columnaJson}]=@j WHERE [{_columnaId}]=@id"
            Using cmd As New SqlCommand(sql, cn)
                cmd.Parameters.AddWithValue("@j", json)
                cmd.Parameters.AddWithValue("@id", id)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' ===== Validación con debounce + formato =====
    Private Sub txtJson_TextChanged(sender As Object, e As EventArgs) Handles txtJson.TextChanged
        If _suspendValidate Then Exit Sub
        ' Stop followed by Start resets the interval, so each keystroke postpones validation. Tick
        ' fires only after a pause as long as the interval.
        tmValidate.Stop()
        tmValidate.Start()
    End Sub

    Private Sub tmValidate_Tick(sender As Object, e As EventArgs) Handles tmValidate.Tick
        ' Stopping first makes the timer fire once per pause instead of repeating.
        tmValidate.Stop()
        ValidarJsonAsync()
    End Sub

    Private Sub ValidarJsonAsync()
        ' Clears the label, the error icon and the highlight before parsing, so valid text leaves
        ' no stale error marks.
        LimpiarErroresVisuales()
        Try
            ' JToken.Parse accepts any JSON value, including arrays and bare scalars, not only
            ' objects.
            Dim token As JToken = JToken.Parse(txtJson.Text)
            lblEstado.Text = "JSON válido."
            PintarPreview(token)
        Catch jrex As JsonReaderException
            lblEstado.Text = $"Error: {jrex.Message} (Línea {jrex.LineNumber}, Columna {jrex.LinePosition})"
            epJson.SetError(txtJson, jrex.Message)
            ' Reader line numbers are 1-based and the helper converts them to a 0-based index. For
            ' example, an error at Línea 3 tints txtJson.Lines(2).
            ResaltarLineaError_RichTextBox(jrex.LineNumber)
        Catch ex As Exception
            lblEstado.Text = "Error: " & ex.Message
            epJson.SetError(txtJson, Nothing)
        End Try
    End Sub

    ' ===== Limpieza/resaltado (RichTextBox: no Black!) =====
    Private Sub LimpiarErroresVisuales()
        lblEstado.Text = ""
        epJson.SetError(txtJson, Nothing)
        QuitarResaltadoError_RichTextBox()
    End Sub

    Private Sub ResaltarLineaError_RichTextBox(linea1 As Integer)
        ' A LineNumber of 0, meaning no position is known, gives -1 and tints nothing.
        _lastErrorLine = linea1 - 1
        If _lastErrorLine < 0 Then Exit Sub
        If _lastErrorLine >= txtJson.Lines.Length Then Exit Sub

        Dim startIndex = txtJson.GetFirstCharIndexFromLine(_lastErrorLine)
        If startIndex < 0 Then Exit Sub
        Dim length = txtJson.Lines(_lastErrorLine).Length

        txtJson.SuspendLayout()
        ' Coloring needs a selection, so the caret and selection are saved and restored
        ' afterwards, leaving the user's cursor where it was.
        Dim selStart = txtJson.SelectionStart
        Dim selLen = txtJson.SelectionLength

        txtJson.Select(startIndex, length)
        txtJson.SelectionBackColor = Color.MistyRose
        txtJson.Select(selStart, selLen)
        txtJson.ResumeLayout()
    End Sub

    Private Sub QuitarResaltadoError_RichTextBox()
        If _lastErrorLine < 0 Then Exit Sub
        ' The text may have shrunk since the line was tinted, so the stale index is dropped
        ' instead of selecting past the end.
        If _lastErrorLine >= txtJson.Lines.Length Then
            _lastErrorLine = -1
            Exit Sub
        End If

        Dim startIndex = txtJson.GetFirstCharIndexFromLine(_lastErrorLine)
        If startIndex < 0 Then
            _lastErrorLine = -1
            Exit Sub
        End If
        Dim length = txtJson.Lines(_lastErrorLine).Length

        txtJson.SuspendLayout()
        Dim selStart = txtJson.SelectionStart
        Dim selLen = txtJson.SelectionLength

        txtJson.Select(startIndex, length)
        ' Restores the control's own background color rather than a fixed color.
        txtJson.SelectionBackColor = txtJson.BackColor

        txtJson.Select(selStart, selLen)
        txtJson.ResumeLayout()
        _lastErrorLine = -1
    End Sub

    ' ===== Formatear / Guardar con normalización =====
    Private Sub bFormatear_Click(sender As Object, e As EventArgs) Handles bformatear.Click
        Try
            Dim token = JToken.Parse(txtJson.Text)
            ' Set only after a successful parse, so invalid text stays untouched. The Finally
            ' block clears the flag on both paths.
            _suspendValidate = True
            txtJson.Text = token.ToString(Formatting.Indented)
        Catch
            ' Si está inválido, no formateamos
        Finally
            _suspendValidate = False
            ' Called directly because the suppressed TextChanged did not start the timer.
            ValidarJsonAsync()
        End Try
    End Sub

    Private Sub bGuardar_Click(sender As Object, e As EventArgs)
        Try
            Dim token = JToken.Parse(txtJson.Text)
            ' Stores the compact form and records it as the new baseline only after the update
            ' returns without error.
            Dim jsonSerializado = token.ToString(Formatting.None)
            GuardarJsonEnBD(_idRegistro, jsonSerializado)
            _jsonOriginal = jsonSerializado
            lblEstado.Text = "Guardado."
        Catch ex As Exception
        End Try
    End Sub

    ' ===== Preview completo en TreeView (recursivo) =====
    Private Sub PintarPreview(token As JToken)
        tvPreview.BeginUpdate()
        tvPreview.Nodes.Clear()
        ' A single node labelled "root" holds the recursive mirror of the parsed token.
        tvPreview.Nodes.Add(BuildNode(token, "root"))
        tvPreview.ExpandAll()
        tvPreview.EndUpdate()
    End Sub

    Private Function BuildNode(tok As JToken, name As String) As TreeNode
        Dim n As New TreeNode(name)

        Select Case tok.Type
            Case JTokenType.Object
                ' Properties become children named by their key, in document order.
                For Each p As JProperty In DirectCast(tok, JObject).Properties()
                    n.Nodes.Add(BuildNode(p.Value, p.Name))
                Next
            Case JTokenType.Array
                Dim idx = 0
                For Each item In DirectCast(tok, JArray)
                    ' Items are labelled by zero-based position, so the second element is "[1]".
                    ' An empty array or object gives a node with no children.
                    n.Nodes.Add(BuildNode(item, $"[{idx}]"))
                    idx += 1
                Next
            ' Scalars become leaves whose label is replaced by "name: value".
            Case Else
                ' Hoja: mostramos "clave: valor"
                n.Text = $"{name}: {tok.ToString()}"
        End Select

        Return n
    End Function


    Private Sub bGuardar_Click_1(sender As Object, e As EventArgs) Handles bguardar.Click
        Try
            Dim textoActual As String = txtJson.Text

            ' Whitespace-only text is refused before parsing, so the user gets a plain message
            ' instead of a reader error.
            If String.IsNullOrWhiteSpace(textoActual) Then
                MessageBox.Show("El editor está vacío. No hay JSON que guardar.")
                Exit Sub
            End If


            ' Quita BOM y espacios
            textoActual = textoActual.Trim()
            ' The character &HFEFF is a byte order mark. It is checked after trimming and removed
            ' so that parsing starts at the JSON itself.
            If textoActual.Length > 0 AndAlso AscW(textoActual(0)) = &HFEFF Then
                textoActual = textoActual.Substring(1)
            End If
            ' validación + compactación (serialización None)
            Dim token As JToken = JToken.Parse(textoActual)
            ' Doubling single quotes keeps the compact JSON intact inside the SQL string literal.
            ' For example, {"a":"it's"} becomes it''s in the statement and is stored as it's.
            Dim jsonSerializado As String = token.ToString(Newtonsoft.Json.Formatting.None).Replace("'", "''")

            Dim sql As String
            ' A numeric id is written unquoted through CInt. Any other id is quoted, with its
            ' apostrophes doubled.
            If IsNumeric(Me.id) Then
                sql = "UPDATE documentosemitidos SET json_enviado = '" & jsonSerializado &
                  "' WHERE id = " & CInt(Me.id)
            Else
                sql = "UPDATE documentosemitidos SET json_enviado = '" & jsonSerializado &
                  "' WHERE id = '" & Me.id.ToString().Replace("'", "''") & "'"

            End If

            data.ejecutarcomandoOledb(sql)

            MessageBox.Show("Guardado correctamente.")
            ' The form closes only when the command call returns without an exception. Any failure
            ' keeps the editor open and shows a message.
            Me.Close()

        Catch jex As JsonReaderException
            ' Parse errors report line and column, so the user can find the bad spot before
            ' retrying.
            MessageBox.Show("No se puede guardar: JSON inválido." & Environment.NewLine &
                        $"Línea {jex.LineNumber}, Columna {jex.LinePosition}." & Environment.NewLine & jex.Message,
                        "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Catch ex As Exception
            MessageBox.Show("Error al guardar: " & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
End Class
