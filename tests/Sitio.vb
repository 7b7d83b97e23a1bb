Imports System.Net.Http
Imports System.Net.Sockets
Imports Microsoft.Data.Sqlite

''' <summary>
''' The site as the README starts it: start.sh on two free loopback ports, for the whole test
''' class. It adds the hands the tests use and reads the database the site writes.
''' </summary>
Public Class Sitio
    Implements IDisposable

    ''' <summary>
    ''' Found once for the whole test run by walking up from the test binaries to the folder that
    ''' holds start.sh.
    ''' </summary>
    Public Shared ReadOnly Raiz As String = Buscar_Raiz()
    Public ReadOnly Url As String
    Private ReadOnly prc_Sitio As Process
    Private ReadOnly Salida As New Text.StringBuilder

    Public Sub New()
        ' Two separate ports: PORT is the one the tests browse, and FCGI_PORT is passed only to
        ' start.sh.
        Dim Puerto As Integer = Puerto_Libre()
        Dim psi As New ProcessStartInfo("bash", IO.Path.Combine(Raiz, "start.sh")) With {
            .RedirectStandardOutput = True, .RedirectStandardError = True}
        psi.Environment("PORT") = Puerto.ToString()
        psi.Environment("FCGI_PORT") = Puerto_Libre().ToString()
        prc_Sitio = Process.Start(psi)
        ' The output is kept only so that a failed start can report it.
        AddHandler prc_Sitio.OutputDataReceived, AddressOf Anotar
        AddHandler prc_Sitio.ErrorDataReceived, AddressOf Anotar
        prc_Sitio.BeginOutputReadLine()
        prc_Sitio.BeginErrorReadLine()
        Url = "http://127.0.0.1:" & Puerto & "/"
        Using obj_Cliente As New HttpClient
            ' Polls every 500 ms for up to five minutes. If start.sh exits or the limit passes, it
            ' throws with the captured output.
            Dim Limite As Date = Date.Now.AddMinutes(5)
            Do
                If prc_Sitio.HasExited Or Date.Now > Limite Then Throw New Exception("The site did not start:" & vbLf & Salida.ToString())
                Try
                    ' A refused connection surfaces through .Result as an AggregateException,
                    ' which is swallowed so the loop retries.
                    If obj_Cliente.GetAsync(Url & "Apelaciones.aspx").Result.IsSuccessStatusCode Then Exit Do
                Catch ex As AggregateException
                End Try
                Threading.Thread.Sleep(500)
            Loop
        End Using
    End Sub

    ''' <summary>
    ''' Adds a hand dealt by South and returns its key.
    ''' </summary>
    Public Function Mano() As Integer
        ' The INSERT yields no rows, so ExecuteScalar returns the SELECT's new key. The parameters
        ' follow the column list in order, @p3 to @p18 being N, E, S and W, each as P, C, D, T.
        Return Consulta("INSERT INTO Manos (man_Tipo, man_Dealer, man_vul, man_N_P, man_N_C, man_N_D, man_N_T, man_E_P, man_E_C, man_E_D, man_E_T, " &
                        "man_S_P, man_S_C, man_S_D, man_S_T, man_W_P, man_W_C, man_W_D, man_W_T) " &
                        "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10, @p11, @p12, @p13, @p14, @p15, @p16, @p17, @p18); SELECT last_insert_rowid()",
                        "Equipos", "S", "Nadie", "AK1092", "Q3", "J74", "K85", "Q7", "AK1094", "Q1086", "A",
                        "J53", "J72", "AK3", "QJ74", "864", "865", "952", "10932")
    End Function

    Public Function Consulta(ByVal Sql As String, ByVal ParamArray Valores() As Object) As Object
        ' Opens a new connection per call on the src/App_Data/Bridge.db file, so the tests see
        ' rows the site has committed.
        Using obj_Conexion As New SqliteConnection("Data Source=" & IO.Path.Combine(Raiz, "src", "App_Data", "Bridge.db"))
            obj_Conexion.Open()
            Dim obj_Comando As SqliteCommand = obj_Conexion.CreateCommand()
            obj_Comando.CommandText = Sql
            For i As Integer = 0 To Valores.Length - 1
                obj_Comando.Parameters.AddWithValue("@p" & i, Valores(i))
            Next
            Return obj_Comando.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Stops start.sh with SIGTERM, so that it ends the two servers it started.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        ' kill with no signal option sends SIGTERM to the bash process running start.sh, then
        ' waits up to 30 seconds for it to end.
        Process.Start("kill", prc_Sitio.Id.ToString()).WaitForExit()
        prc_Sitio.WaitForExit(30000)
    End Sub

    Private Sub Anotar(ByVal sender As Object, ByVal e As DataReceivedEventArgs)
        ' Output and error lines arrive on separate threads, so appends to the shared builder are
        ' serialized.
        SyncLock Salida
            Salida.AppendLine(e.Data)
        End SyncLock
    End Sub

    Private Shared Function Puerto_Libre() As Integer
        ' Port 0 makes the OS pick an unused loopback port, which is read back and released for
        ' the site to bind.
        Dim obj_Escucha As New TcpListener(Net.IPAddress.Loopback, 0)
        obj_Escucha.Start()
        Puerto_Libre = CType(obj_Escucha.LocalEndpoint, Net.IPEndPoint).Port
        obj_Escucha.Stop()
    End Function

    Private Shared Function Buscar_Raiz() As String
        Dim Carpeta As String = AppContext.BaseDirectory
        Do Until IO.File.Exists(IO.Path.Combine(Carpeta, "start.sh"))
            ' BaseDirectory ends with a slash, so it is trimmed first, or GetDirectoryName would
            ' only drop the slash. For example, /r/tests/bin/ becomes /r/tests.
            Carpeta = IO.Path.GetDirectoryName(Carpeta.TrimEnd("/"c))
        Loop
        Return Carpeta
    End Function

End Class
