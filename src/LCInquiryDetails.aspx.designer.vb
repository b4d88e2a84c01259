Option Strict On
Option Explicit On


Partial Public Class LCInquiryDetails

    '''<summary>
    '''dynamicStyleSheet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents dynamicStyleSheet As Global.System.Web.UI.HtmlControls.HtmlLink

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''uxTitle control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxTitle As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxSystemId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSystemId As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxreferenceNO control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxreferenceNO As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxIssueDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxIssueDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxExpiryDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxPlaceOfExpiry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxPlaceOfExpiry As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxApplicantName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxApplicantName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxApplicantAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxApplicantAddress As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxViewLcEnquiryDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxViewLcEnquiryDetails As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxSgSystemID control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgSystemID As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxShipperName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxShipperName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxShippingCompanyName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxShippingCompanyName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxShipmentDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxShipmentDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxVoyageFlightNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxVoyageFlightNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxGoodsAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxGoodsAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxGoodsCurrency control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxGoodsCurrency As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxSgApplicantName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgApplicantName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxSgApplicantAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxSgApplicantAddress As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxViewSgEnquiryDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxViewSgEnquiryDetails As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxBgSystemId control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgSystemId As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBgPurpose control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgPurpose As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBGNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBGNo As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBgGuranteeAmount control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgGuranteeAmount As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBgCurrencyCode control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgCurrencyCode As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBgSanctionDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgSanctionDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBgExpiryDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgExpiryDate As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBgApplicantName control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgApplicantName As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBgApplicantAddress control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgApplicantAddress As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxBgBeneficiary control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBgBeneficiary As Global.System.Web.UI.WebControls.Label

    '''<summary>
    '''uxViewBgEnquiryDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxViewBgEnquiryDetails As Global.System.Web.UI.WebControls.View

    '''<summary>
    '''uxMultiviewEnquiryDetails control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxMultiviewEnquiryDetails As Global.System.Web.UI.WebControls.MultiView

    '''<summary>
    '''uxBack control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents uxBack As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
