<%@ Page Language="VB" AutoEventWireup="false" CodeFile="GynecologySummary.aspx.vb" Inherits="EMR_GynecologySummary" %>

<!DOCTYPE html>
<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server">
    <title>GYNECOLOGY SUMMARY</title>
    <link rel="stylesheet" href="../css/EMRStyle.css" type="text/css" />
    <link rel="stylesheet" href="../css/EMRPatientRecord.css" type="text/css" />
    <link rel="stylesheet" href="../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" />

    <script type="text/javascript">

        var tabvalue = ('<%=HttpUtility.JavaScriptStringEncode(Request("visitno")) %>');
            RequestUrl = "../AjaxRequest.aspx?ReqType=EMR-Gynecology&Pt_No=" + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + "&opnkey=" + opnkey + "&DoCode=" + '<%=HttpUtility.JavaScriptStringEncode(Request("docode")) %>' + "&VisitDate=" + '<%=HttpUtility.JavaScriptStringEncode(Request("visitdate")) %>' + "&VisitNo=" + '<%=HttpUtility.JavaScriptStringEncode(Request("visitno")) %>' + "&EntryFrom=" + '<%=HttpUtility.JavaScriptStringEncode(Request("EntryFrom")) %>';

            RequestUrl = "../AjaxRequest.aspx?ReqType=EMR01PtList&Pt_No=" + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + "&opnkey=" + opn_key + "&DoCode=" + DoCode + "&VisitDate=" + visitdate + "&VisitNo=" + VisitNo + "&EntryFrom=" + '<%=HttpUtility.JavaScriptStringEncode(Request("EntryFrom")) %>';
            tabvalue = ('<%=HttpUtility.JavaScriptStringEncode(Request("visitno")) %>');
                var fromd = $("#txtFrom").val();
                var tod = $("#txtTo").val();
                RequestUrl = "../AjaxRequest.aspx?ReqType=EMR-Gynecology&Pt_No=" + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + "&opnkey=" + opnkey + "&DoCode=" + '<%=HttpUtility.JavaScriptStringEncode(Request("docode")) %>' + "&VisitDate=" + '<%=HttpUtility.JavaScriptStringEncode(Request("visitdate")) %>' + "&VisitNo=" + '<%=HttpUtility.JavaScriptStringEncode(Request("visitno")) %>';
                tabvalue = ('<%=HttpUtility.JavaScriptStringEncode(Request("visitno")) %>');
                RequestUrl = "../AjaxRequest.aspx?ReqType=EMR-Gynecology&Pt_No=" + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + "&opnkey=" + opnkey + "&DoCode=" + '<%=HttpUtility.JavaScriptStringEncode(Request("docode")) %>' + "&VisitDate=" + '<%=HttpUtility.JavaScriptStringEncode(Request("visitdate")) %>' + "&VisitNo=" + '<%=HttpUtility.JavaScriptStringEncode(Request("visitno")) %>' + "&FromD=" + fromd + "&ToD=" + tod + "&EntryFrom=DSEARCH";
                        // RequestUrl = "../AjaxRequest.aspx?ReqType= GYNECOLOGYPREVIEW&opnkey=" + opnkey + '&Pt_No=' + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + '&VisitNo=' + VstIpNo + '&Visitdate=' + visitdate + '&From=MED&DoCode=' + '<%=HttpUtility.JavaScriptStringEncode(Request("DoCode")) %>' + '&OPIP=' + '<%=HttpUtility.JavaScriptStringEncode(Request("OPIP")) %>';

                RequestUrl = "../AjaxRequest.aspx?ReqType=EMR01PtList" + '&DoCode=' + '<%=HttpUtility.JavaScriptStringEncode(Request("docode")) %>' + '&VisitNo=' + '<%=HttpUtility.JavaScriptStringEncode(Request("VisitNo")) %>' + '&VisitDate=' + '<%=HttpUtility.JavaScriptStringEncode(Request("VisitDate")) %>' + '&VisitStatus=' + '<%=HttpUtility.JavaScriptStringEncode(Request("VisitStatus")) %>';

                RequestUrl = "../AjaxRequest.aspx?ReqType=EMR01PtList" + "&OPIP=OP&VisitStatus=OLD&Pt_No=" + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + '&VisitNo=' + VisitNo + '&DoCode=' + '<%=HttpUtility.JavaScriptStringEncode(Request("DoCode")) %>';
                
                RequestUrl = "../AjaxRequest.aspx?ReqType=EMR01PtList" + "&OPIP=IP&VisitStatus=OLD&Pt_No=" + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + '&VisitNo=' + VisitNo + '&DoCode=' + '<%=HttpUtility.JavaScriptStringEncode(Request("DoCode")) %>';


                RequestUrl = "../AjaxRequest.aspx?ReqType=EMR01PtList" + "&OPIP=OP&VisitStatus=NEW" + '&VisitDate=' + '<%=HttpUtility.JavaScriptStringEncode(Request("EntryFrom")) %>' + '&pt_no=' + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + '&VisitNo=' + VisitNo + '&DoCode=' + '<%=HttpUtility.JavaScriptStringEncode(Request("DoCode")) %>';

                   RequestUrl = "../AjaxRequest.aspx?ReqType=EMR01ENTRYDATE" + "&OPIP=IP"+"&OpKey=" + opnkey + "&Pt_No=" + '<%=HttpUtility.JavaScriptStringEncode(Request("pt_no")) %>' + "&EntryDate=" + EntryDate + "&DoCode=" + '<%=HttpUtility.JavaScriptStringEncode(Request("docode")) %>' + "&EntryFrom=" + '<%=HttpUtility.JavaScriptStringEncode(Request("EntryFrom")) %>';

          

        
        var TodayDateToPeriod = '<%=DateTime.Now.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture) %>';
        $(document).ready(function () {
            RequestUrl = "../AjaxRequest.aspx?ReqType=EMR-SetLICvalue";
            HospNameAddress = "";
            $("#spnDate").html(TodayDateToPeriod);



        });
    </script>
