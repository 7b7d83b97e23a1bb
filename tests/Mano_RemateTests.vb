''' <summary>
''' What a user does on the hand page, reached through the start page as a user reaches it. Every
''' test opens a hand of its own, dealt by South, in a session of its own.
''' </summary>
Public Class Mano_RemateTests
    Implements IClassFixture(Of Sitio)

    ''' <summary>
    ''' Shared by every test in the class through the xUnit class fixture: one running site and one
    ''' database for all tests.
    ''' </summary>
    Private ReadOnly obj_Sitio As Sitio
    Private ReadOnly obj_Navegador As Navegador
    Private ReadOnly Mano As Integer

    ''' <summary>
    ''' xUnit builds a new instance per test, so each test gets its own Navegador (a fresh cookie
    ''' container, hence a fresh session) and a newly inserted hand. Opening the start page with
    ''' ?mano stores the hand, dealer and return page in that session and redirects, so Direccion
    ''' ends on Mano_Remate.aspx.
    ''' </summary>
    Public Sub New(ByVal obj_Sitio As Sitio)
        Me.obj_Sitio = obj_Sitio
        obj_Navegador = New Navegador(obj_Sitio)
        Mano = obj_Sitio.Mano()
        obj_Navegador.Abrir("Apelaciones.aspx?mano=" & Mano)
    End Sub

    ''' <summary>
    ''' One postback per control, in the order given, with no alert text sent.
    ''' </summary>
    Private Sub Pujar(ByVal ParamArray Controles() As String)
        For Each Control As String In Controles
            obj_Navegador.Pulsar(Control)
        Next
    End Sub

    <Fact>
    Public Sub Abrir_una_mano_muestra_tipo_dealer_vulnerabilidad_y_manos()
        ' The expected texts are the values Sitio.Mano inserts: man_N_P is AK1092, man_E_T is A,
        ' man_S_D is AK3 and man_W_C is 865.
        Assert.EndsWith("/Mano_Remate.aspx?mano=" & Mano, obj_Navegador.Direccion.ToString())
        Assert.Equal("Equipos", obj_Navegador.Texto("lbl_Tipo"))
        Assert.Equal("S", obj_Navegador.Texto("lbl_Dealer"))
        Assert.Equal("Nadie", obj_Navegador.Texto("lbl_vul"))
        Assert.Equal("AK1092", obj_Navegador.Texto("lbl_NP"))
        Assert.Equal("A", obj_Navegador.Texto("lbl_ET"))
        Assert.Equal("AK3", obj_Navegador.Texto("lbl_SD"))
        Assert.Equal("865", obj_Navegador.Texto("lbl_WC"))
    End Sub

    <Fact>
    Public Sub La_lista_de_apelaciones_enlaza_cada_mano()
        Assert.Contains("id=""hli_Lista"" href=""Apelaciones.aspx""", obj_Navegador.Html)
        obj_Navegador.Abrir("Apelaciones.aspx")
        Assert.Contains("href=""Apelaciones.aspx?mano=" & Mano & """", obj_Navegador.Html)
    End Sub

    <Fact>
    Public Sub Nivel_y_palo_graban_el_remate_del_turno_y_dejan_solo_los_mayores()
        ' A strain with no level marked saves nothing.
        Pujar("ibu_Pica")
        ' Remates reads only the bid table, so an empty array means no row was saved.
        Assert.Empty(obj_Navegador.Remates())

        Pujar("ibu_Nivel1")
        ' The selected level is shown by a red border on its button rather than by a separate
        ' state field.
        Assert.Contains("id=""ibu_Nivel1"" src=""img/blanco.png"" alt=""1"" style=""border-color:Red;", obj_Navegador.Html)
        Pujar("ibu_Trebol", "ibu_Nivel2", "ibu_Corazon")
        ' Each row joins seat, bid and alert with spaces, so an empty alert leaves a trailing
        ' space. South bids first as dealer, then West.
        Assert.Equal({"S 1T ", "W 2C "}, obj_Navegador.Remates())
        ' Visible only checks that the id appears in the HTML, so a hidden server control, which
        ' renders nothing, counts as not visible.
        Assert.False(obj_Navegador.Visible("ibu_Nivel1"))
        Assert.False(obj_Navegador.Visible("ibu_Trebol"))
        Assert.False(obj_Navegador.Visible("ibu_Diamante"))
        Assert.False(obj_Navegador.Visible("ibu_Corazon"))
        Assert.True(obj_Navegador.Visible("ibu_Nivel2"))
        Assert.True(obj_Navegador.Visible("ibu_Pica"))
        Assert.True(obj_Navegador.Visible("ibu_NT"))

        ' A higher level offers every strain again.
        Pujar("ibu_Nivel3")
        Assert.True(obj_Navegador.Visible("ibu_Trebol"))
    End Sub

    <Fact>
    Public Sub Pass_graba_PASS_y_pasa_el_turno()
        Pujar("ibu_Pass", "ibu_Pass")
        Assert.Equal({"S PASS ", "W PASS "}, obj_Navegador.Remates())
    End Sub

    <Fact>
    Public Sub Tras_un_contrato_solo_X_tras_X_solo_XX_tras_XX_ninguno()
        Assert.False(obj_Navegador.Visible("ibu_Doblo"))
        Pujar("ibu_Nivel1", "ibu_Trebol")
        Assert.True(obj_Navegador.Visible("ibu_Doblo"))
        Assert.False(obj_Navegador.Visible("ibu_Redoblo"))
        Pujar("ibu_Doblo")
        Assert.False(obj_Navegador.Visible("ibu_Doblo"))
        Assert.True(obj_Navegador.Visible("ibu_Redoblo"))
        Pujar("ibu_Redoblo")
        Assert.False(obj_Navegador.Visible("ibu_Doblo"))
        Assert.False(obj_Navegador.Visible("ibu_Redoblo"))
        Assert.Equal({"S 1T ", "W X ", "N XX "}, obj_Navegador.Remates())
    End Sub

    <Fact>
    Public Sub El_alert_se_graba_con_el_remate_siguiente()
        Pujar("ibu_Alert")
        Assert.True(obj_Navegador.Visible("txt_Alert"))
        Pujar("ibu_Alert")
        Assert.False(obj_Navegador.Visible("txt_Alert"))
        Pujar("ibu_Alert")
        ' Pulsar copies only hidden fields, so the alert box text must be sent again on each click
        ' while the box shows. The alert is saved with the bid that the strain click completes.
        obj_Navegador.Pulsar("ibu_Nivel1", "Stayman")
        obj_Navegador.Pulsar("ibu_NT", "Stayman")
        Assert.Equal({"S 1NT Stayman"}, obj_Navegador.Remates())
        Assert.False(obj_Navegador.Visible("txt_Alert"))
        Pujar("ibu_Pass")
        Assert.Equal("W PASS ", obj_Navegador.Remates()(1))
    End Sub

    <Fact>
    Public Sub Incognita_graba_un_problema_sin_pasar_el_turno()
        Pujar("ibu_Incognita")
        ' The turn stays with South, so the next Pass is also South's.
        Assert.Equal({"S ?  "}, obj_Navegador.Remates())
        Assert.False(obj_Navegador.Visible("ibu_Incognita"))
        ' Sitio.Consulta returns the raw ExecuteScalar value, and SQLite count comes back as a
        ' Long, so the expected value is 1L.
        Assert.Equal(1L, obj_Sitio.Consulta("SELECT count(*) FROM ProblemasRem WHERE prr_Mano = @p0", Mano))
        Pujar("ibu_Pass")
        Assert.Equal("S PASS ", obj_Navegador.Remates()(1))
    End Sub

    <Fact>
    Public Sub Tres_pases_cierran_el_remate_y_ofrecen_la_salida_del_siguiente_al_contrato()
        ' Three passes before any contract leave East free to open. East's 1T resets the
        ' count of passes; after three more, South (after East) leads.
        Pujar("ibu_Pass", "ibu_Pass", "ibu_Pass")
        Assert.True(obj_Navegador.Visible("ibu_Nivel1"))
        Pujar("ibu_Nivel1", "ibu_Trebol", "ibu_Pass", "ibu_Pass")
        Assert.True(obj_Navegador.Visible("ibu_Pass"))
        Pujar("ibu_Pass")
        ' Once the auction is closed, every bidding control is gone from the page, not just
        ' disabled.
        For Each Control As String In {"ibu_Nivel1", "ibu_Nivel7", "ibu_Trebol", "ibu_NT", "ibu_Pass", "ibu_Doblo", "ibu_Alert", "ibu_Incognita"}
            Assert.False(obj_Navegador.Visible(Control), Control)
        Next
        Assert.True(obj_Navegador.Visible("lbl_Salida"))
        ' These are South's holding from Sitio.Mano, in the stored suit order P, C, D, T. For
        ' example, man_S_P J53 gives JP, 5P and 3P.
        Assert.Equal({"JP", "5P", "3P", "JC", "7C", "2C", "AD", "KD", "3D", "QT", "JT", "7T", "4T"}, obj_Navegador.Cartas())

        ' The return to the start page comes from the ModoFormularios value the start page put in
        ' the session. The lead is saved as a bid of seat X.
        Pujar("img_S_JP")
        Assert.EndsWith("/Apelaciones.aspx", obj_Navegador.Direccion.ToString())
        Assert.Equal("JP", CStr(obj_Sitio.Consulta("SELECT rem_Texto FROM Remates WHERE rem_Mano = @p0 AND rem_PC = @p1", Mano, "X")))
    End Sub

    <Fact>
    Public Sub OK_vuelve_a_Apelaciones()
        ' A btn_ control is posted as name=OK, not as the .x/.y pair of an image button.
        Pujar("btn_OK")
        Assert.EndsWith("/Apelaciones.aspx", obj_Navegador.Direccion.ToString())
    End Sub

End Class
