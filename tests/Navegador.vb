Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions

''' <summary>
''' Drives the pages over HTTP as a browser does: one session cookie, the form's hidden fields
''' sent back on each postback, and name.x/name.y for a click on an image button.
''' </summary>
Public Class Navegador

    Private ReadOnly obj_Cliente As HttpClient
    Private ReadOnly Url As String
    Public Html As String
    Public Direccion As Uri

    Public Sub New(ByVal obj_Sitio As Sitio)
        Url = obj_Sitio.Url
        obj_Cliente = New HttpClient(New HttpClientHandler With {.CookieContainer = New CookieContainer})
    End Sub

    Public Sub Abrir(ByVal Pagina As String)
        Leer(obj_Cliente.GetAsync(Url & Pagina).Result)
    End Sub

    ''' <summary>
    ''' Posts the form back as a click on Control; Alert is what the alert box holds.
    ''' </summary>
    Public Sub Pulsar(ByVal Control As String, Optional ByVal Alert As String = Nothing)
        Dim Campos As New Dictionary(Of String, String)
        For Each m As Match In Regex.Matches(Html, "<input type=""hidden"" name=""([^""]+)"" id=""[^""]*"" value=""([^""]*)""")
            Campos(m.Groups(1).Value) = WebUtility.HtmlDecode(m.Groups(2).Value)
        Next
        If Control.StartsWith("btn_") Then
            Campos(Control) = "OK"
        Else
            Campos(Control & ".x") = "5"
            Campos(Control & ".y") = "5"
        End If
        If Alert IsNot Nothing Then Campos("txt_Alert") = Alert
        Leer(obj_Cliente.PostAsync(Direccion, New FormUrlEncodedContent(Campos)).Result)
    End Sub

    Private Sub Leer(ByVal obj_Respuesta As HttpResponseMessage)
        Html = obj_Respuesta.Content.ReadAsStringAsync().Result
        Assert.True(obj_Respuesta.IsSuccessStatusCode, Html)
        Direccion = obj_Respuesta.RequestMessage.RequestUri
    End Sub

    Public Function Visible(ByVal Id As String) As Boolean
        Return Html.Contains("id=""" & Id & """")
    End Function

    Public Function Texto(ByVal Id As String) As String
        Return Regex.Match(Html, "id=""" & Id & """>([^<]*)<").Groups(1).Value
    End Function

    ''' <summary>
    ''' The rows of the bid table, each as "seat bid alert".
    ''' </summary>
    Public Function Remates() As String()
        Dim Tabla As String = Regex.Match(Html, "<table id=""tab_Remates""[\s\S]*?</table>").Value
        Return Regex.Matches(Tabla, "<td>([^<]*)</td><td>([^<]*)</td><td>([^<]*)</td>").
            Select(Function(m) m.Groups(1).Value & " " & m.Groups(2).Value & " " & m.Groups(3).Value).ToArray()
    End Function

    ''' <summary>
    ''' The cards offered for the opening lead, without the four suit buttons.
    ''' </summary>
    Public Function Cartas() As String()
        Return Regex.Matches(Html, "id=""img_S_(\w{2,3})""").Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

End Class
