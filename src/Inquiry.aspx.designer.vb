Partial Public Class Inquiry


    '''<summary>
    '''uxTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxTitle As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxLC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLC As Global.System.Web.UI.WebControls.RadioButton

    '''<summary>
    '''uxSG control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSG As Global.System.Web.UI.WebControls.RadioButton

    '''<summary>
    '''uxBG control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBG As Global.System.Web.UI.WebControls.RadioButton

    '''<summary>
    '''uxSystemID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSystemID As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxReferenceNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxReferenceNo As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxBeneficiary control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBeneficiary As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxCurrencyCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxCurrencyCode As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxFromLastShipmentDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxFromLastShipmentDate As Global.ASP.usercontrols_tssipldatepicker_ascx

    '''<summary>
    '''uxToLastShipmentDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxToLastShipmentDate As Global.ASP.usercontrols_tssipldatepicker_ascx

    '''<summary>
    '''uxSearch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSearch As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''uxCancel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxCancel As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''uxLCInquiryGrid control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLCInquiryGrid As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''uxGridPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxGridPanel As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxLCInquiryView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxLCInquiryView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxSGSystemId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSGSystemId As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxSgApplicantName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgApplicantName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxSgShipperName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgShipperName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxSgShipperCompName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgShipperCompName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxSgVoyageFlightNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgVoyageFlightNo As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxSgCurrencyCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgCurrencyCode As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxFromSgShipmentDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxFromSgShipmentDate As Global.ASP.usercontrols_tssipldatepicker_ascx

    '''<summary>
    '''uxToSgShipmentDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxToSgShipmentDate As Global.ASP.usercontrols_tssipldatepicker_ascx

    '''<summary>
    '''uxSgSearch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgSearch As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''uxSgClear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgClear As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''uxGridSgInquiry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxGridSgInquiry As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''uxsgPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxsgPanel As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxSGInquiryView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSGInquiryView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxBgSystemId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgSystemId As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxBgApplicantName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgApplicantName As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxBgBeneficiary control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgBeneficiary As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxBgNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgNo As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxBgPurpose control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgPurpose As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxBgCurrencyCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgCurrencyCode As Global.System.Web.UI.WebControls.TextBox

    '''<summary>
    '''uxBgFromSanctionDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgFromSanctionDate As Global.ASP.usercontrols_tssipldatepicker_ascx

    '''<summary>
    '''uxBgToSanctionDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgToSanctionDate As Global.ASP.usercontrols_tssipldatepicker_ascx

    '''<summary>
    '''uxBgFromExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgFromExpiryDate As Global.ASP.usercontrols_tssipldatepicker_ascx

    '''<summary>
    '''uxBgToExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgToExpiryDate As Global.ASP.usercontrols_tssipldatepicker_ascx

    '''<summary>
    '''uxBgSearch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgSearch As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''UxBgClear control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UxBgClear As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''uxBgInquiryGrid control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgInquiryGrid As Global.System.Web.UI.WebControls.GridView

    '''<summary>
    '''uxBgPanel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgPanel As Global.System.Web.UI.WebControls.Panel

    '''<summary>
    '''uxBGInquiryView control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBGInquiryView As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxInquiryMultiview control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxInquiryMultiview As Global.System.Web.UI.WebControls.MultiView

End Class
