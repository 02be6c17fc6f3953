Imports MySql.Data.MySqlClient
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test fixture: a test database loaded from the shipped dump, reached by the program's own
''' connection rules (the literal folder C:\certificado\conexiones in the working folder).
''' </summary>
Public Module PruebaBase
    Public Const Servidor As String = "server=127.0.0.1;port=3306;user id=dtepro;password=dtepro;"
    ' DTEPRO_TEST_DB names another test database, so that two checkouts can run their tests at once.
    Public ReadOnly Base As String = If(Environment.GetEnvironmentVariable("DTEPRO_TEST_DB"), "dtepro_test")
    Private preparado As Boolean = False

    Public ReadOnly Property Cadena As String
        Get
            Return Servidor & "database=" & Base & ";"
        End Get
    End Property

    ''' <summary>Loads the test database once per run and points the program's connection at it.</summary>
    Public Sub Preparar()
        If preparado Then Return
        Dim volcado As String = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "lubricantes_obvevia.sql"))
        Using cn As New MySqlConnection(Servidor)
            cn.Open()
            Using cmd As New MySqlCommand("DROP DATABASE IF EXISTS " & Base & "; CREATE DATABASE " & Base & ";", cn)
                cmd.ExecuteNonQuery()
            End Using
            cn.ChangeDatabase(Base)
            Dim script As New MySqlScript(cn, volcado)
            script.Execute()
        End Using
        Dim carpeta As String = "C:\certificado\conexiones"
        If Directory.Exists(carpeta) Then Directory.Delete(carpeta, True)
        Directory.CreateDirectory(carpeta)
        For Each d In {"C:\dte", "C:\dte\enviosporcorreo", "C:\dte\enviar", "C:\certificado\rdlc"}
            Directory.CreateDirectory(d)
        Next
        File.WriteAllText(Path.Combine(carpeta, "conexion_test.txt"), "# base de pruebas" & vbLf & Servidor & vbLf & "database=" & Base & ";" & vbLf)
        Dim cx As New DTE_Pro.conexion()
        preparado = True
    End Sub

    Public Function Sql(texto As String) As DataTable
        Dim dt As New DataTable()
        Using cn As New MySqlConnection(Cadena)
            Using da As New MySqlDataAdapter(texto, cn)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    Public Function Ejecutar(texto As String) As Integer
        Using cn As New MySqlConnection(Cadena)
            cn.Open()
            Using cmd As New MySqlCommand(texto, cn)
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function
End Module
