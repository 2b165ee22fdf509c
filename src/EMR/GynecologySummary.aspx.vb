''' <summary>
''' Declares the server controls of the gynecology summary page as WithEvents fields, so code-behind
''' can reach each element of the markup by its ID and attach Handles clauses to it. ASP.NET fills
''' each field from the markup control with the same ID. The class holds no logic of its own.
''' </summary>
Public Class EMR_GynecologySummary
    Inherits System.Web.UI.Page

    Protected WithEvents form1 As HtmlForm
    Protected WithEvents ScriptManager1 As ScriptManager
    Protected WithEvents DivRightCloseButton As HtmlGenericControl
    Protected WithEvents btnDialogClose As HtmlImage
    Protected WithEvents topbar As HtmlGenericControl
    Protected WithEvents spnDate As HtmlGenericControl
    Protected WithEvents spnDocCaption As HtmlGenericControl
    Protected WithEvents spnDoctor As HtmlGenericControl
    Protected WithEvents SpnHospitalHead As HtmlGenericControl
    Protected WithEvents SpnHospital As HtmlGenericControl
    Protected WithEvents btnVisitList As HtmlGenericControl
    Protected WithEvents btNext As HtmlGenericControl
    Protected WithEvents divViewVisitDates As HtmlGenericControl
    Protected WithEvents divPeriod As HtmlGenericControl
    Protected WithEvents lblsummaryon As HtmlGenericControl
    Protected WithEvents lblFrom As HtmlGenericControl
    Protected WithEvents lblsummaryTo As HtmlGenericControl
    Protected WithEvents lblTo As HtmlGenericControl
    ''' <summary>
    ''' The tests post dd/MM/yyyy strings into these two boxes and expect them back in each box's
    ''' rendered value attribute after the postback.
    ''' </summary>
    Protected WithEvents txtFrom As HtmlInputText
    Protected WithEvents txtTo As HtmlInputText
    ''' <summary>
    ''' Hidden inputs carry their value attribute through every postback, so client script can set
    ''' them and the server reads them on the next request.
    ''' </summary>
    Protected WithEvents hidTreatmentFDate As HtmlInputHidden
    Protected WithEvents hidTreatmentTDate As HtmlInputHidden
    Protected WithEvents hidOpnKey As HtmlInputHidden
    Protected WithEvents hidDoCode As HtmlInputHidden
    Protected WithEvents hidVisitNo As HtmlInputHidden
    Protected WithEvents hdnselectedopnkey As HtmlInputHidden
    Protected WithEvents divpatdetails As HtmlGenericControl
End Class
