''' <summary>
''' The start page. With ?mano=N it opens that hand for Mano_Remate.aspx: the hand, its
''' dealer as the seat to bid and this page as the one to return to. Without it, it lists
''' the appeals: every hand in the database, each a link that opens it.
''' </summary>
Partial Public Class Apelaciones
    Inherits System.Web.UI.Page

    Dim obj_Mano As New cls_Mano

    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds_Mano As New DataSet
        If Request("mano") <> "" Then
            ds_Mano = obj_Mano.PK(Request("mano"))
            Session("Mano") = Request("mano")
            Session("PuntoCardinal") = ds_Mano.Tables(0).Rows(0)("man_Dealer")
            Session("ModoFormularios") = "Apelaciones.aspx"
            Response.Redirect("Mano_Remate.aspx?mano=" & Request("mano"))
        End If
        For Each dr_Mano As DataRow In obj_Mano.Lista().Tables(0).Rows
            Dim hli_Mano As New HyperLink, tc_Mano As New TableCell, tr_Mano As New TableRow
            hli_Mano.Text = "Mano " & dr_Mano("man_PK") & " " & dr_Mano("man_Tipo")
            hli_Mano.NavigateUrl = "Apelaciones.aspx?mano=" & dr_Mano("man_PK")
            tc_Mano.Controls.Add(hli_Mano)
            tr_Mano.Cells.Add(tc_Mano)
            tab_Apelaciones.Rows.Add(tr_Mano)
        Next
    End Sub

End Class
