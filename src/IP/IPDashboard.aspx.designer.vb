' The page's control fields: the part of IP_IPDashboard that the page compiler writes from
' the markup's runat="server" elements, and that the compiled page class ASP.ip_ipdashboard_aspx
' assigns.
Partial Public Class IP_IPDashboard

    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm

    Protected WithEvents cmbBOR As Global.System.Web.UI.HtmlControls.HtmlSelect

    Protected WithEvents cmbIP As Global.System.Web.UI.HtmlControls.HtmlSelect

    Protected WithEvents DdlHospital As Global.System.Web.UI.WebControls.DropDownList

    Protected WithEvents DdlCounter As Global.System.Web.UI.WebControls.DropDownList

    Protected WithEvents hdhocod As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents hdcounter As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents hdblcode As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents hdopdcode As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    Protected WithEvents hdoutletname As Global.System.Web.UI.HtmlControls.HtmlInputHidden
End Class
