''' <summary>
''' A bridge hand (mano) of an appeal case: its type, dealer, vulnerability and the four
''' holdings, one column per seat and suit (man_N_P is North's spades).
''' </summary>
Public Class cls_Mano
    Inherits cls_Datos

    ''' <summary>
    ''' The hand with this key: its one row in Tables(0), or no row if it does not exist.
    ''' </summary>
    Public Function PK(ByVal Mano As Integer) As DataSet
        Return Consulta("SELECT * FROM Manos WHERE man_PK = @p0", Mano)
    End Function

    ''' <summary>
    ''' The list of appeals: every hand in the database, by key.
    ''' </summary>
    Public Function Lista() As DataSet
        Return Consulta("SELECT * FROM Manos ORDER BY man_PK")
    End Function

End Class
