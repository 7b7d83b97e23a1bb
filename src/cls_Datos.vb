Imports Mono.Data.Sqlite
Imports System.Web.Configuration

''' <summary>
''' Base of the data classes: runs SQL against the SQLite database of the "Bridge" connection
''' string in Web.config. The values are passed as the parameters @p0, @p1, ... in order.
''' </summary>
Public MustInherit Class cls_Datos

    Protected Function Consulta(ByVal Sql As String, ByVal ParamArray Valores() As Object) As DataSet
        Dim ds_Datos As New DataSet
        Using obj_Conexion As New SqliteConnection(WebConfigurationManager.ConnectionStrings("Bridge").ConnectionString)
            Dim obj_Adaptador As New SqliteDataAdapter(Comando(obj_Conexion, Sql, Valores))
            obj_Adaptador.Fill(ds_Datos)
        End Using
        Return ds_Datos
    End Function

    Protected Sub Ejecutar(ByVal Sql As String, ByVal ParamArray Valores() As Object)
        Using obj_Conexion As New SqliteConnection(WebConfigurationManager.ConnectionStrings("Bridge").ConnectionString)
            obj_Conexion.Open()
            Comando(obj_Conexion, Sql, Valores).ExecuteNonQuery()
        End Using
    End Sub

    Private Function Comando(ByVal obj_Conexion As SqliteConnection, ByVal Sql As String, ByVal Valores() As Object) As SqliteCommand
        Dim obj_Comando As New SqliteCommand(Sql, obj_Conexion)
        For i As Integer = 0 To Valores.Length - 1
            obj_Comando.Parameters.AddWithValue("@p" & i, Valores(i))
        Next
        Return obj_Comando
    End Function

End Class
