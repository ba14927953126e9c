<%@ Page Language="VB" AutoEventWireup="false" CodeFile="IPDashboard.aspx.vb" Inherits="IP_IPDashboard" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server"><meta name="viewport" content="width=device-width, initial-scale=1.0, maximum-scale=1.0, user-scalable=0" /><title>IP Dashboard</title><link href="../CSS/EMRStyle.css" rel="Stylesheet" type="text/css" /><link href="../css/EMRPatientRecord.css" rel="stylesheet" type="text/css" /><link href="../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" rel="stylesheet" />
    <script language="javascript" type="text/javascript" src="../js/JQueryUI.js?v1.0"></script>
   <script language="javascript" type="text/javascript" >       
$(document).ready(function () {  
   $('#CPH1_basedate').hide();
$('#CPH1_basedate1').hide();
 
});   
      
function viewgraph() {
    var bor = window.document.getElementById("cmbBOR")
    var bortext = bor.options[bor.selectedIndex].text;
    var ip = window.document.getElementById("cmbIP")
    var iptext = ip.options[ip.selectedIndex].text;
    if (bortext == 'Yearly') {    
    $('#CPH1_basedate1').hide();
    $('#CPH1_basedate').show(); 
    }
    if (bortext != 'Yearly') {
        $('#CPH1_basedate1').show();
        $('#CPH1_basedate').hide();
    }       

}
function btnviewfilters_dash() {

    var bor = window.document.getElementById("cmbBOR")
    var bortext1 = bor.options[bor.selectedIndex].text;
    var ip = window.document.getElementById("cmbIP")
    var iptext = ip.options[ip.selectedIndex].text;
    if (bortext1 == 'Yearly') {
        var bor = window.document.getElementById("cmbBOR")
        var bortext = bor.options[bor.selectedIndex].text;
        var hosp = window.document.getElementById("CPH1_DdlHospital")
        var hosptext = hosp.options[hosp.selectedIndex].text;
        var ip = window.document.getElementById("cmbIP")
        var iptext = ip.options[ip.selectedIndex].text;    
        var objip;
        var strrcode;
        var opdcode;
        var counter;
        var oulet;
        var barname;
        var BaseDate;
        var barlabel;
        var ip = window.document.getElementById("cmbIP")
        var iptext = ip.options[ip.selectedIndex].text;
        var bor = window.document.getElementById("cmbBOR");
        var bortext = bor.options[bor.selectedIndex].text;
        var bortext = bortext;
        objip = "IP";
        strrcode = "39";
        opdcode = "0";
        oulet = "0"; 
        counter = "0";
        barname = iptext;
        BaseDate = window.document.getElementById("CPH1_basedate").value;
        barlabel = bortext;

        var ArrObj = [];
        var Arrstrrcode = [];
        var Arrsubrcode = [];
        var Arrcounter = [];
        var Arrlabelname = [];
        var Arrbarname = [];
        var Arrbarlbs = [];
        var ArrBaseDate = [];

        ArrObj.push("IP");
        Arrstrrcode.push(strrcode);
        Arrsubrcode.push(opdcode);
        Arrcounter.push(counter);
        Arrlabelname.push(oulet);
        Arrbarname.push(barname);
        Arrbarlbs.push(barlabel);
        ArrBaseDate.push(BaseDate);

        window.document.getElementById("IFRM1").style.display = "block";
        window.document.getElementById("IFRM1").contentWindow.loaddata(ArrObj, Arrstrrcode, Arrsubrcode, Arrcounter, Arrlabelname, Arrbarname, Arrbarlbs, ArrBaseDate, 1);
        window.document.getElementById("IFRM2").style.display = "block";
        window.document.getElementById("IFRM2").contentWindow.loaddata(ArrObj, Arrstrrcode, Arrsubrcode, Arrcounter, Arrlabelname, Arrbarname, Arrbarlbs, ArrBaseDate, 1);    
      }

    if (bortext1!= 'Yearly') {
      var bor = window.document.getElementById("cmbBOR")
    var bortext = bor.options[bor.selectedIndex].text;
    var hosp = window.document.getElementById("CPH1_DdlHospital")
    var hosptext = hosp.options[hosp.selectedIndex].text;
    var ip = window.document.getElementById("cmbIP")
    var iptext = ip.options[ip.selectedIndex].text;    
    var objip;
    var strrcode;
    var opdcode;
    var counter;
    var oulet;
    var barname;
    var BaseDate;
    var barlabel;
    var ip = window.document.getElementById("cmbIP")
    var iptext = ip.options[ip.selectedIndex].text;
    var bor = window.document.getElementById("cmbBOR");
    var bortext = bor.options[bor.selectedIndex].text;
    var bortext = bortext;
    objip = "IP";
    strrcode = "39";
    opdcode = "0";
    oulet = "0"; 
    counter = "0";
    barname = iptext;
    BaseDate = window.document.getElementById("CPH1_basedate1").value;
    barlabel = bortext;

    var ArrObj = [];
    var Arrstrrcode = [];
    var Arrsubrcode = [];
    var Arrcounter = [];
    var Arrlabelname = [];
    var Arrbarname = [];
    var Arrbarlbs = [];
    var ArrBaseDate = [];

    ArrObj.push("IP");
    Arrstrrcode.push(strrcode);
    Arrsubrcode.push(opdcode);
    Arrcounter.push(counter);
    Arrlabelname.push(oulet);
    Arrbarname.push(barname);
    Arrbarlbs.push(barlabel);
    ArrBaseDate.push(BaseDate);

    window.document.getElementById("IFRM1").style.display = "block";
    window.document.getElementById("IFRM1").contentWindow.loaddata(ArrObj, Arrstrrcode, Arrsubrcode, Arrcounter, Arrlabelname, Arrbarname, Arrbarlbs, ArrBaseDate, 1);
    window.document.getElementById("IFRM2").style.display = "block";
    window.document.getElementById("IFRM2").contentWindow.loaddata(ArrObj, Arrstrrcode, Arrsubrcode, Arrcounter, Arrlabelname, Arrbarname, Arrbarlbs, ArrBaseDate, 1);
}
}
    </script>
