' Code-behind for a web page; its class adds only an empty load handler to the base page.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Net.Mail
Imports System.Web.UI
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports System.Xml.XPath
Imports System.Web.UI.Page
Imports System.Web.UI.HtmlControls

Partial Class IP_IPDashboard
    Inherits System.Web.UI.Page


    ''' <summary>
    ''' Runs when the page loads, postbacks included; with an empty body it does no work of its own.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load


    End Sub
End Class
