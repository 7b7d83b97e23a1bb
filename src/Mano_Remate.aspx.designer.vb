Partial Public Class Mano_Remate

    '''<summary>
    '''hli_Lista control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hli_Lista As Global.System.Web.UI.WebControls.HyperLink

    '''<summary>
    '''lbl_Tipo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_Tipo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_Dealer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_Dealer As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_vul control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_vul As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_NP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_NP As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_NC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_NC As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_ND control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_ND As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_NT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_NT As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_WP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_WP As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_WC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_WC As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_WD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_WD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_WT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_WT As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_N control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_N As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_W control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_W As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_E control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_E As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_S control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_S As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_EP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_EP As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_EC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_EC As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_ED control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_ED As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_ET control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_ET As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_SP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_SP As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_SC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_SC As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_SD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_SD As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''lbl_ST control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_ST As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''ibu_Alert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Alert As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''txt_Alert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txt_Alert As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''ibu_Nivel1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Nivel1 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Nivel2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Nivel2 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Nivel3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Nivel3 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Nivel4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Nivel4 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Nivel5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Nivel5 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Nivel6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Nivel6 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Nivel7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Nivel7 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Incognita control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Incognita As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Pass control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Pass As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Trebol control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Trebol As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Diamante control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Diamante As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Corazon control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Corazon As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Pica control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Pica As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_NT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_NT As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Doblo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Doblo As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''ibu_Redoblo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ibu_Redoblo As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''tab_Remates control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents tab_Remates As Global.System.Web.UI.WebControls.Table

    '''<summary>
    '''lbl_Salida control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents lbl_Salida As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''img_S_P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_AP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_AP As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_KP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_KP As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_QP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_QP As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_JP control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_JP As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_10P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_10P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_9P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_9P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_8P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_8P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_7P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_7P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_6P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_6P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_5P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_5P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_4P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_4P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_3P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_3P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_2P control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_2P As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_AC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_AC As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_KC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_KC As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_QC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_QC As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_JC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_JC As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_10C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_10C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_9C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_9C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_8C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_8C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_7C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_7C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_6C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_6C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_5C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_5C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_4C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_4C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_3C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_3C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_2C control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_2C As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_AD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_AD As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_KD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_KD As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_QD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_QD As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_JD control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_JD As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_10D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_10D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_9D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_9D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_8D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_8D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_7D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_7D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_6D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_6D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_5D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_5D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_4D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_4D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_3D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_3D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_2D control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_2D As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_AT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_AT As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_KT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_KT As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_QT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_QT As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_JT control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_JT As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_10T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_10T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_9T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_9T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_8T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_8T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_7T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_7T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_6T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_6T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_5T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_5T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_4T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_4T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_3T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_3T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_2T control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_2T As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''btn_OK control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btn_OK As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''Form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    '''<summary>
    '''img_S_PQ control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_PQ As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_PJ control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_PJ As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P10 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P9 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P8 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P7 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P6 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P5 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P4 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P3 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_P2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_P2 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_CA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_CA As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_CK control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_CK As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_CQ control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_CQ As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_CJ control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_CJ As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C10 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C9 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C8 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C7 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C6 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C5 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C4 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C3 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_C2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_C2 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_DA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_DA As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_DK control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_DK As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_DQ control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_DQ As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_DJ control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_DJ As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D10 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D9 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D8 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D7 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D6 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D5 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D4 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D3 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_D2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_D2 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_TA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_TA As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_TK control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_TK As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_TQ control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_TQ As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_TJ control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_TJ As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T10 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T9 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T8 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T7 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T6 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T5 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T4 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T3 As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''img_S_T2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents img_S_T2 As Global.System.Web.UI.WebControls.ImageButton
End Class
