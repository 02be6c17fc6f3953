' A Windows Forms dialog lets the user pick a connection file from a list filled by
' CargarArchivos, narrow the list with a search box, and accept a file only after a live MySQL
' test succeeds. On accept, the chosen file is read as key=value lines into a case-insensitive
' dictionary. Known aliases from that dictionary are copied into a MySqlConnectionStringBuilder,
' and the resulting string is used to open and close a real connection. Only when that test passes
' is ArchivoSeleccionado set and the dialog closed with OK. Cancel closes with DialogResult.Cancel
' and leaves the field unchanged.
Imports System.IO
Imports System.Text
Imports MySql.Data.MySqlClient

Public Class f_seleccionar_conexion
    ''' <summary>
    ''' Holds the full file path, not the display name, and is set only after the selected file
    ''' passes the connection test.
    ''' </summary>
    Public ArchivoSeleccionado As String = ""

    ''' <summary>
    ''' Wraps a file path so the list box shows only the file name without extension, through
    ''' ToString, while the item keeps the full path.
    ''' </summary>
    Private Class ItemConexion
        Public Property Nombre As String
        Public Property Ruta As String

        Public Sub New(rutaArchivo As String)
            Ruta = rutaArchivo
            Nombre = Path.GetFileNameWithoutExtension(rutaArchivo)
        End Sub

        Public Overrides Function ToString() As String
            Return Nombre
        End Function
    End Class

    ''' <summary>
    ''' Master list of every loaded file; the list box shows a filtered subset rebuilt from here on
    ''' each search change.
    ''' </summary>
    Private allItems As New List(Of ItemConexion)

    Public Sub CargarArchivos(archivos As String())
        ' Clearing first means a second call replaces the earlier files instead of adding
        ' duplicates.
        allItems.Clear()
        For Each a In archivos
            allItems.Add(New ItemConexion(a))
        Next
        RefrescarLista("")
    End Sub

    Private Sub txtBuscar_TextChanged(sender As Object, e As EventArgs) Handles txtBuscar.TextChanged
        RefrescarLista(txtBuscar.Text.Trim())
    End Sub

    Private Sub RefrescarLista(filtro As String)
        lstConexiones.BeginUpdate()
        lstConexiones.Items.Clear()

        Dim f = filtro.ToLower()

        For Each it In allItems
            If f = "" OrElse it.Nombre.ToLower().Contains(f) Then
                lstConexiones.Items.Add(it)
            End If
        Next

        lstConexiones.EndUpdate()

        ' Clearing the items drops the selection, so the first match is selected again; e.g.
        ' typing "prod" with files "prod1" and "test" selects "prod1".
        If lstConexiones.Items.Count > 0 AndAlso lstConexiones.SelectedIndex = -1 Then
            lstConexiones.SelectedIndex = 0
        End If
    End Sub

    ' ============== PARSEO DE ARCHIVO TXT ==============

    ''' <summary>
    ''' Lee cada línea del archivo y arma un diccionario key/value normalizado.
    ''' Ignora comentarios o líneas mal formadas.
    ''' </summary>
    Private Function LeerArchivoAParametros(ruta As String) As Dictionary(Of String, String)
        ' Combined with NormalizarClave, this makes "User Id", "user_id" and "USERID" all land on
        ' the same key.
        Dim dic As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)

        Using sr As New StreamReader(ruta, Encoding.UTF8)
            While Not sr.EndOfStream
                Dim line = sr.ReadLine()
                If line Is Nothing Then Continue While
                line = line.Trim()
                If line = "" Then Continue While
                If line.StartsWith("#") OrElse line.StartsWith(";") Then Continue While

                ' Normalizar: quitar ';' final
                If line.EndsWith(";") Then
                    ' A trailing semicolon is dropped, so "Server=db1;" yields the value "db1".
                    line = line.Substring(0, line.Length - 1)
                End If

                ' Splits on the first '=' only, so "Password=a=b" gives "a=b". An index of 0 or -1
                ' skips lines that start with '=' or have none.
                Dim idxIgual = line.IndexOf("="c)
                If idxIgual <= 0 Then Continue While

                Dim rawKey = line.Substring(0, idxIgual).Trim()
                Dim rawVal = line.Substring(idxIgual + 1).Trim()

                If rawKey = "" Then Continue While

                Dim key = NormalizarClave(rawKey)
                ' Repeated keys keep the value from the last line.
                dic(key) = rawVal                      ' sobreescribo si hay repetidas
            End While
        End Using

        Return dic
    End Function

    ''' <summary>
    ''' E.g. " Initial_Catalog " becomes "initialcatalog"; the same rule is applied when storing
    ''' keys and when looking them up, so both sides match.
    ''' </summary>
    Private Function NormalizarClave(k As String) As String
        ' Minusculas, sin espacios ni guiones bajos / medios
        Dim s = k.Trim().ToLower()
        s = s.Replace(" ", "")
        s = s.Replace("-", "")
        s = s.Replace("_", "")
        Return s
    End Function

    ''' <summary>
    ''' Devuelve el primer valor que aparezca entre varios aliases normalizados.
    ''' </summary>
    Private Function GetVal(dic As Dictionary(Of String, String), ParamArray keys As String()) As String
        ' Aliases are tried in the given order, and the first present key wins even if its value
        ' is empty. When no alias is present, "" is returned, which callers treat as missing.
        For Each k In keys
            Dim norm = NormalizarClave(k)
            If dic.ContainsKey(norm) Then
                Return dic(norm)
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Genera un ConnectionString MySQL válido ignorando Provider=ADO.NET, Data Provider, etc.
    ''' Devuelve "" si no se puede armar.
    ''' </summary>
    Private Function ConstruirConnectionString(rutaTxt As String, ByRef errorMsg As String) As String
        errorMsg = ""

        ' Only recognized aliases reach the builder, so other keys in the file, such as Provider,
        ' are left out.
        Dim dic = LeerArchivoAParametros(rutaTxt)

        ' Campos base que nos importan:
        Dim server = GetVal(dic, "server", "host", "datasource", "data source")
        Dim database = GetVal(dic, "database", "initialcatalog", "initial catalog")
        Dim user = GetVal(dic, "user", "userid", "user id", "uid", "username")
        Dim pass = GetVal(dic, "password", "pwd")
        Dim port = GetVal(dic, "port")
        Dim sslMode = GetVal(dic, "sslmode", "ssl mode")
        Dim timeout = GetVal(dic, "connectiontimeout", "connection timeout")

        ' Validar mínimos
        If server = "" Then
            ' Server, Database and User are required and checked in that order; the first missing
            ' one sets the message. Password may be empty.
            errorMsg = "Falta Server en el archivo."
            Return ""
        End If
        If database = "" Then
            errorMsg = "Falta Database en el archivo."
            Return ""
        End If
        If user = "" Then
            errorMsg = "Falta User/Uid en el archivo."
            Return ""
        End If

        ' Armar string propio
        Dim csb As New MySqlConnectionStringBuilder()
        csb.Server = server
        csb.Database = database
        csb.UserID = user
        csb.Password = pass

        Dim p As UInteger = 0
        ' Port and timeout apply only if they parse as unsigned integers; "3306" sets Port, while
        ' "abc" or "-1" is ignored and the default stays.
        If port <> "" AndAlso UInteger.TryParse(port, p) Then
            csb.Port = p
        End If

        Dim t As UInteger = 0
        If timeout <> "" AndAlso UInteger.TryParse(timeout, t) Then
            csb.ConnectionTimeout = t
        End If

        If sslMode <> "" Then
            Try
                ' Matches the enum name case-insensitively, e.g. "required"; an unknown name is
                ' swallowed and SslMode keeps its default.
                Dim m = CType([Enum].Parse(GetType(MySqlSslMode), sslMode, True), MySqlSslMode)
                csb.SslMode = m
            Catch
            End Try
        End If

        Return csb.ConnectionString
    End Function

    Private Function ProbarMySql(cnStr As String, ByRef err As String) As Boolean
        err = ""
        Try
            ' Any exception, such as authentication or timeout, is returned as its message, and
            ' Using disposes the connection on failure too.
            Using cn As New MySqlConnection(cnStr)
                cn.Open()
                cn.Close()
            End Using
            Return True
        Catch ex As Exception
            err = ex.Message
            Return False
        End Try
    End Function

    Private Function ProbarConexion(rutaTxt As String, ByRef errorMsg As String) As Boolean
        errorMsg = ""

        Dim cnErr As String = ""
        Dim cnStr = ConstruirConnectionString(rutaTxt, cnErr)

        ' A build failure returns its validation message without touching the network.
        If cnStr = "" Then
            errorMsg = cnErr
            Return False
        End If

        Dim err As String = ""
        If ProbarMySql(cnStr, err) Then
            Return True
        End If

        errorMsg = err
        Return False
    End Function

    Private Sub bAceptar_Click(sender As Object, e As EventArgs) Handles bAceptar.Click
        If lstConexiones.SelectedItem Is Nothing Then
            MsgBox("Seleccione una conexión.", MsgBoxStyle.Information)
            Return
        End If

        ' The cast holds because only ItemConexion objects are added to the list.
        Dim it = CType(lstConexiones.SelectedItem, ItemConexion)

        Dim err As String = ""
        ' On failure the dialog stays open so another entry can be picked.
        If Not ProbarConexion(it.Ruta, err) Then
            MsgBox("No se pudo conectar con esa configuración." & vbCrLf & vbCrLf &
                   "Archivo: " & it.Nombre & vbCrLf &
                   "Error: " & err, MsgBoxStyle.Critical, "Conexión inválida")
            Return
        End If

        ArchivoSeleccionado = it.Ruta
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub lstConexiones_DoubleClick(sender As Object, e As EventArgs) Handles lstConexiones.DoubleClick
        If lstConexiones.SelectedItem IsNot Nothing Then
            ' Double-click goes through the same validation as the accept button.
            bAceptar.PerformClick()
        End If
    End Sub

    Private Sub bcancelar_Click(sender As Object, e As EventArgs) Handles bcancelar.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub f_seleccionar_conexion_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        f_nuevaconexion.Show()
    End Sub
End Class
