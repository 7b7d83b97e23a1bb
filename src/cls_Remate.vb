''' <summary>
''' The auction (remate) of a hand: one row per bid, in the order saved. The opening lead is
''' saved here too, as a bid of seat "X".
''' </summary>
Public Class cls_Remate
    Inherits cls_Datos

    Public Sub Add(ByVal Mano As Integer, ByVal PC As String, ByVal Texto As String, ByVal Alert As String)
        Ejecutar("INSERT INTO Remates (rem_Mano, rem_PC, rem_Texto, rem_Alert) VALUES (@p0, @p1, @p2, @p3)", Mano, PC, Texto, Alert)
    End Sub

    Public Function Por_Mano(ByVal Mano As Integer) As DataSet
        Return Consulta("SELECT * FROM Remates WHERE rem_Mano = @p0 ORDER BY rem_PK", Mano)
    End Function

    ''' <summary>
    ''' Fills tab_Remates with the hand's bids, one row each: seat, bid, alert. Every caller
    ''' passes False for both flags, and no other value is handled.
    ''' </summary>
    Public Sub Leer(ByVal Mano As Integer, ByVal tab_Remates As Table, ByVal Opcion1 As Boolean, ByVal Opcion2 As Boolean)
        tab_Remates.Rows.Clear()
        For Each dr_Remate As DataRow In Por_Mano(Mano).Tables(0).Rows
            Dim tr_Remate As New TableRow
            For Each Columna As String In New String() {"rem_PC", "rem_Texto", "rem_Alert"}
                Dim tc_Remate As New TableCell
                tc_Remate.Text = dr_Remate(Columna)
                tr_Remate.Cells.Add(tc_Remate)
            Next
            tab_Remates.Rows.Add(tr_Remate)
        Next
    End Sub

End Class