</head>
<body>
    <form id="form1" runat="server">
    <div id="divjservice" style="height: 0px; width: 0px;">
    </div>
    <div id="divjsession" style="height: 0px; width: 0px;">
    </div>
    <div style="float: left; width: 100%;">
        <table style="width: 40%; float: left;">
            <tr>
                <td width="20%">
                    Breakup Of
                </td>
                <td>
                    <select id="cmbBOR" runat="server" style="margin-left:10%; background-color:rgb(116, 195, 239); border:1px solid #FFFFFF">
                        <option value="W">Weekly</option>
                        <option value="M">Monthly</option>
                        <option value="Y" selected="selected">Yearly</option>
                    </select>
                </td>
            </tr>
            <tr>
                <td>
                    CompareBy
                </td>
                <td>
                    <select id="cmbIP" runat="server" style="margin-left:10%; background-color:rgb(116, 195, 239); border:1px solid #FFFFFF">
                        <option value="W">Weekly</option>
                        <option value="M">Monthly</option>
                        <option value="Y" selected="selected">Yearly</option>
                    </select>
                </td>
            </tr>
            <tr>
                <td  width="20%">
                    Hospital Code   <br />
                </td>
                <td>
                    <asp:DropDownList ID="DdlHospital" class="chooseCombo" runat="server" width="181px"  
                       >
                        <asp:ListItem Text="--Select--"></asp:ListItem>
                    </asp:DropDownList>
                  
                </td>
            </tr>
            <tr>
                <td width="20%">
                    Counter
                </td>
                <td>
                    <asp:DropDownList ID="DdlCounter" class="chooseCombo" runat="server" 
                        width="181px">
                        <asp:ListItem Text="--Select--"></asp:ListItem>
                    </asp:DropDownList>
                      <input type="hidden" id="hdhocod" value="" runat="server" />
                    <input type="hidden" id="hdcounter" value="" runat="server" />
                     <input type="hidden" id="hdblcode" value="" runat="server" />
                     <input type="hidden" id="hdopdcode" value="" runat="server" />
                      <input type="hidden" id="hdoutletname" value="" runat="server" />
                </td>
            </tr>
            </table>
            <table id="tbloutlet" width="100%">
             
        </table>
      
    </div>
    </form>
</body>
</html>