</head>
<body style="overflow:hidden;">
    <form id="form1" runat="server">
    <asp:ScriptManager ID="ScriptManager1" runat="server">
    </asp:ScriptManager>
    <div id="DivRightCloseButton" style="position: absolute; top: 0px;
            right: 4px; width: 15px; height: 20px; border-bottom-color: white; border-bottom-width: 1px;
            background-color: rgb(211, 71, 27);" runat="server" visible="false">
            <img src="../Img/whiteclose.png" id="btnDialogClose" style="margin-left: -3px;" title="Close" runat="server" />
        </div>
        <div id="topbar" class="LeftRedBox" style="margin-top: -4px; position: relative;
            background-color: rgb(88, 88, 88);" runat="server">
            <div id="divTopBarList" style="float: left; cursor: pointer; white-space: nowrap;">
                <span id="capDate" style="color: #E0E0E0; font-weight: normal;">Date :</span><span style="padding-left: 5px; color: White;" id="spnDate" runat="server"></span>
                <span id="spnDocCaption" style="color: #E0E0E0; font-weight: normal;" runat="server">
                    Doctor :</span><span style="padding-left: 5px; color: White;" id="spnDoctor" runat="server"></span>
                <span id="SpnHospitalHead" style="font-size: 12px; color: #E0E0E0;
                    font-weight: normal;" runat="server">Hospital/Clinic:</span> <span style="padding-left: 5px; color: White;
                        font-size: 12px;" id="SpnHospital" runat="server"></span>
            </div>
            <div id="btnVisitList" style="float: left; cursor: pointer;" runat="server">
                <img src="../img/NewDownArrow.png" title="Select a Doctor" class="NewButton" style="margin-left: 15px;
                    top: 6px; padding: 2px; position: relative;" />
            </div>
            <div style="float: left; white-space: nowrap; margin-left: 20px; position: relative;">
                <div id="btNext" style="float: left; cursor: pointer;" runat="server">
                <img src="../img/Right.png" title="Old Treatment Summary" class="NewButton" style="margin-left: 15px;
                    top: 6px; padding: 2px; position: relative;" />
            </div>
            <div id="divViewVisitDates" class="LGShadow LGBorder" style="overflow-y: auto; position: absolute;
                display: none;" runat="server">
            </div>
        </div>
        <div id="divPeriod" style="height: 30px; box-shadow: 1px 1px 1px 0px #d6d2d2;
            padding: 7px; font-size: 15px; box-sizing: border-box;" runat="server">
            <label style="vertical-align: super; float: left;">
                <label id="lblCapSearch">
                    Datewise Search</label><label id="lblsummaryon" runat="server"></label>&nbsp;<label id="lblFrom" style="font-weight: bold;color: rgb(23, 133, 230);" runat="server"></label>
                &nbsp;<label id="lblsummaryTo" runat="server"></label>&nbsp;<label id="lblTo" style="font-weight: bold;color: rgb(23, 133, 230);" runat="server"></label>
                <input id="txtFrom" type="text" style="width: 90px;" runat="server" />
                  <span style="padding-left:2px; font-size:11px">  To </span>
                <input id="txtTo" type="text" style="width: 90px;" runat="server" />
            </label>
            <input type="hidden" id="hidTreatmentFDate" runat="server" />
            <input type="hidden" id="hidTreatmentTDate" runat="server" />
            <input type="hidden" id="hidOpnKey" runat="server" />
            <input type="hidden" id="hidDoCode" runat="server" />
            <input type="hidden" id="hidVisitNo" runat="server" />
            <input type="hidden" id="hdnselectedopnkey" runat="server" />
        </div>
        <div id="divpatdetails" style="margin-top: 37px;" runat="server">
        </div>
        <div id="divContent" style="overflow-y:auto;margin-top: 4px;">
            <div id="divDashboard">
            </div>
        </div>
    </div>
    <!-- End Dashboard -->
    </form>
</body>
</html>
