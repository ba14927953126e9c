Namespace ASP
Public Class ip_ipdashboard_aspx
    Inherits Global.IP_IPDashboard

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/IP/IPDashboard.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource
            Dim dependencies(1) As String
            dependencies(0) = "~/IP/IPDashboard.aspx"
            dependencies(1) = "~/IP/IPDashboard.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Dim autoEventWireup As Boolean = False
            Return autoEventWireup
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control3() As System.Web.UI.HtmlControls.HtmlMeta
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlMeta
        __ctrl = New System.Web.UI.HtmlControls.HtmlMeta
        __ctrl.Content = "width=device-width, initial-scale=1.0, maximum-scale=1.0, user-scalable=0"
        __ctrl.Name = "viewport"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control4() As System.Web.UI.HtmlControls.HtmlTitle
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTitle
        Dim __parser1 As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlTitle
        __parser1 = __ctrl
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("IP Dashboard"))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control5() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlLink
        __parser1 = __ctrl
        __ctrl.Href = "../CSS/EMRStyle.css"
        __parser1.SetAttribute("rel", "Stylesheet")
        __parser1.SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control6() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlLink
        __parser1 = __ctrl
        __ctrl.Href = "../css/EMRPatientRecord.css"
        __parser1.SetAttribute("rel", "stylesheet")
        __parser1.SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control7() As System.Web.UI.HtmlControls.HtmlLink
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlLink
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlLink
        __parser1 = __ctrl
        __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        __parser1.SetAttribute("rel", "stylesheet")
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control2() As System.Web.UI.HtmlControls.HtmlHead
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlHead
        Dim __parser1 As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlHead("head")
        __parser1 = __ctrl
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlMeta
        __ctrl3 = Me.__BuildControl__control3
        __parser1.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTitle
        __ctrl4 = Me.__BuildControl__control4
        __parser1.AddParsedSubObject(__ctrl4)
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlLink
        __ctrl5 = Me.__BuildControl__control5
        __parser1.AddParsedSubObject(__ctrl5)
        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlLink
        __ctrl6 = Me.__BuildControl__control6
        __parser1.AddParsedSubObject(__ctrl6)
        Dim __ctrl7 As System.Web.UI.HtmlControls.HtmlLink
        __ctrl7 = Me.__BuildControl__control7
        __parser1.AddParsedSubObject(__ctrl7)
        __parser1.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(661, 4962, True))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control8() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "W"
        __ctrl.Text = "Weekly"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control9() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "M"
        __ctrl.Text = "Monthly"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control10() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Y"
        __ctrl.Selected = True
        __ctrl.Text = "Yearly"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbBOR() As System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        Dim __parser2 As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbBOR = __ctrl
        __parser1 = __ctrl
        __parser2 = __ctrl
        __ctrl.ID = "cmbBOR"
        __parser1.SetAttribute("style", "margin-left:10%; background-color:rgb(116, 195, 239); border:1px solid #FFFFFF")
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control8
        __parser2.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.WebControls.ListItem
        __ctrl3 = Me.__BuildControl__control9
        __parser2.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.ListItem
        __ctrl4 = Me.__BuildControl__control10
        __parser2.AddParsedSubObject(__ctrl4)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control11() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "W"
        __ctrl.Text = "Weekly"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control12() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "M"
        __ctrl.Text = "Monthly"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control13() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Y"
        __ctrl.Selected = True
        __ctrl.Text = "Yearly"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbIP() As System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        Dim __parser2 As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbIP = __ctrl
        __parser1 = __ctrl
        __parser2 = __ctrl
        __ctrl.ID = "cmbIP"
        __parser1.SetAttribute("style", "margin-left:10%; background-color:rgb(116, 195, 239); border:1px solid #FFFFFF")
        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control11
        __parser2.AddParsedSubObject(__ctrl2)
        Dim __ctrl3 As System.Web.UI.WebControls.ListItem
        __ctrl3 = Me.__BuildControl__control12
        __parser2.AddParsedSubObject(__ctrl3)
        Dim __ctrl4 As System.Web.UI.WebControls.ListItem
        __ctrl4 = Me.__BuildControl__control13
        __parser2.AddParsedSubObject(__ctrl4)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control15() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Text = "--Select--"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control14(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control15
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDdlHospital() As System.Web.UI.WebControls.DropDownList
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.DdlHospital = __ctrl
        __parser1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DdlHospital"
        __parser1.SetAttribute("class", "chooseCombo")
        __ctrl.Width = New System.Web.UI.WebControls.Unit(181.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control14(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control17() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Text = "--Select--"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control16(ByVal __ctrl As System.Web.UI.WebControls.ListItemCollection)
        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control17
        __ctrl.Add(__ctrl1)
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlDdlCounter() As System.Web.UI.WebControls.DropDownList
        Dim __ctrl As System.Web.UI.WebControls.DropDownList
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.WebControls.DropDownList
        Me.DdlCounter = __ctrl
        __parser1 = __ctrl
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "DdlCounter"
        __parser1.SetAttribute("class", "chooseCombo")
        __ctrl.Width = New System.Web.UI.WebControls.Unit(181.0R, System.Web.UI.WebControls.UnitType.Pixel)
        Me.__BuildControl__control16(__ctrl.Items)
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdhocod() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdhocod = __ctrl
        __parser1 = __ctrl
        __ctrl.ID = "hdhocod"
        __parser1.SetAttribute("type", "hidden")
        __ctrl.Value = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdcounter() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdcounter = __ctrl
        __parser1 = __ctrl
        __ctrl.ID = "hdcounter"
        __parser1.SetAttribute("type", "hidden")
        __ctrl.Value = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdblcode() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdblcode = __ctrl
        __parser1 = __ctrl
        __ctrl.ID = "hdblcode"
        __parser1.SetAttribute("type", "hidden")
        __ctrl.Value = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdopdcode() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdopdcode = __ctrl
        __parser1 = __ctrl
        __ctrl.ID = "hdopdcode"
        __parser1.SetAttribute("type", "hidden")
        __ctrl.Value = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlhdoutletname() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __parser1 As System.Web.UI.IAttributeAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        Me.hdoutletname = __ctrl
        __parser1 = __ctrl
        __ctrl.ID = "hdoutletname"
        __parser1.SetAttribute("type", "hidden")
        __ctrl.Value = ""
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlform1() As System.Web.UI.HtmlControls.HtmlForm
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlForm
        Dim __parser1 As System.Web.UI.IParserAccessor
        __ctrl = New System.Web.UI.HtmlControls.HtmlForm
        Me.form1 = __ctrl
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlForm = __ctrl
        __parser1 = __ctrl
        __ctrl1.ID = "form1"
        __parser1.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5674, 380, True))
        Dim __ctrl17 As System.Web.UI.HtmlControls.HtmlSelect
        __ctrl17 = Me.__BuildControlcmbBOR
        __parser1.AddParsedSubObject(__ctrl17)
        __parser1.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6401, 172, True))
        Dim __ctrl18 As System.Web.UI.HtmlControls.HtmlSelect
        __ctrl18 = Me.__BuildControlcmbIP
        __parser1.AddParsedSubObject(__ctrl18)
        __parser1.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6919, 198, True))
        Dim __ctrl19 As System.Web.UI.WebControls.DropDownList
        __ctrl19 = Me.__BuildControlDdlHospital
        __parser1.AddParsedSubObject(__ctrl19)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                  " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                " & _
                    "</td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <" & _
                    "td width=""20%"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    Counter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </" & _
                    "td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                <td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))
        Dim __ctrl20 As System.Web.UI.WebControls.DropDownList
        __ctrl20 = Me.__BuildControlDdlCounter
        __parser1.AddParsedSubObject(__ctrl20)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "))
        Dim __ctrl21 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl21 = Me.__BuildControlhdhocod
        __parser1.AddParsedSubObject(__ctrl21)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                    "))
        Dim __ctrl22 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl22 = Me.__BuildControlhdcounter
        __parser1.AddParsedSubObject(__ctrl22)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "))
        Dim __ctrl23 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl23 = Me.__BuildControlhdblcode
        __parser1.AddParsedSubObject(__ctrl23)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                     "))
        Dim __ctrl24 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl24 = Me.__BuildControlhdopdcode
        __parser1.AddParsedSubObject(__ctrl24)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                      "))
        Dim __ctrl25 As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl25 = Me.__BuildControlhdoutletname
        __parser1.AddParsedSubObject(__ctrl25)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            </tab" & _
                    "le>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "            <table id=""tbloutlet"" width=""100%"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "        </t" & _
                    "able>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "      " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControlTree(ByVal __ctrl As ip_ipdashboard_aspx)
        Me.InitializeCulture
        Dim __parser1 As System.Web.UI.IParserAccessor
        __parser1 = __ctrl
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3" & _
                    ".org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlHead
        __ctrl2 = Me.__BuildControl__control2
        __parser1.AddParsedSubObject(__ctrl2)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "<body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "    "))
        Dim __ctrl26 As System.Web.UI.HtmlControls.HtmlForm
        __ctrl26 = Me.__BuildControlform1
        __parser1.AddParsedSubObject(__ctrl26)
        __parser1.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</body>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "</ht" & _
                    "ml>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)))
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput
    End Sub

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1430990953
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub

End Class
End Namespace
