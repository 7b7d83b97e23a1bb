' Runs the bidding for one hand: the page shows the four holdings of the hand whose key is in
' Session("Mano"), stores each call for the seat held in Session("PuntoCardinal"), and then moves
' that seat on in the order S, W, N, E. A bid takes two clicks: a level button gets a red border,
' and the strain click reads that border to build the bid text. After each stored call,
' Leer_Remate replays every stored call to find the last contract, the double state and the run of
' passes, and Posibles_remates hides the calls that can no longer be made. When passes close the
' bidding, Salida shows one seat's cards as clickable images; clicking a card stores it and leaves
' the page, and btn_OK also leaves the page.
Imports System.Drawing
Imports System.Web.UI
Imports System.Web.UI.WebControls

Partial Public Class Mano_Remate
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Data objects used by the handlers. Each page instance creates its own, so anything that must
    ''' last between requests is kept in Session or in control state instead.
    ''' </summary>
    Dim obj_Remate As New cls_Remate
    Dim obj_Mano As New cls_Mano
    Dim obj_ProblemaRem As New cls_ProblemaRem

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()

    End Sub

    Private Sub Page_Init(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Init
        'CODEGEN: El Diseñador de Web Forms requiere esta llamada de método
        'No la modifique con el editor de código.
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Runs on every request, postbacks included, before any click handler. It fills the
    ''' seat-by-suit labels from the first row returned for the session's hand, so a lookup that
    ''' returns no rows throws at Rows(0).
    ''' </summary>
    Private Sub Page_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim ds_Mano As New DataSet, dr_Mano As DataRow
        hli_Lista.Text = "Apelaciones"
        hli_Lista.NavigateUrl = "Apelaciones.aspx"

        ds_Mano = obj_Mano.PK(Session("Mano"))
        dr_Mano = ds_Mano.Tables(0).Rows(0)
        lbl_Tipo.Text = dr_Mano("man_Tipo")
        lbl_Dealer.Text = dr_Mano("man_Dealer")
        lbl_vul.Text = dr_Mano("man_vul")
        lbl_NP.Text = dr_Mano("man_N_P")
        lbl_NC.Text = dr_Mano("man_N_C")
        lbl_ND.Text = dr_Mano("man_N_D")
        lbl_NT.Text = dr_Mano("man_N_T")
        lbl_EP.Text = dr_Mano("man_E_P")
        lbl_EC.Text = dr_Mano("man_E_C")
        lbl_ED.Text = dr_Mano("man_E_D")
        lbl_ET.Text = dr_Mano("man_E_T")

        lbl_SP.Text = dr_Mano("man_S_P")
        lbl_SC.Text = dr_Mano("man_S_C")
        lbl_SD.Text = dr_Mano("man_S_D")
        lbl_ST.Text = dr_Mano("man_S_T")
        lbl_WP.Text = dr_Mano("man_W_P")
        lbl_WC.Text = dr_Mano("man_W_C")
        lbl_WD.Text = dr_Mano("man_W_D")
        lbl_WT.Text = dr_Mano("man_W_T")
    End Sub
    ''' <summary>
    ''' The selected level is remembered only through the red border, which control state carries to
    ''' the next postback, where ibu_Palo_Click reads it. The digit at the end of the id gives the
    ''' level: "ibu_Nivel4" gives 4, and Leer_Remate uses it to decide which strains to offer.
    ''' </summary>
    Private Sub ibu_Nivel_Click(ByVal sender As System.Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles ibu_Nivel7.Click, ibu_Nivel6.Click, ibu_Nivel5.Click, ibu_Nivel4.Click, ibu_Nivel2.Click, ibu_Nivel3.Click, ibu_Nivel1.Click
        Desmarcar_Nivel()
        With sender
            .BorderStyle = BorderStyle.Solid
            .BorderColor = Color.Red
        End With
        Leer_Remate(Val(Right(sender.id, 1)))
    End Sub

    ''' <summary>
    ''' Resets every level button to white, because only a red border counts as selected.
    ''' </summary>
    Private Sub Desmarcar_Nivel()
        ibu_Nivel1.BorderColor = Color.White
        ibu_Nivel2.BorderColor = Color.White
        ibu_Nivel3.BorderColor = Color.White
        ibu_Nivel4.BorderColor = Color.White
        ibu_Nivel5.BorderColor = Color.White
        ibu_Nivel6.BorderColor = Color.White
        ibu_Nivel7.BorderColor = Color.White
    End Sub

    Private Sub ibu_Pass_Click(ByVal sender As System.Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles ibu_Pass.Click
        Grabar_Remate("PASS")
    End Sub

    ''' <summary>
    ''' pc is the seat of the last contract bid, and the holding shown is that of the next seat: N
    ''' gives E, E gives S, S gives W, W gives N. For any other pc the four strings stay empty, so
    ''' only the suit images appear. All calling controls are hidden first, so only the cards can be
    ''' clicked.
    ''' </summary>
    Private Sub Salida(ByVal pc As String)
        Dim ds_Mano As New DataSet, dr_Mano As DataRow
        Dim SALIDA_P As String = ""
        Dim SALIDA_C As String = ""
        Dim SALIDA_D As String = ""
        Dim SALIDA_T As String = ""
        ibu_Nivel1.Visible = False
        ibu_Nivel2.Visible = False
        ibu_Nivel3.Visible = False
        ibu_Nivel4.Visible = False
        ibu_Nivel5.Visible = False
        ibu_Nivel6.Visible = False
        ibu_Nivel7.Visible = False
        ibu_NT.Visible = False
        ibu_Incognita.Visible = False
        ibu_Trebol.Visible = False
        ibu_Diamante.Visible = False
        ibu_Corazon.Visible = False
        ibu_Pica.Visible = False
        ibu_Doblo.Visible = False
        ibu_Redoblo.Visible = False
        ibu_Pass.Visible = False
        ibu_Alert.Visible = False
        lbl_Salida.Visible = True

        ds_Mano = obj_Mano.PK(Session("Mano"))
        dr_Mano = ds_Mano.Tables(0).Rows(0)
        Select Case pc
            Case "N"
                SALIDA_P = dr_Mano("man_E_P")
                SALIDA_C = dr_Mano("man_E_C")
                SALIDA_D = dr_Mano("man_E_D")
                SALIDA_T = dr_Mano("man_E_T")
            Case "E"
                SALIDA_P = dr_Mano("man_S_P")
                SALIDA_C = dr_Mano("man_S_C")
                SALIDA_D = dr_Mano("man_S_D")
                SALIDA_T = dr_Mano("man_S_T")
            Case "S"
                SALIDA_P = dr_Mano("man_W_P")
                SALIDA_C = dr_Mano("man_W_C")
                SALIDA_D = dr_Mano("man_W_D")
                SALIDA_T = dr_Mano("man_W_T")
            Case "W"
                SALIDA_P = dr_Mano("man_N_P")
                SALIDA_C = dr_Mano("man_N_C")
                SALIDA_D = dr_Mano("man_N_D")
                SALIDA_T = dr_Mano("man_N_T")
        End Select
        ' Rank images are only ever made visible here, never hidden.
        img_S_P.Visible = True
        img_S_C.Visible = True
        img_S_D.Visible = True
        img_S_T.Visible = True
        ' InStr returns a 1-based position, or 0 when the text is absent, so any match counts as
        ' True. For "AK10" the A, K and 10 images show, and "10" is matched as one two-character
        ' rank.
        If InStr(SALIDA_P, "A") Then img_S_AP.Visible = True
        If InStr(SALIDA_P, "K") Then img_S_KP.Visible = True
        If InStr(SALIDA_P, "Q") Then img_S_QP.Visible = True
        If InStr(SALIDA_P, "J") Then img_S_JP.Visible = True
        If InStr(SALIDA_P, "10") Then img_S_10P.Visible = True
        If InStr(SALIDA_P, "9") Then img_S_9P.Visible = True
        If InStr(SALIDA_P, "8") Then img_S_8P.Visible = True
        If InStr(SALIDA_P, "7") Then img_S_7P.Visible = True
        If InStr(SALIDA_P, "6") Then img_S_6P.Visible = True
        If InStr(SALIDA_P, "5") Then img_S_5P.Visible = True
        If InStr(SALIDA_P, "4") Then img_S_4P.Visible = True
        If InStr(SALIDA_P, "3") Then img_S_3P.Visible = True
        If InStr(SALIDA_P, "2") Then img_S_2P.Visible = True

        If InStr(SALIDA_C, "A") Then img_S_AC.Visible = True
        If InStr(SALIDA_C, "K") Then img_S_KC.Visible = True
        If InStr(SALIDA_C, "Q") Then img_S_QC.Visible = True
        If InStr(SALIDA_C, "J") Then img_S_JC.Visible = True
        If InStr(SALIDA_C, "10") Then img_S_10C.Visible = True
        If InStr(SALIDA_C, "9") Then img_S_9C.Visible = True
        If InStr(SALIDA_C, "8") Then img_S_8C.Visible = True
        If InStr(SALIDA_C, "7") Then img_S_7C.Visible = True
        If InStr(SALIDA_C, "6") Then img_S_6C.Visible = True
        If InStr(SALIDA_C, "5") Then img_S_5C.Visible = True
        If InStr(SALIDA_C, "4") Then img_S_4C.Visible = True
        If InStr(SALIDA_C, "3") Then img_S_3C.Visible = True
        If InStr(SALIDA_C, "2") Then img_S_2C.Visible = True

        If InStr(SALIDA_D, "A") Then img_S_AD.Visible = True
        If InStr(SALIDA_D, "K") Then img_S_KD.Visible = True
        If InStr(SALIDA_D, "Q") Then img_S_QD.Visible = True
        If InStr(SALIDA_D, "J") Then img_S_JD.Visible = True
        If InStr(SALIDA_D, "10") Then img_S_10D.Visible = True
        If InStr(SALIDA_D, "9") Then img_S_9D.Visible = True
        If InStr(SALIDA_D, "8") Then img_S_8D.Visible = True
        If InStr(SALIDA_D, "7") Then img_S_7D.Visible = True
        If InStr(SALIDA_D, "6") Then img_S_6D.Visible = True
        If InStr(SALIDA_D, "5") Then img_S_5D.Visible = True
        If InStr(SALIDA_D, "4") Then img_S_4D.Visible = True
        If InStr(SALIDA_D, "3") Then img_S_3D.Visible = True
        If InStr(SALIDA_D, "2") Then img_S_2D.Visible = True

        If InStr(SALIDA_T, "A") Then img_S_AT.Visible = True
        If InStr(SALIDA_T, "K") Then img_S_KT.Visible = True
        If InStr(SALIDA_T, "Q") Then img_S_QT.Visible = True
        If InStr(SALIDA_T, "J") Then img_S_JT.Visible = True
        If InStr(SALIDA_T, "10") Then img_S_10T.Visible = True
        If InStr(SALIDA_T, "9") Then img_S_9T.Visible = True
        If InStr(SALIDA_T, "8") Then img_S_8T.Visible = True
        If InStr(SALIDA_T, "7") Then img_S_7T.Visible = True
        If InStr(SALIDA_T, "6") Then img_S_6T.Visible = True
        If InStr(SALIDA_T, "5") Then img_S_5T.Visible = True
        If InStr(SALIDA_T, "4") Then img_S_4T.Visible = True
        If InStr(SALIDA_T, "3") Then img_S_3T.Visible = True
        If InStr(SALIDA_T, "2") Then img_S_2T.Visible = True
    End Sub
    ''' <summary>
    ''' The call is saved under the current seat before the seat moves on, so it belongs to whoever
    ''' made it. Any alert text goes with this call and is then cleared. Leer_Remate(0) then redraws
    ''' the choices with no level selected.
    ''' </summary>
    Private Sub Grabar_Remate(ByVal Texto As String)
        obj_Remate.Add(Session("Mano"), Session("PuntoCardinal"), Texto, txt_Alert.Text)
        SumaCardinal()
        txt_Alert.Text = ""
        txt_Alert.Visible = False
        Leer_Remate(0)
    End Sub
    ''' <summary>
    ''' Moves to the next seat in the cycle S, W, N, E, then back to S. Any other value, such as
    ''' "Z", is left as it is.
    ''' </summary>
    Private Sub SumaCardinal()
        Select Case Session("PuntoCardinal")
            Case "S"
                Session("PuntoCardinal") = "W"
            Case "W"
                Session("PuntoCardinal") = "N"
            Case "N"
                Session("PuntoCardinal") = "E"
            Case "E"
                Session("PuntoCardinal") = "S"
        End Select
    End Sub
    ''' <summary>
    ''' Shows or hides the alert box; its text is saved with the next call through Grabar_Remate.
    ''' The table is redrawn using the "mano" request value, not the session key.
    ''' </summary>
    Private Sub ibu_Alert_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles ibu_Alert.Click
        If txt_Alert.Visible Then
            txt_Alert.Visible = False
        Else
            txt_Alert.Visible = True
        End If
        obj_Remate.Leer(Request("mano"), tab_Remates, False, False)
    End Sub
    ''' <summary>
    ''' Scans levels 1 to 7 for a red border, and the first one found wins. Nivel 0 means no level
    ''' was chosen, so nothing is saved and the choices are just redrawn.
    ''' </summary>
    Private Sub ibu_Palo_Click(ByVal sender As System.Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles ibu_Trebol.Click, ibu_Diamante.Click, ibu_Corazon.Click, ibu_Pica.Click, ibu_NT.Click
        Dim Nivel As Integer = 0
        If Color.Red.Equals(ibu_Nivel1.BorderColor) Then
            Nivel = 1
        ElseIf Color.Red.Equals(ibu_Nivel2.BorderColor) Then
            Nivel = 2
        ElseIf Color.Red.Equals(ibu_Nivel3.BorderColor) Then
            Nivel = 3
        ElseIf Color.Red.Equals(ibu_Nivel4.BorderColor) Then
            Nivel = 4
        ElseIf Color.Red.Equals(ibu_Nivel5.BorderColor) Then
            Nivel = 5
        ElseIf Color.Red.Equals(ibu_Nivel6.BorderColor) Then
            Nivel = 6
        ElseIf Color.Red.Equals(ibu_Nivel7.BorderColor) Then
            Nivel = 7
        End If
        If Nivel <> 0 Then
            ' Removes the four-character "ibu_" prefix, so "ibu_Corazon" becomes "Corazon".
            Dim ImagenClick As String = Right(sender.id, Len(sender.id) - 4)
            Select Case ImagenClick
                Case "Pica"
                    ' Str puts a leading space before a non-negative number and Trim removes it,
                    ' so level 4 becomes "4" and the stored bid is "4P". NT gives, for example,
                    ' "3NT".
                    Grabar_Remate(Trim(Str(Nivel)) & "P")
                Case "Corazon"
                    Grabar_Remate(Trim(Str(Nivel)) & "C")
                Case "Diamante"
                    Grabar_Remate(Trim(Str(Nivel)) & "D")
                Case "Trebol"
                    Grabar_Remate(Trim(Str(Nivel)) & "T")
                Case "NT"
                    Grabar_Remate(Trim(Str(Nivel)) & "NT")
            End Select
            ' Clears the selection after saving, so the next strain click needs a new level.
            ibu_Nivel1.BorderColor = Color.White
            ibu_Nivel2.BorderColor = Color.White
            ibu_Nivel3.BorderColor = Color.White
            ibu_Nivel4.BorderColor = Color.White
            ibu_Nivel5.BorderColor = Color.White
            ibu_Nivel6.BorderColor = Color.White
            ibu_Nivel7.BorderColor = Color.White
        Else
            Leer_Remate(0)
        End If
    End Sub

    ''' <summary>
    ''' Takes the same prefix off the id, then stores "X" for double or "XX" for redouble.
    ''' </summary>
    Private Sub ibu_Doblo_Click(ByVal sender As System.Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles ibu_Doblo.Click, ibu_Redoblo.Click
        Dim ImagenClick As String = Right(sender.id, Len(sender.id) - 4)
        Select Case ImagenClick
            Case "Doblo"
                Grabar_Remate("X")
            Case "Redoblo"
                Grabar_Remate("XX")
        End Select
    End Sub
    ''' <summary>
    ''' Takes the text from character 7 of the id, so "img_S_10P" gives "10P". It is stored with "X"
    ''' in the seat position and a one-space alert. The seat becomes "Z", which SumaCardinal leaves
    ''' as it is, and the page then goes to the URL held in Session("ModoFormularios").
    ''' </summary>
    Private Sub Grabar_Salida(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles img_S_AP.Click, img_S_KP.Click, img_S_QP.Click, img_S_JP.Click, img_S_10P.Click, img_S_9P.Click, img_S_8P.Click, img_S_7P.Click, img_S_6P.Click, img_S_5P.Click, img_S_4P.Click, img_S_3P.Click, img_S_2P.Click, img_S_AC.Click, img_S_KC.Click, img_S_QC.Click, img_S_JC.Click, img_S_10C.Click, img_S_9C.Click, img_S_8C.Click, img_S_7C.Click, img_S_6C.Click, img_S_5C.Click, img_S_4C.Click, img_S_3C.Click, img_S_2C.Click, img_S_AD.Click, img_S_KD.Click, img_S_QD.Click, img_S_JD.Click, img_S_10D.Click, img_S_9D.Click, img_S_8D.Click, img_S_7D.Click, img_S_6D.Click, img_S_5D.Click, img_S_4D.Click, img_S_3D.Click, img_S_2D.Click, img_S_AT.Click, img_S_KT.Click, img_S_QT.Click, img_S_JT.Click, img_S_10T.Click, img_S_9T.Click, img_S_8T.Click, img_S_7T.Click, img_S_6T.Click, img_S_5T.Click, img_S_4T.Click, img_S_3T.Click, img_S_2T.Click

        Dim Pulsadas As String = Mid(sender.id, 7, Len(sender.id) - 6)
        obj_Remate.Add(Session("Mano"), "X", Pulsadas, " ")
        Session("PuntoCardinal") = "Z"
        Response.Redirect(Session("ModoFormularios"))
    End Sub

    ''' <summary>
    ''' Stores "?" for the current seat without moving the seat on, and adds a ProblemaRem record
    ''' for the hand. Nothing on this page makes the button visible again, so it stays hidden.
    ''' </summary>
    Private Sub ibu_Incognita_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles ibu_Incognita.Click
        obj_Remate.Add(Session("Mano"), Session("PuntoCardinal"), "?", " ")
        obj_ProblemaRem.Add(Session("Mano"), " ")
        obj_Remate.Leer(Request("mano"), tab_Remates, False, False)
        ibu_Incognita.Visible = False
    End Sub

    ''' <summary>
    ''' Leaves the page without storing anything, setting the seat to "Z" first.
    ''' </summary>
    Private Sub btn_OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_OK.Click
        Session("PuntoCardinal") = "Z"
        Response.Redirect(Session("ModoFormularios"))
    End Sub

    ''' <summary>
    ''' SeleccionNivel is the level just clicked, or 0 after a save or a refresh. The replay assumes
    ''' rows come back in the order the calls were made.
    ''' </summary>
    Private Sub Leer_Remate(ByVal SeleccionNivel As Byte)
        Dim ds_Remates As New DataSet
        Dim Nivel As Byte = 0, Palo As String = "", Doblo As String = ""
        Dim Pass As Byte = 0
        obj_Remate.Leer(Session("Mano"), tab_Remates, False, False)
        Dim PC_Remate As String, PC_Doblo As String
        ds_Remates = obj_Remate.Por_Mano(Session("Mano"))
        For Each dr_Remate As DataRow In ds_Remates.Tables(0).Rows
            ' A first character that is a digit marks a contract bid, read as a one-digit level
            ' followed by the strain. For example, "3NT" gives Nivel 3 and Palo "NT". A new
            ' contract makes a double available again and clears PC_Doblo.
            If IsNumeric(Left(dr_Remate("rem_Texto"), 1)) Then
                Nivel = Left(dr_Remate("rem_Texto"), 1)
                Palo = Right(dr_Remate("rem_Texto"), Len(dr_Remate("rem_Texto")) - 1)
                Doblo = "X"
                PC_Doblo = ""
            Else
                ' After X, only a redouble is offered; after XX, neither is offered.
                If dr_Remate("rem_Texto") = "X" Then
                    Doblo = "XX"
                    PC_Doblo = dr_Remate("rem_PC")
                End If
                If dr_Remate("rem_Texto") = "XX" Then
                    Doblo = "No"
                End If
            End If
            ' Keeps the seat of the latest contract bid, which Salida uses to pick whose cards to
            ' show.
            If IsNumeric(Left(dr_Remate("rem_Texto"), 1)) Then
                PC_Remate = dr_Remate("rem_PC")
            End If
            ' Counts only passes in a row: any other call, including "?", sets the count back to
            ' 0. For example, 1P PASS PASS PASS ends with Pass 3 and Nivel 1, which closes the
            ' bidding.
            If dr_Remate("rem_Texto") = "PASS" Then
                Pass = Pass + 1
            Else
                Pass = 0
            End If
        Next
        ' A level above the last contract opens every strain. With a last bid of 2C, picking 3
        ' makes Palo "" and offers all five strains, while picking 2 keeps "C" and offers only the
        ' higher ones.
        If SeleccionNivel > Nivel Then Palo = ""
        Posibles_remates(Nivel, Palo, Doblo, Pass)
        ' Three passes in a row after a contract bid, or four with none, close the bidding, so
        ' every bidding control is hidden and the cards of the seat after the last contract
        ' bidder, if any, are offered for the opening lead.
        If Pass > 3 Or (Pass > 2 And Nivel > 0) Then
            ibu_Alert.Visible = False
            ibu_Nivel1.Visible = False
            ibu_Nivel2.Visible = False
            ibu_Nivel3.Visible = False
            ibu_Nivel4.Visible = False
            ibu_Nivel5.Visible = False
            ibu_Nivel6.Visible = False
            ibu_Nivel7.Visible = False
            ibu_Trebol.Visible = False
            ibu_Diamante.Visible = False
            ibu_Corazon.Visible = False
            ibu_Pica.Visible = False
            ibu_NT.Visible = False
            ibu_Pass.Visible = False
            ibu_Doblo.Visible = False
            ibu_Redoblo.Visible = False
            Salida(PC_Remate)
        End If
    End Sub
    ''' <summary>
    ''' Only hides the levels below the last contract level (Nivel 3 hides 1 and 2) and never shows
    ''' a level again, so a level's visibility depends on state kept from earlier requests. It also
    ''' sets the strain and double buttons.
    ''' </summary>
    Sub Posibles_remates(ByVal Nivel As Byte, ByVal Palo As String, ByVal Doblo As String, ByVal CantPass As Integer)
        If Nivel > 1 Then ibu_Nivel1.Visible = False
        If Nivel > 2 Then ibu_Nivel2.Visible = False
        If Nivel > 3 Then ibu_Nivel3.Visible = False
        If Nivel > 4 Then ibu_Nivel4.Visible = False
        If Nivel > 5 Then ibu_Nivel5.Visible = False
        If Nivel > 6 Then ibu_Nivel6.Visible = False
        ' An empty Palo offers all five strains. After NT, every strain is shown again but that
        ' level is hidden, since no strain is left above NT at the same level.
        Select Case Palo
            Case ""
                ibu_NT.Visible = True
                ibu_Pica.Visible = True
                ibu_Corazon.Visible = True
                ibu_Diamante.Visible = True
                ibu_Trebol.Visible = True
            Case "NT"
                ibu_NT.Visible = True
                ibu_Pica.Visible = True
                ibu_Corazon.Visible = True
                ibu_Diamante.Visible = True
                ibu_Trebol.Visible = True
                If Nivel = 1 Then ibu_Nivel1.Visible = False
                If Nivel = 2 Then ibu_Nivel2.Visible = False
                If Nivel = 3 Then ibu_Nivel3.Visible = False
                If Nivel = 4 Then ibu_Nivel4.Visible = False
                If Nivel = 5 Then ibu_Nivel5.Visible = False
                If Nivel = 6 Then ibu_Nivel6.Visible = False
                If Nivel = 7 Then ibu_Nivel7.Visible = False
            ' Hides the last suit and every suit below it, in the order P, C, D, T. The NT button
            ' is left as it already was.
            Case "P"
                ibu_Pica.Visible = False
                ibu_Corazon.Visible = False
                ibu_Diamante.Visible = False
                ibu_Trebol.Visible = False
            Case "C"
                ibu_Corazon.Visible = False
                ibu_Diamante.Visible = False
                ibu_Trebol.Visible = False
            Case "D"
                ibu_Diamante.Visible = False
                ibu_Trebol.Visible = False
            Case "T"
                ibu_Trebol.Visible = False
        End Select
        ' An empty Doblo, meaning no contract yet, leaves both double buttons as they were.
        Select Case Doblo
            Case "X"
                ibu_Doblo.Visible = True
                ibu_Redoblo.Visible = False
            Case "XX"
                ibu_Doblo.Visible = False
                ibu_Redoblo.Visible = True
            Case "No"
                ibu_Doblo.Visible = False
                ibu_Redoblo.Visible = False
        End Select

    End Sub

End Class
