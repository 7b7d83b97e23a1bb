<%@ Page Language="C#" AutoEventWireup="false" Inherits="Bridge.Mano_Remate" %>
<!DOCTYPE html>
<html>
<head><title>Remate</title></head>
<body>
<form id="Form1" method="post" runat="server">
<p><asp:HyperLink id="hli_Lista" runat="server" /></p>
<p>Tipo: <asp:Label id="lbl_Tipo" runat="server" /> Dealer: <asp:Label id="lbl_Dealer" runat="server" /> Vulnerable: <asp:Label id="lbl_vul" runat="server" /></p>
<table>
<tr><td></td><td><asp:Label id="lbl_N" runat="server" Text="N" /><br />P <asp:Label id="lbl_NP" runat="server" /><br />C <asp:Label id="lbl_NC" runat="server" /><br />D <asp:Label id="lbl_ND" runat="server" /><br />T <asp:Label id="lbl_NT" runat="server" /></td><td></td></tr>
<tr><td><asp:Label id="lbl_W" runat="server" Text="W" /><br />P <asp:Label id="lbl_WP" runat="server" /><br />C <asp:Label id="lbl_WC" runat="server" /><br />D <asp:Label id="lbl_WD" runat="server" /><br />T <asp:Label id="lbl_WT" runat="server" /></td><td></td><td><asp:Label id="lbl_E" runat="server" Text="E" /><br />P <asp:Label id="lbl_EP" runat="server" /><br />C <asp:Label id="lbl_EC" runat="server" /><br />D <asp:Label id="lbl_ED" runat="server" /><br />T <asp:Label id="lbl_ET" runat="server" /></td></tr>
<tr><td></td><td><asp:Label id="lbl_S" runat="server" Text="S" /><br />P <asp:Label id="lbl_SP" runat="server" /><br />C <asp:Label id="lbl_SC" runat="server" /><br />D <asp:Label id="lbl_SD" runat="server" /><br />T <asp:Label id="lbl_ST" runat="server" /></td><td></td></tr>
</table>
<asp:Table id="tab_Remates" runat="server" GridLines="Both" />
<p>
<asp:ImageButton id="ibu_Nivel1" runat="server" ImageUrl="img/blanco.png" AlternateText="1" />
<asp:ImageButton id="ibu_Nivel2" runat="server" ImageUrl="img/blanco.png" AlternateText="2" />
<asp:ImageButton id="ibu_Nivel3" runat="server" ImageUrl="img/blanco.png" AlternateText="3" />
<asp:ImageButton id="ibu_Nivel4" runat="server" ImageUrl="img/blanco.png" AlternateText="4" />
<asp:ImageButton id="ibu_Nivel5" runat="server" ImageUrl="img/blanco.png" AlternateText="5" />
<asp:ImageButton id="ibu_Nivel6" runat="server" ImageUrl="img/blanco.png" AlternateText="6" />
<asp:ImageButton id="ibu_Nivel7" runat="server" ImageUrl="img/blanco.png" AlternateText="7" />
</p>
<p>
<asp:ImageButton id="ibu_Trebol" runat="server" ImageUrl="img/blanco.png" AlternateText="T" />
<asp:ImageButton id="ibu_Diamante" runat="server" ImageUrl="img/blanco.png" AlternateText="D" />
<asp:ImageButton id="ibu_Corazon" runat="server" ImageUrl="img/blanco.png" AlternateText="C" />
<asp:ImageButton id="ibu_Pica" runat="server" ImageUrl="img/blanco.png" AlternateText="P" />
<asp:ImageButton id="ibu_NT" runat="server" ImageUrl="img/blanco.png" AlternateText="NT" />
<asp:ImageButton id="ibu_Pass" runat="server" ImageUrl="img/blanco.png" AlternateText="PASS" />
<asp:ImageButton id="ibu_Doblo" runat="server" ImageUrl="img/blanco.png" AlternateText="X" Visible="False" />
<asp:ImageButton id="ibu_Redoblo" runat="server" ImageUrl="img/blanco.png" AlternateText="XX" Visible="False" />
<asp:ImageButton id="ibu_Incognita" runat="server" ImageUrl="img/blanco.png" AlternateText="?" />
<asp:ImageButton id="ibu_Alert" runat="server" ImageUrl="img/blanco.png" AlternateText="Alert" />
<asp:TextBox id="txt_Alert" runat="server" Visible="False" />
</p>
<p><asp:Label id="lbl_Salida" runat="server" Text="Salida" Visible="False" /></p>
<p><asp:ImageButton id="img_S_P" runat="server" ImageUrl="img/blanco.png" AlternateText="P" Visible="False" />
<asp:ImageButton id="img_S_AP" runat="server" ImageUrl="img/blanco.png" AlternateText="AP" Visible="False" />
<asp:ImageButton id="img_S_KP" runat="server" ImageUrl="img/blanco.png" AlternateText="KP" Visible="False" />
<asp:ImageButton id="img_S_QP" runat="server" ImageUrl="img/blanco.png" AlternateText="QP" Visible="False" />
<asp:ImageButton id="img_S_JP" runat="server" ImageUrl="img/blanco.png" AlternateText="JP" Visible="False" />
<asp:ImageButton id="img_S_10P" runat="server" ImageUrl="img/blanco.png" AlternateText="10P" Visible="False" />
<asp:ImageButton id="img_S_9P" runat="server" ImageUrl="img/blanco.png" AlternateText="9P" Visible="False" />
<asp:ImageButton id="img_S_8P" runat="server" ImageUrl="img/blanco.png" AlternateText="8P" Visible="False" />
<asp:ImageButton id="img_S_7P" runat="server" ImageUrl="img/blanco.png" AlternateText="7P" Visible="False" />
<asp:ImageButton id="img_S_6P" runat="server" ImageUrl="img/blanco.png" AlternateText="6P" Visible="False" />
<asp:ImageButton id="img_S_5P" runat="server" ImageUrl="img/blanco.png" AlternateText="5P" Visible="False" />
<asp:ImageButton id="img_S_4P" runat="server" ImageUrl="img/blanco.png" AlternateText="4P" Visible="False" />
<asp:ImageButton id="img_S_3P" runat="server" ImageUrl="img/blanco.png" AlternateText="3P" Visible="False" />
<asp:ImageButton id="img_S_2P" runat="server" ImageUrl="img/blanco.png" AlternateText="2P" Visible="False" />
</p>
<p><asp:ImageButton id="img_S_C" runat="server" ImageUrl="img/blanco.png" AlternateText="C" Visible="False" />
<asp:ImageButton id="img_S_AC" runat="server" ImageUrl="img/blanco.png" AlternateText="AC" Visible="False" />
<asp:ImageButton id="img_S_KC" runat="server" ImageUrl="img/blanco.png" AlternateText="KC" Visible="False" />
<asp:ImageButton id="img_S_QC" runat="server" ImageUrl="img/blanco.png" AlternateText="QC" Visible="False" />
<asp:ImageButton id="img_S_JC" runat="server" ImageUrl="img/blanco.png" AlternateText="JC" Visible="False" />
<asp:ImageButton id="img_S_10C" runat="server" ImageUrl="img/blanco.png" AlternateText="10C" Visible="False" />
<asp:ImageButton id="img_S_9C" runat="server" ImageUrl="img/blanco.png" AlternateText="9C" Visible="False" />
<asp:ImageButton id="img_S_8C" runat="server" ImageUrl="img/blanco.png" AlternateText="8C" Visible="False" />
<asp:ImageButton id="img_S_7C" runat="server" ImageUrl="img/blanco.png" AlternateText="7C" Visible="False" />
<asp:ImageButton id="img_S_6C" runat="server" ImageUrl="img/blanco.png" AlternateText="6C" Visible="False" />
<asp:ImageButton id="img_S_5C" runat="server" ImageUrl="img/blanco.png" AlternateText="5C" Visible="False" />
<asp:ImageButton id="img_S_4C" runat="server" ImageUrl="img/blanco.png" AlternateText="4C" Visible="False" />
<asp:ImageButton id="img_S_3C" runat="server" ImageUrl="img/blanco.png" AlternateText="3C" Visible="False" />
<asp:ImageButton id="img_S_2C" runat="server" ImageUrl="img/blanco.png" AlternateText="2C" Visible="False" />
</p>
<p><asp:ImageButton id="img_S_D" runat="server" ImageUrl="img/blanco.png" AlternateText="D" Visible="False" />
<asp:ImageButton id="img_S_AD" runat="server" ImageUrl="img/blanco.png" AlternateText="AD" Visible="False" />
<asp:ImageButton id="img_S_KD" runat="server" ImageUrl="img/blanco.png" AlternateText="KD" Visible="False" />
<asp:ImageButton id="img_S_QD" runat="server" ImageUrl="img/blanco.png" AlternateText="QD" Visible="False" />
<asp:ImageButton id="img_S_JD" runat="server" ImageUrl="img/blanco.png" AlternateText="JD" Visible="False" />
<asp:ImageButton id="img_S_10D" runat="server" ImageUrl="img/blanco.png" AlternateText="10D" Visible="False" />
<asp:ImageButton id="img_S_9D" runat="server" ImageUrl="img/blanco.png" AlternateText="9D" Visible="False" />
<asp:ImageButton id="img_S_8D" runat="server" ImageUrl="img/blanco.png" AlternateText="8D" Visible="False" />
<asp:ImageButton id="img_S_7D" runat="server" ImageUrl="img/blanco.png" AlternateText="7D" Visible="False" />
<asp:ImageButton id="img_S_6D" runat="server" ImageUrl="img/blanco.png" AlternateText="6D" Visible="False" />
<asp:ImageButton id="img_S_5D" runat="server" ImageUrl="img/blanco.png" AlternateText="5D" Visible="False" />
<asp:ImageButton id="img_S_4D" runat="server" ImageUrl="img/blanco.png" AlternateText="4D" Visible="False" />
<asp:ImageButton id="img_S_3D" runat="server" ImageUrl="img/blanco.png" AlternateText="3D" Visible="False" />
<asp:ImageButton id="img_S_2D" runat="server" ImageUrl="img/blanco.png" AlternateText="2D" Visible="False" />
</p>
<p><asp:ImageButton id="img_S_T" runat="server" ImageUrl="img/blanco.png" AlternateText="T" Visible="False" />
<asp:ImageButton id="img_S_AT" runat="server" ImageUrl="img/blanco.png" AlternateText="AT" Visible="False" />
<asp:ImageButton id="img_S_KT" runat="server" ImageUrl="img/blanco.png" AlternateText="KT" Visible="False" />
<asp:ImageButton id="img_S_QT" runat="server" ImageUrl="img/blanco.png" AlternateText="QT" Visible="False" />
<asp:ImageButton id="img_S_JT" runat="server" ImageUrl="img/blanco.png" AlternateText="JT" Visible="False" />
<asp:ImageButton id="img_S_10T" runat="server" ImageUrl="img/blanco.png" AlternateText="10T" Visible="False" />
<asp:ImageButton id="img_S_9T" runat="server" ImageUrl="img/blanco.png" AlternateText="9T" Visible="False" />
<asp:ImageButton id="img_S_8T" runat="server" ImageUrl="img/blanco.png" AlternateText="8T" Visible="False" />
<asp:ImageButton id="img_S_7T" runat="server" ImageUrl="img/blanco.png" AlternateText="7T" Visible="False" />
<asp:ImageButton id="img_S_6T" runat="server" ImageUrl="img/blanco.png" AlternateText="6T" Visible="False" />
<asp:ImageButton id="img_S_5T" runat="server" ImageUrl="img/blanco.png" AlternateText="5T" Visible="False" />
<asp:ImageButton id="img_S_4T" runat="server" ImageUrl="img/blanco.png" AlternateText="4T" Visible="False" />
<asp:ImageButton id="img_S_3T" runat="server" ImageUrl="img/blanco.png" AlternateText="3T" Visible="False" />
<asp:ImageButton id="img_S_2T" runat="server" ImageUrl="img/blanco.png" AlternateText="2T" Visible="False" />
</p>
<asp:Button id="btn_OK" runat="server" Text="OK" />
</form>
</body>
</html>
