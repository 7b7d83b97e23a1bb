''' <summary>
''' A bidding problem of a hand, recorded when a bid is entered as unknown ("?").
''' </summary>
Public Class cls_ProblemaRem
    Inherits cls_Datos

    Public Sub Add(ByVal Mano As Integer, ByVal Texto As String)
        Ejecutar("INSERT INTO ProblemasRem (prr_Mano, prr_Texto) VALUES (@p0, @p1)", Mano, Texto)
    End Sub

End Class
