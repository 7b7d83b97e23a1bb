Partial Public Class Apelaciones

    '''<summary>
    '''tab_Apelaciones control.
    '''</summary>
    Protected WithEvents tab_Apelaciones As Global.System.Web.UI.WebControls.Table
End Class
