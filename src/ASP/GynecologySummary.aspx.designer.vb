Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls

Namespace ASP
Public Class emr_gynecologysummary_aspx
    Inherits Global.EMR_GynecologySummary

    Private Shared __initialized As Boolean

    Private Shared __stringResource As Object

    Private Shared __fileDependencies As Object

    <DebuggerNonUserCode()>
    Public Sub New()
        MyBase.New()
        Me.AppRelativeVirtualPath = "~/EMR/GynecologySummary.aspx"
        If Not __initialized Then
            __stringResource = Me.ReadStringResource()
            Dim dependencies(1) As String
            dependencies(0) = "~/EMR/GynecologySummary.aspx"
            dependencies(1) = "~/EMR/GynecologySummary.aspx.vb"
            __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            __initialized = True
        End If
    End Sub

    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control3() As HtmlTitle
        Dim __ctrl As New HtmlTitle()
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl("GYNECOLOGY SUMMARY"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control4() As HtmlLink
        Dim __ctrl As New HtmlLink()
        __ctrl.Href = "../css/EMRStyle.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control5() As HtmlLink
        Dim __ctrl As New HtmlLink()
        __ctrl.Href = "../css/EMRPatientRecord.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control6() As HtmlLink
        Dim __ctrl As New HtmlLink()
        __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
        CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control2() As HtmlHead
        Dim __ctrl As New HtmlHead("head")
        Dim titleCtrl As HtmlTitle = Me.__BuildControl__control3()
        Dim styleLink As HtmlLink
        Dim recordLink As HtmlLink
        Dim jqueryLink As HtmlLink
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(titleCtrl)
        styleLink = Me.__BuildControl__control4()
        __parser.AddParsedSubObject(styleLink)
        recordLink = Me.__BuildControl__control5()
        __parser.AddParsedSubObject(recordLink)
        jqueryLink = Me.__BuildControl__control6()
        __parser.AddParsedSubObject(jqueryLink)
        __ctrl.SetRenderMethodDelegate(New RenderMethod(AddressOf Me.__Render__control2))
        Return __ctrl
    End Function

    Private Sub __Render__control2(ByVal __w As HtmlTextWriter, ByVal parameterContainer As Control)
        parameterContainer.Controls(0).RenderControl(__w)
        parameterContainer.Controls(1).RenderControl(__w)
        parameterContainer.Controls(2).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 394, 5, True)
        parameterContainer.Controls(3).RenderControl(__w)
        Me.WriteUTF8ResourceString(__w, 485, 64, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitno")))
        __w.Write("');" & vbCrLf & "            RequestUrl = ""../AjaxRequest.aspx?ReqType=EMR-Gynecology&Pt_No="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + ""&opnkey="" + opnkey + ""&DoCode="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("docode")))
        __w.Write("' + ""&VisitDate="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitdate")))
        __w.Write("' + ""&VisitNo="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitno")))
        __w.Write("' + ""&EntryFrom="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("EntryFrom")))
        Me.WriteUTF8ResourceString(__w, 1095, 81, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + ""&opnkey="" + opn_key + ""&DoCode="" + DoCode + ""&VisitDate="" + visitdate + ""&VisitNo="" + VisitNo + ""&EntryFrom="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("EntryFrom")))
        Me.WriteUTF8ResourceString(__w, 1414, 28, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitno")))
        __w.Write("');" & vbCrLf & "                var fromd = $(""#txtFrom"").val();" & vbCrLf & "                var tod = $(""#txtTo"").val();" & vbCrLf & "                RequestUrl = ""../AjaxRequest.aspx?ReqType=EMR-Gynecology&Pt_No="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + ""&opnkey="" + opnkey + ""&DoCode="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("docode")))
        __w.Write("' + ""&VisitDate="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitdate")))
        __w.Write("' + ""&VisitNo="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitno")))
        Me.WriteUTF8ResourceString(__w, 2003, 32, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitno")))
        Me.WriteUTF8ResourceString(__w, 2095, 88, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + ""&opnkey="" + opnkey + ""&DoCode="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("docode")))
        __w.Write("' + ""&VisitDate="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitdate")))
        __w.Write("' + ""&VisitNo="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("visitno")))
        __w.Write("' + ""&FromD="" + fromd + ""&ToD="" + tod + ""&EntryFrom=DSEARCH"";" & vbCrLf & "                        // RequestUrl = ""../AjaxRequest.aspx?ReqType= GYNECOLOGYPREVIEW&opnkey="" + opnkey + '&Pt_No=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + '&VisitNo=' + VstIpNo + '&Visitdate=' + visitdate + '&From=MED&DoCode=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("DoCode")))
        __w.Write("' + '&OPIP=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("OPIP")))
        Me.WriteUTF8ResourceString(__w, 2954, 91, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("docode")))
        __w.Write("' + '&VisitNo=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("VisitNo")))
        __w.Write("' + '&VisitDate=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("VisitDate")))
        __w.Write("' + '&VisitStatus=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("VisitStatus")))
        Me.WriteUTF8ResourceString(__w, 3353, 114, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + '&VisitNo=' + VisitNo + '&DoCode=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("DoCode")))
        Me.WriteUTF8ResourceString(__w, 3626, 130, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + '&VisitNo=' + VisitNo + '&DoCode=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("DoCode")))
        Me.WriteUTF8ResourceString(__w, 3915, 124, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("EntryFrom")))
        __w.Write("' + '&pt_no=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + '&VisitNo=' + VisitNo + '&DoCode=' + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("DoCode")))
        Me.WriteUTF8ResourceString(__w, 4277, 128, True)
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("pt_no")))
        __w.Write("' + ""&EntryDate="" + EntryDate + ""&DoCode="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("docode")))
        __w.Write("' + ""&EntryFrom="" + '")
        __w.Write(HttpUtility.JavaScriptStringEncode(Request("EntryFrom")))
        Me.WriteUTF8ResourceString(__w, 4651, 58, True)
        __w.Write(DateTime.Now.ToString("dd/MM/yyyy", System.Globalization.CultureInfo.InvariantCulture))
        Me.WriteUTF8ResourceString(__w, 4801, 229, True)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControlScriptManager1() As ScriptManager
        Dim __ctrl As New ScriptManager()
        Me.ScriptManager1 = __ctrl
        __ctrl.ID = "ScriptManager1"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnDialogClose() As HtmlImage
        Dim __ctrl As New HtmlImage()
        Me.btnDialogClose = __ctrl
        __ctrl.Src = "../Img/whiteclose.png"
        __ctrl.ID = "btnDialogClose"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-left: -3px;")
        CType(__ctrl, IAttributeAccessor).SetAttribute("title", "Close")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlDivRightCloseButton() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.DivRightCloseButton = __ctrl
        __ctrl.ID = "DivRightCloseButton"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "position: absolute; top: 0px;" & vbCrLf & "            right: 4px; width: 15px; height: 20px; border-bottom-color: white; border-bottom-width: 1px;" & vbCrLf & "            background-color: rgb(211, 71, 27);")
        __ctrl.Visible = False
        Dim closeImage As HtmlImage
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        closeImage = Me.__BuildControlbtnDialogClose()
        __parser.AddParsedSubObject(closeImage)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlspnDate() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("span")
        Me.spnDate = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px; color: White;")
        __ctrl.ID = "spnDate"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlspnDocCaption() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("span")
        Me.spnDocCaption = __ctrl
        __ctrl.ID = "spnDocCaption"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "color: #E0E0E0; font-weight: normal;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                    Doctor :"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlspnDoctor() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("span")
        Me.spnDoctor = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px; color: White;")
        __ctrl.ID = "spnDoctor"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSpnHospitalHead() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("span")
        Me.SpnHospitalHead = __ctrl
        __ctrl.ID = "SpnHospitalHead"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-size: 12px; color: #E0E0E0;" & vbCrLf & "                    font-weight: normal;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl("Hospital/Clinic:"))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlSpnHospital() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("span")
        Me.SpnHospital = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "padding-left: 5px; color: White;" & vbCrLf & "                        font-size: 12px;")
        __ctrl.ID = "SpnHospital"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnVisitList() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.btnVisitList = __ctrl
        __ctrl.ID = "btnVisitList"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; cursor: pointer;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <img src=""../img/NewDownArrow.png"" title=""Select a Doctor"" class=""NewButton"" style=""margin-left: 15px;" & vbCrLf & "                    top: 6px; padding: 2px; position: relative;"" />" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlbtNext() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.btNext = __ctrl
        __ctrl.ID = "btNext"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "float: left; cursor: pointer;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                <img src=""../img/Right.png"" title=""Old Treatment Summary"" class=""NewButton"" style=""margin-left: 15px;" & vbCrLf & "                    top: 6px; padding: 2px; position: relative;"" />" & vbCrLf & "            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivViewVisitDates() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.divViewVisitDates = __ctrl
        __ctrl.ID = "divViewVisitDates"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "LGShadow LGBorder")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "overflow-y: auto; position: absolute;" & vbCrLf & "                display: none;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltopbar() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.topbar = __ctrl
        __ctrl.ID = "topbar"
        CType(__ctrl, IAttributeAccessor).SetAttribute("class", "LeftRedBox")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: -4px; position: relative;" & vbCrLf & "            background-color: rgb(88, 88, 88);")
        Dim dateSpan As HtmlGenericControl
        Dim docCaptionSpan As HtmlGenericControl
        Dim doctorSpan As HtmlGenericControl
        Dim hospitalHeadSpan As HtmlGenericControl
        Dim hospitalSpan As HtmlGenericControl
        Dim visitListDiv As HtmlGenericControl
        Dim nextDiv As HtmlGenericControl
        Dim visitDatesDiv As HtmlGenericControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <div id=""divTopBarList"" style=""float: left; cursor: pointer; white-space: nowrap;"">" & vbCrLf & "                <span id=""capDate"" style=""color: #E0E0E0; font-weight: normal;"">Date :</span>"))
        dateSpan = Me.__BuildControlspnDate()
        __parser.AddParsedSubObject(dateSpan)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        docCaptionSpan = Me.__BuildControlspnDocCaption()
        __parser.AddParsedSubObject(docCaptionSpan)
        doctorSpan = Me.__BuildControlspnDoctor()
        __parser.AddParsedSubObject(doctorSpan)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                "))
        hospitalHeadSpan = Me.__BuildControlSpnHospitalHead()
        __parser.AddParsedSubObject(hospitalHeadSpan)
        __parser.AddParsedSubObject(New LiteralControl(" "))
        hospitalSpan = Me.__BuildControlSpnHospital()
        __parser.AddParsedSubObject(hospitalSpan)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            </div>" & vbCrLf & "            "))
        visitListDiv = Me.__BuildControlbtnVisitList()
        __parser.AddParsedSubObject(visitListDiv)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6839, 116, True))
        nextDiv = Me.__BuildControlbtNext()
        __parser.AddParsedSubObject(nextDiv)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        visitDatesDiv = Me.__BuildControldivViewVisitDates()
        __parser.AddParsedSubObject(visitDatesDiv)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblsummaryon() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("label")
        Me.lblsummaryon = __ctrl
        __ctrl.ID = "lblsummaryon"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblFrom() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("label")
        Me.lblFrom = __ctrl
        __ctrl.ID = "lblFrom"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: bold;color: rgb(23, 133, 230);")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblsummaryTo() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("label")
        Me.lblsummaryTo = __ctrl
        __ctrl.ID = "lblsummaryTo"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControllblTo() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("label")
        Me.lblTo = __ctrl
        __ctrl.ID = "lblTo"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "font-weight: bold;color: rgb(23, 133, 230);")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtFrom() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtFrom = __ctrl
        __ctrl.ID = "txtFrom"
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControltxtTo() As HtmlInputText
        Dim __ctrl As New HtmlInputText()
        Me.txtTo = __ctrl
        __ctrl.ID = "txtTo"
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 90px;")
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidTreatmentFDate() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        Me.hidTreatmentFDate = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidTreatmentFDate"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidTreatmentTDate() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        Me.hidTreatmentTDate = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidTreatmentTDate"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidOpnKey() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        Me.hidOpnKey = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidOpnKey"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidDoCode() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        Me.hidDoCode = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidDoCode"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidVisitNo() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        Me.hidVisitNo = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hidVisitNo"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnselectedopnkey() As HtmlInputHidden
        Dim __ctrl As New HtmlInputHidden()
        Me.hdnselectedopnkey = __ctrl
        CType(__ctrl, IAttributeAccessor).SetAttribute("type", "hidden")
        __ctrl.ID = "hdnselectedopnkey"
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivPeriod() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.divPeriod = __ctrl
        __ctrl.ID = "divPeriod"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "height: 30px; box-shadow: 1px 1px 1px 0px #d6d2d2;" & vbCrLf & "            padding: 7px; font-size: 15px; box-sizing: border-box;")
        Dim summaryOnLabel As HtmlGenericControl
        Dim doCodeHidden As HtmlInputHidden
        Dim visitNoHidden As HtmlInputHidden
        Dim selectedOpnKeyHidden As HtmlInputHidden
        Dim fromLabel As HtmlGenericControl
        Dim summaryToLabel As HtmlGenericControl
        Dim toLabel As HtmlGenericControl
        Dim fromText As HtmlInputText
        Dim toText As HtmlInputText
        Dim fromDateHidden As HtmlInputHidden
        Dim toDateHidden As HtmlInputHidden
        Dim opnKeyHidden As HtmlInputHidden
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            <label style=""vertical-align: super; float: left;"">" & vbCrLf & "                <label id=""lblCapSearch"">" & vbCrLf & "                    Datewise Search</label>"))
        summaryOnLabel = Me.__BuildControllblsummaryon()
        __parser.AddParsedSubObject(summaryOnLabel)
        __parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        fromLabel = Me.__BuildControllblFrom()
        __parser.AddParsedSubObject(fromLabel)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                &nbsp;"))
        summaryToLabel = Me.__BuildControllblsummaryTo()
        __parser.AddParsedSubObject(summaryToLabel)
        __parser.AddParsedSubObject(New LiteralControl("&nbsp;"))
        toLabel = Me.__BuildControllblTo()
        __parser.AddParsedSubObject(toLabel)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8062, 17, True))
        fromText = Me.__BuildControltxtFrom()
        __parser.AddParsedSubObject(fromText)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8149, 95, True))
        toText = Me.__BuildControltxtTo()
        __parser.AddParsedSubObject(toText)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8312, 34, True))
        fromDateHidden = Me.__BuildControlhidTreatmentFDate()
        __parser.AddParsedSubObject(fromDateHidden)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        toDateHidden = Me.__BuildControlhidTreatmentTDate()
        __parser.AddParsedSubObject(toDateHidden)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        opnKeyHidden = Me.__BuildControlhidOpnKey()
        __parser.AddParsedSubObject(opnKeyHidden)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        doCodeHidden = Me.__BuildControlhidDoCode()
        __parser.AddParsedSubObject(doCodeHidden)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        visitNoHidden = Me.__BuildControlhidVisitNo()
        __parser.AddParsedSubObject(visitNoHidden)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "            "))
        selectedOpnKeyHidden = Me.__BuildControlhdnselectedopnkey()
        __parser.AddParsedSubObject(selectedOpnKeyHidden)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControldivpatdetails() As HtmlGenericControl
        Dim __ctrl As New HtmlGenericControl("div")
        Me.divpatdetails = __ctrl
        __ctrl.ID = "divpatdetails"
        CType(__ctrl, IAttributeAccessor).SetAttribute("style", "margin-top: 37px;")
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim __ctrl As New HtmlForm()
        Me.form1 = __ctrl
        __ctrl.ID = "form1"
        Dim scriptManagerCtrl As ScriptManager
        Dim closeButtonDiv As HtmlGenericControl
        Dim topbarDiv As HtmlGenericControl
        Dim periodDiv As HtmlGenericControl
        Dim patDetailsDiv As HtmlGenericControl
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        scriptManagerCtrl = Me.__BuildControlScriptManager1()
        __parser.AddParsedSubObject(scriptManagerCtrl)
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5190, 5, True))
        closeButtonDiv = Me.__BuildControlDivRightCloseButton()
        __parser.AddParsedSubObject(closeButtonDiv)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        topbarDiv = Me.__BuildControltopbar()
        __parser.AddParsedSubObject(topbarDiv)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        periodDiv = Me.__BuildControldivPeriod()
        __parser.AddParsedSubObject(periodDiv)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        "))
        patDetailsDiv = Me.__BuildControldivpatdetails()
        __parser.AddParsedSubObject(patDetailsDiv)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "        <div id=""divContent"" style=""overflow-y:auto;margin-top: 4px;"">" & vbCrLf & "            <div id=""divDashboard"">" & vbCrLf & "            </div>" & vbCrLf & "        </div>" & vbCrLf & "    </div>" & vbCrLf & "    <!-- End Dashboard -->" & vbCrLf & "    "))
        Return __ctrl
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As emr_gynecologysummary_aspx)
        Me.InitializeCulture()
        Dim headCtrl As HtmlHead
        Dim formCtrl As HtmlForm
        Dim __parser As IParserAccessor = __ctrl
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html>" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        headCtrl = Me.__BuildControl__control2()
        __parser.AddParsedSubObject(headCtrl)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body style=""overflow:hidden;"">" & vbCrLf & "    "))
        formCtrl = Me.__BuildControlform1()
        __parser.AddParsedSubObject(formCtrl)
        __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        Me.SetStringResourcePointer(__stringResource, 0)
        Me.__BuildControlTree(Me)
        Me.AddWrappedFileDependencies(__fileDependencies)
        Me.Request.ValidateInput()
    End Sub

    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return 238936180
    End Function

    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
