' Collects MySQL server details and a database name, then tests a connection, creates that
' database and loads a bundled SQL dump into it, or writes the settings to a text file. Each
' action runs ValidarCampos first. Creation reuses the connection strings saved by the last good
' test and tests again if any field changed since then. Everything runs on the UI thread, and
' DoEvents lets the status label repaint between blocking steps. Each action catches its own
' errors and shows them in the label and a message box.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports System.Text.RegularExpressions

Partial Public Class f_nuevaconexion

    ''' <summary>
    ''' The three fields work as a cache. The flag is True only after the last test succeeded, and
    ''' the two strings record which server and database strings that test was built from.
    ''' </summary>
    Private conexionProbada As Boolean = False
    Private ultimaCadenaServidor As String = ""
    Private ultimaCadenaBD As String = ""

    Private Sub f_nuevaconexion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Standard MySQL port as default.
        txtport.Text = "3306"
        lblestado.Text = "Ingrese los datos de conexión."
        lblestado.ForeColor = Color.DarkBlue
    End Sub

    Private Sub bprobarconexion_Click(sender As Object, e As EventArgs) Handles bprobarconexion.Click
        ProbarConexion()
    End Sub

    Private Sub bcrearbase_Click(sender As Object, e As EventArgs) Handles bcrearbase.Click
        CrearBaseEImportar()
    End Sub

    Private Sub bguardarconexion_Click(sender As Object, e As EventArgs) Handles bguardarconexion.Click
        GuardarArchivoConexion()
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first failure, which focuses the offending box and
    ''' returns False. The password is never checked, so an empty one is accepted.
    ''' </summary>
    Private Function ValidarCampos() As Boolean
        If txtserver.Text.Trim = "" Then
            MessageBox.Show("Debe ingresar el server.", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtserver.Focus()
            Return False
        End If

        If txtport.Text.Trim = "" Then
            MessageBox.Show("Debe ingresar el port.", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtport.Focus()
            Return False
        End If

        If txtuser.Text.Trim = "" Then
            MessageBox.Show("Debe ingresar el user.", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtuser.Focus()
            Return False
        End If

        If txtdatabase.Text.Trim = "" Then
            MessageBox.Show("Debe ingresar el nombre de la base de datos.", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtdatabase.Focus()
            Return False
        End If

        If Not IsNumeric(txtport.Text.Trim) Then
            MessageBox.Show("El port debe ser numérico.", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtport.Focus()
            Return False
        End If

        ' "mi_base2" passes, while "mi-base" or "mi base" fails. This also keeps backticks and
        ' semicolons out of the name that is later placed inside SQL text.
        If Not Regex.IsMatch(txtdatabase.Text.Trim, "^[a-zA-Z0-9_]+$") Then
            MessageBox.Show("El nombre de la base de datos solo puede contener letras, números y guion bajo (_).", "Validación", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            txtdatabase.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Leaves out the database so the server can be reached before that database exists. The
    ''' password is not trimmed, so spaces around it are kept.
    ''' </summary>
    Private Function ObtenerCadenaServidor() As String
        Return "server=" & txtserver.Text.Trim &
               ";port=" & txtport.Text.Trim &
               ";user id=" & txtuser.Text.Trim &
               ";password=" & txtpassword.Text &
               ";SslMode=Preferred;Connection Timeout=10;"
    End Function

    Private Function ObtenerCadenaConBD() As String
        ' The server string already ends in ";", so appending keeps it well formed, e.g.
        ' "...Connection Timeout=10;database=tienda;".
        Return ObtenerCadenaServidor() & "database=" & txtdatabase.Text.Trim & ";"
    End Function

    Private Sub ProbarConexion()
        Try
            If Not ValidarCampos() Then Exit Sub

            lblestado.Text = "Probando conexión al servidor..."
            lblestado.ForeColor = Color.DarkOrange
            ' Without this the label would not repaint before the blocking Open.
            Application.DoEvents()

            Dim cadenaServidor As String = ObtenerCadenaServidor()

            ' Opening proves only that the host and credentials work; the database name is not
            ' used here, so the test passes even if that database does not exist.
            Using conn As New MySqlConnection(cadenaServidor)
                conn.Open()
            End Using

            conexionProbada = True
            ultimaCadenaServidor = cadenaServidor
            ' Built from the same fields now, so a later edit to any of them makes the comparison
            ' in CrearBaseEImportar fail.
            ultimaCadenaBD = ObtenerCadenaConBD()

            lblestado.Text = "Conexión exitosa al servidor."
            lblestado.ForeColor = Color.Green

            MessageBox.Show("Conexión exitosa.", "Correcto", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            ' ProbarConexion never throws past this point; the cleared flag is the only failure
            ' signal that callers see.
            conexionProbada = False
            lblestado.Text = "Error al conectar: " & ex.Message
            lblestado.ForeColor = Color.Red
            MessageBox.Show("No se pudo conectar al servidor." & vbCrLf & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CrearBaseEImportar()
        Try
            If Not ValidarCampos() Then Exit Sub

            ' Example: the user tests with database "a" and then types "b". ultimaCadenaBD no
            ' longer matches, so the test runs again, with its own message box, before anything is
            ' created.
            If Not conexionProbada OrElse ultimaCadenaServidor <> ObtenerCadenaServidor() OrElse ultimaCadenaBD <> ObtenerCadenaConBD() Then
                ProbarConexion()
                If Not conexionProbada Then Exit Sub
            End If

            lblestado.Text = "Creando base de datos..."
            lblestado.ForeColor = Color.DarkOrange
            Application.DoEvents()

            ' Uses the server string because the target database may not exist yet. IF NOT EXISTS
            ' makes this step harmless on a repeat run.
            CrearBaseDeDatos(ultimaCadenaServidor, txtdatabase.Text.Trim)

            lblestado.Text = "Leyendo archivo SQL..."
            lblestado.ForeColor = Color.DarkOrange
            Application.DoEvents()

            ' The dump is expected next to the executable.
            Dim ruta As String = Path.Combine(Application.StartupPath, "lubricantes_obvevia.sql")

            If Not File.Exists(ruta) Then
                MessageBox.Show("No se encontró el archivo SQL en:" & vbCrLf & ruta, "Archivo no encontrado", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim sqlOriginal As String = File.ReadAllText(ruta, System.Text.Encoding.UTF8)
            Dim scriptAdaptado As String = AdaptarScriptSql(sqlOriginal, txtdatabase.Text.Trim)

            lblestado.Text = "Importando estructura SQL..."
            lblestado.ForeColor = Color.DarkOrange
            Application.DoEvents()

            ' The database string now works because the database was created above.
            EjecutarScriptSql(ultimaCadenaBD, scriptAdaptado)

            lblestado.Text = "Base de datos creada e importada correctamente."
            lblestado.ForeColor = Color.Green

            MessageBox.Show("La base de datos fue creada e importada correctamente.", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            lblestado.Text = "Error: " & ex.Message
            lblestado.ForeColor = Color.Red
            MessageBox.Show("Ocurrió un error al crear/importar la base." & vbCrLf & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub CrearBaseDeDatos(cadenaServidor As String, nombreBase As String)
        Using conn As New MySqlConnection(cadenaServidor)
            conn.Open()

            ' Backticks are stripped even though ValidarCampos already rejects them.
            Dim sql As String = "CREATE DATABASE IF NOT EXISTS `" & nombreBase.Replace("`", "") & "` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;"

            Using cmd As New MySqlCommand(sql, conn)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    Private Function AdaptarScriptSql(sqlOriginal As String, nombreBase As String) As String
        ' Line endings are normalised first so that, with Multiline, ^ in the USE pattern matches
        ' at every line start. Removing the dump's own CREATE DATABASE and USE lets the header
        ' added below send every object to nombreBase, whatever name the dump used. The CREATE
        ' DATABASE pattern is lazy and Singleline, so it removes text up to the first ";" after
        ' the keywords.
        Dim sql As String = sqlOriginal

        ' Normalizar saltos
        sql = sql.Replace(vbCrLf, vbLf).Replace(vbCr, vbLf)

        ' Quitar DEFINER
        sql = Regex.Replace(
            sql,
            "DEFINER=`[^`]+`@`[^`]+`\s*",
            "",
            RegexOptions.IgnoreCase
        )

        ' Quitar CREATE DATABASE del dump
        sql = Regex.Replace(
            sql,
            "CREATE\s+DATABASE\s+.*?;",
            "",
            RegexOptions.IgnoreCase Or RegexOptions.Singleline
        )

        ' Quitar USE dump
        sql = Regex.Replace(
            sql,
            "^[ \t]*USE\s+`?[^`;\r\n]+`?\s*;",
            "",
            RegexOptions.IgnoreCase Or RegexOptions.Multiline
        )

        ' Cambiar comentario de base
        sql = sql.Replace("Base de datos: `lubricantes_obvevia`", "Base de datos: `" & nombreBase & "`")

        ' With nombreBase "tienda" the header is "CREATE DATABASE IF NOT EXISTS `tienda` ..."
        ' followed by "USE `tienda`;" and a blank line.
        Dim encabezado As New System.Text.StringBuilder()
        encabezado.AppendLine("CREATE DATABASE IF NOT EXISTS `" & nombreBase.Replace("`", "") & "` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci;")
        encabezado.AppendLine("USE `" & nombreBase.Replace("`", "") & "`;")
        encabezado.AppendLine()

        sql = encabezado.ToString() & sql

        Return sql
    End Function

    Private Sub EjecutarScriptSql(cadenaConexion As String, scriptSql As String)
        Using conn As New MySqlConnection(cadenaConexion)
            conn.Open()

            ' MySqlScript runs the multi-statement text one statement at a time on the connection
            ' opened above; the first failing statement raises an exception, which
            ' CrearBaseEImportar reports.
            Dim script As New MySqlScript(conn, scriptSql)
            script.Execute()
        End Using
    End Sub

    ''' <summary>
    ''' Nothing is written unless the dialog returns OK; a cancel leaves the label unchanged.
    ''' </summary>
    Private Sub GuardarArchivoConexion()
        Try
            If Not ValidarCampos() Then Exit Sub

            Using sfd As New SaveFileDialog()
            sfd.Title = "Guardar archivo de conexión"
            sfd.Filter = "Archivos de texto (*.txt)|*.txt|Todos los archivos (*.*)|*.*"
            ' E.g. "conexion_tienda.txt" for database "tienda".
            sfd.FileName = "conexion_" & txtdatabase.Text.Trim & ".txt"

            If sfd.ShowDialog() = DialogResult.OK Then
                ' One key=value; pair per line after a "#" header line. The keys match those built
                ' by ObtenerCadenaConBD, and the password is written exactly as typed.
                Dim contenido As String = "# Conexion VPS - " & txtdatabase.Text.Trim & vbCrLf &
                                             "server=" & txtserver.Text.Trim & ";" & vbCrLf &
                                             "port=" & txtport.Text.Trim & ";" & vbCrLf &
                                             "user id=" & txtuser.Text.Trim & ";" & vbCrLf &
                                             "password=" & txtpassword.Text & ";" & vbCrLf &
                                             "database=" & txtdatabase.Text.Trim & ";" & vbCrLf &
                                             "SslMode=Preferred;" & vbCrLf &
                                             "Connection Timeout=10;"

                File.WriteAllText(sfd.FileName, contenido, System.Text.Encoding.UTF8)

                lblestado.Text = "Archivo de conexión guardado correctamente."
                lblestado.ForeColor = Color.Green

                MessageBox.Show("Archivo de conexión guardado correctamente.", "Éxito", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            End Using
        Catch ex As Exception
            ' Covers write failures such as a read-only or locked target path.
            lblestado.Text = "Error al guardar archivo: " & ex.Message
            lblestado.ForeColor = Color.Red
            MessageBox.Show("No se pudo guardar el archivo de conexión." & vbCrLf & ex.Message, "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
