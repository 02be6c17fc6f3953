' Builds one MySQL connection string for the whole process from text files in a fixed folder, then
' runs queries and commands with it. The first instance picks a file, using it directly when it is
' the only one and showing a selection dialog when there are several, and stores the result in
' shared fields. It then writes the string into the exe.config connectionStrings section and into
' My.Settings. Later instances just copy the shared string. Any failure while finding or reading
' the file shows a message and ends the process.
Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports System.Xml
Imports System.Text
Imports System.IO

Public Class conexion

    Private ReadOnly carpetaConexiones As String = "C:\certificado\conexiones"
    ''' <summary>
    ''' Shared by all instances, so only the first constructor call normally reads files or shows a
    ''' dialog.
    ''' </summary>
    Private Shared cnStrGlobal As String = ""
    Private Shared yaSeleccionada As Boolean = False

    Private cnStr As String = ""

    Public Sub New()
        ' The empty check also forces a reload if the stored string is blank, even after a
        ' selection has been made.
        If Not yaSeleccionada OrElse cnStrGlobal Is Nothing OrElse cnStrGlobal.Trim() = "" Then
            cnStrGlobal = CargarConexionDesdeCarpeta()
            yaSeleccionada = True
            ' cnStr is set before the persistence steps so the instance is usable even if those
            ' writes fail.
            cnStr = cnStrGlobal
            ' guardar en app.config para mantener persistencia (sin duplicados)
            ActualizarConexionEnAppConfig(cnStrGlobal)
            AplicarConexionAGlobalSettings(cnStrGlobal)
        Else
            cnStr = cnStrGlobal
        End If
    End Sub

    Public Shared Function ConexionActual() As String
        Return cnStrGlobal
    End Function

    Private Sub AplicarConexionAGlobalSettings(nuevaConexion As String)
        Try
            ' Failures here are swallowed silently, unlike the config-file write, which shows a
            ' warning.
            My.Settings("dteproConnectionString") = nuevaConexion
            My.Settings.Save()
        Catch
        End Try
    End Sub

    Private Function CargarConexionDesdeCarpeta() As String
        Try
            ' Environment.Exit in CerrarAplicacion ends the process, so the empty returns after it
            ' in this function are not normally reached.
            If Not Directory.Exists(carpetaConexiones) Then
                MsgBox("No existe la carpeta de conexiones:" & vbCrLf &
                       carpetaConexiones & vbCrLf & vbCrLf &
                       "La aplicación se cerrará.",
                       MsgBoxStyle.Critical, "Carpeta no encontrada")
                CerrarAplicacion()
                Return ""
            End If

            ' Only .txt files directly inside the folder are considered; subfolders are ignored.
            Dim archivos() As String = Directory.GetFiles(carpetaConexiones, "*.txt", SearchOption.TopDirectoryOnly)

            If archivos Is Nothing OrElse archivos.Length = 0 Then
                MsgBox("No se encontraron archivos de conexion." & vbCrLf &
                       "Contactese con Soporte Ejemplo wp. 00000000" & vbCrLf &
                       "Debe existir al menos 1 archivo con la conexión." & vbCrLf &
                       "La aplicación se cerrará.",
                       MsgBoxStyle.Critical, "Conexión no encontrada")
                CerrarAplicacion()
                Return ""
            End If

            ' Sorting by full path gives the dialog a predictable order.
            Array.Sort(archivos)

            ' With exactly one file no dialog is shown.
            If archivos.Length = 1 Then
                Return LeerArchivoConexionPorLineas(archivos(0))
            End If

            Dim f As New f_seleccionar_conexion
            f.CargarArchivos(archivos)

            ' Cancelling or closing the dialog ends the application instead of continuing without
            ' a connection.
            If f.ShowDialog() <> DialogResult.OK Then
                CerrarAplicacion()
                Return ""
            End If

            Return LeerArchivoConexionPorLineas(f.ArchivoSeleccionado)

        Catch ex As Exception
            MsgBox("Error buscando conexiones en la carpeta:" & vbCrLf &
                   ex.Message & vbCrLf & vbCrLf &
                   "La aplicación se cerrará.",
                   MsgBoxStyle.Critical, "Error")
            CerrarAplicacion()
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Each line is trimmed, and blank lines and lines starting with # or ; are dropped. The rest
    ''' are joined with no separator, so the lines "Server=a;", "# note" and "Database=b;" give
    ''' "Server=a;Database=b;". A string split across lines therefore needs its semicolons at the
    ''' line ends.
    ''' </summary>
    Private Function LeerArchivoConexionPorLineas(ruta As String) As String
        Try
            Dim sb As New Text.StringBuilder()

            Using sr As New System.IO.StreamReader(ruta, System.Text.Encoding.UTF8)
                While Not sr.EndOfStream
                    Dim linea As String = sr.ReadLine()

                    If linea Is Nothing Then Continue While

                    linea = linea.Trim()

                    If linea = "" Then Continue While
                    If linea.StartsWith("#") OrElse linea.StartsWith(";") Then Continue While

                    sb.Append(linea)
                End While
            End Using

            Dim cadena As String = sb.ToString().Trim()

            ' A file that holds only comments or blank lines ends up here and closes the
            ' application.
            If cadena = "" Then
                MsgBox("El archivo de conexión está vacío o inválido:" & vbCrLf & ruta & vbCrLf & vbCrLf &
                       "La aplicación se cerrará.",
                       MsgBoxStyle.Critical, "Conexión inválida")
                CerrarAplicacion()
                Return ""
            End If

            Return cadena

        Catch ex As Exception
            MsgBox("Error leyendo el archivo de conexión:" & vbCrLf & ruta & vbCrLf & ex.Message & vbCrLf & vbCrLf &
                   "La aplicación se cerrará.",
                   MsgBoxStyle.Critical, "Error de conexión")
            CerrarAplicacion()
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Edits the config file as XML, creating the configuration root, the connectionStrings section
    ''' and the add entry if they are absent. An existing entry is updated in place rather than
    ''' added again.
    ''' </summary>
    Private Sub ActualizarConexionEnAppConfig(nuevaConexion As String)
        Try
            ' The settings-style qualified name is how a My.Settings connection string is keyed in
            ' the config file.
            Dim nombreConnection = "DTE_Pro.My.MySettings.dteproConnectionString"
            ' Ruta al exe.config
            Dim configPath As String = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile

            Dim doc As New XmlDocument
            ' A missing or malformed config file throws here and falls through to the warning,
            ' without stopping the application.
            doc.Load(configPath)

            Dim configurationNode As XmlNode = doc.SelectSingleNode("/configuration")
            If configurationNode Is Nothing Then
                configurationNode = doc.CreateElement("configuration")
                doc.AppendChild(configurationNode)
            End If

            Dim csNode As XmlNode = doc.SelectSingleNode("/configuration/connectionStrings")
            If csNode Is Nothing Then
                csNode = doc.CreateElement("connectionStrings")
                configurationNode.AppendChild(csNode)
            End If

            ' Buscar cualquier <add> existente con la misma clave (si hay duplicados tomamos el primero)
            Dim existingAdd As XmlNode = doc.SelectSingleNode("/configuration/connectionStrings/add[@name='" & nombreConnection & "']")

            If existingAdd Is Nothing Then
                ' No existe -> crear uno nuevo
                Dim nuevoAdd As XmlElement = doc.CreateElement("add")
                nuevoAdd.SetAttribute("name", nombreConnection)
                nuevoAdd.SetAttribute("connectionString", nuevaConexion)
                nuevoAdd.SetAttribute("providerName", "MySql.Data.MySqlClient")
                csNode.AppendChild(nuevoAdd)
            Else
                ' Ya existe -> actualizar sus atributos (evitar duplicados)
                Dim existingElem As XmlElement = CType(existingAdd, XmlElement)
                existingElem.SetAttribute("connectionString", nuevaConexion)
                existingElem.SetAttribute("providerName", "MySql.Data.MySqlClient")
            End If

            doc.Save(configPath)

        Catch ex As Exception
            ' No matar la app si falla escribir; solo avisar
            MsgBox("No se pudo actualizar el exe.config." & vbCrLf &
                   ex.Message & vbCrLf & vbCrLf &
                   "Config: " & AppDomain.CurrentDomain.SetupInformation.ConfigurationFile,
                   MsgBoxStyle.Exclamation, "Aviso")
        End Try
    End Sub

    ''' <summary>
    ''' Application.Exit only asks the message loop to close forms. Environment.Exit then terminates
    ''' the process with code 0 whatever happened before.
    ''' </summary>
    Private Sub CerrarAplicacion()
        Try
            Application.Exit()
        Catch
        End Try
        Environment.Exit(0)
    End Sub

    ''' <summary>
    ''' On any error it shows a message and still returns the table, so the caller cannot tell a
    ''' failed query from one with no rows.
    ''' </summary>
    Function consultar(ByVal sql As String) As DataTable

        Dim t As New DataTable
        Try
            ' A new connection is opened for each call and disposed by the Using blocks when the
            ' call ends.
            Using cn As New MySqlConnection(cnStr)
                Using da As New MySqlDataAdapter(sql, cn)
                    cn.Open()
                    da.Fill(t)
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Error al ejecutar la consulta" & vbCrLf & ex.Message)
        End Try
        Return t
    End Function

    ''' <summary>
    ''' The same query with its values as parameters, given as name, value, name, value... Errors are
    ''' left to the caller.
    ''' </summary>
    Function consultar(ByVal sql As String, ByVal ParamArray parametros() As Object) As DataTable
        Dim t As New DataTable
        Using cn As New MySqlConnection(cnStr)
            Using cmd As New MySqlCommand(sql, cn)
                ' Values are read in name/value pairs. An empty array binds nothing, and with an
                ' odd count the last name is ignored, so ("@id", 5, "@n") binds only @id.
                For i As Integer = 0 To parametros.Length - 2 Step 2
                    cmd.Parameters.AddWithValue(CStr(parametros(i)), parametros(i + 1))
                Next
                ' The adapter runs cmd, so the parameters bound above apply to the fill.
                Using da As New MySqlDataAdapter(cmd)
                    cn.Open()
                    da.Fill(t)
                End Using
            End Using
        End Using
        Return t
    End Function

    ''' <summary>
    ''' On error this returns 0, which looks the same as a command that affected no rows. Values
    ''' may follow as parameters, given as name, value, name, value...
    ''' </summary>
    Function ejecutarcomandoOledb(ByVal sql As String, ByVal ParamArray parametros() As Object) As Integer

        Dim i As Integer = 0
        Try
            Using cn As New MySqlConnection(cnStr)
                Using cmd As New MySqlCommand(sql, cn)
                    ' Same pair binding as in consultar: an odd trailing name is skipped.
                    For j As Integer = 0 To parametros.Length - 2 Step 2
                        cmd.Parameters.AddWithValue(CStr(parametros(j)), parametros(j + 1))
                    Next
                    cn.Open()
                    ' ExecuteNonQuery gives the number of affected rows. When an exception occurs,
                    ' i keeps its starting value of 0.
                    i = cmd.ExecuteNonQuery()
                End Using
            End Using
        Catch ex As Exception
            MsgBox("Error al ejecutar el comando" & vbCrLf & ex.Message)
        End Try

        Return i
    End Function

End Class
