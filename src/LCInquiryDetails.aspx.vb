' Shows one trade-finance inquiry record (letter of credit, shipping guarantee or bank guarantee),
' chosen by which query-string key is present. Page_Load sets the title, switches the multiview to
' the matching view and calls that record type's loader. Each loader asks a RequestClient for a
' DataSet, passing the id and the session's selected account org element id, then copies columns
' of the first table into the view's labels. Loader errors are rethrown and shown by Page_Load in
' a message box. The back button returns to Inquiry.aspx, carrying the session's IsImport value
' when it is set.
Imports System.Data
Imports MelleLio.WsHelpDesk.Proxy
Imports Pelravia.Bank
Imports Pelravia.UserControls

Partial Public Class LCInquiryDetails
    Inherits System.Web.UI.Page
#Region "Page Event(s)"
    ''' <summary>
    ''' Page Load Event
    ''' </summary>



    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' The three checks are separate Ifs, not ElseIf, so a URL with several keys runs every
            ' matching loader, and the last match (bgid, then sgid, then id) decides the title and
            ' the visible view.
            If Request.QueryString("id") IsNot Nothing Then
                uxTitle.Text = "Letter OF Credit Inquiry Details"
                uxMultiviewEnquiryDetails.SetActiveView(uxViewLcEnquiryDetails)
                LoadLcInquiryDeatils(Request.QueryString("id"))
            End If
            If Request.QueryString("sgid") IsNot Nothing Then
                uxTitle.Text = "Shipping Guarantee Inquiry Details"
                uxMultiviewEnquiryDetails.SetActiveView(uxViewSgEnquiryDetails)
                LoadSgInquiryDeatils(Request.QueryString("sgid"))
            End If
            If Request.QueryString("bgid") IsNot Nothing Then
                uxTitle.Text = "Bank Guarantee Inquiry Details"
                uxMultiviewEnquiryDetails.SetActiveView(uxViewBgEnquiryDetails)
                LoadBgInquiryDeatils(Request.QueryString("bgid"))
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
#End Region

    Private Sub LoadLcInquiryDeatils(ByVal LCId As String)
        Dim _dsLcInquiryDeatils As DataSet
        Dim _proxy As RequestClient
        Dim dr As DataRow
        Try
            _proxy = New RequestClient
            ' The raw query-string id goes to the service unchanged, together with the session's
            ' account org element id.
            _dsLcInquiryDeatils = _proxy.Load_LcInquiryDeatils(LCId, SessionHelper.SelectedAccountOrgElementId)
            If Not _dsLcInquiryDeatils Is Nothing Then
                ' Every row writes to the same labels, so with several rows the last row's values
                ' stay on screen. With no rows the labels keep their markup text. A DataSet with
                ' no tables makes Tables(0) throw, which Page_Load catches.
                For Each dr In _dsLcInquiryDeatils.Tables(0).Rows
                    uxSystemId.Text = dr("sysTemId").ToString
                    uxreferenceNO.Text = dr("refNo").ToString
                    uxApplicantName.Text = dr("ApplicantName").ToString
                    uxApplicantAddress.Text = dr("ApplicantAddrLine1").ToString
                    ' A null column gives "" from ToString, which Convert.ToDateTime cannot parse,
                    ' so the label is left untouched. Otherwise the date shows as a two-digit day,
                    ' an abbreviated month name and a four-digit year.
                    If dr("IssueDate").ToString <> "" Then
                        uxIssueDate.Text = Format(Convert.ToDateTime(dr("IssueDate").ToString), "dd MMM yyyy")
                    End If
                    If dr("ExpiryDate").ToString <> "" Then
                        uxExpiryDate.Text = Format(Convert.ToDateTime(dr("ExpiryDate").ToString), "dd MMM yyyy")
                    End If
                    uxPlaceOfExpiry.Text = dr("PlaceOfExpiry").ToString
                Next
            End If
        Catch ex As Exception
            ' Rethrowing hands the error to Page_Load's Catch, which shows its message.
            Throw ex
        End Try
    End Sub

    Private Sub LoadBgInquiryDeatils(ByVal BGId As String)
        Dim _dsBgInquiryDeatils As DataSet
        Dim _proxy As RequestClient
        Dim dr As DataRow
        Try
            _proxy = New RequestClient
            _dsBgInquiryDeatils = _proxy.Load_BgInquiryDeatils(BGId, SessionHelper.SelectedAccountOrgElementId)
            If Not _dsBgInquiryDeatils Is Nothing Then
                For Each dr In _dsBgInquiryDeatils.Tables(0).Rows
                    uxBgSystemId.Text = dr("BGApplicationId").ToString
                    uxBgApplicantName.Text = dr("ApplicantName").ToString
                    uxBgBeneficiary.Text = dr("Beneficiary").ToString
                    uxBgCurrencyCode.Text = dr("CurrencyCode").ToString
                    ' Unlike the letter of credit view, these dates are shown as the raw ToString
                    ' text, so their format follows the server's culture.
                    uxBgExpiryDate.Text = dr("ExpiryDate").ToString
                    uxBgApplicantAddress.Text = dr("ApplicantAddress").ToString
                    ' The empty check skips nulls. Rounding away from zero sends midpoints up in
                    ' magnitude, so 2.125 shows as 2.13 rather than the banker's 2.12.
                    If dr("GuranteeAmount").ToString <> "" Then
                        uxBgGuranteeAmount.Text = Math.Round(dr("GuranteeAmount"), 2, MidpointRounding.AwayFromZero)
                    End If
                    uxBGNo.Text = dr("BGNo").ToString
                    uxBgPurpose.Text = dr("Purpose").ToString
                    uxBgSanctionDate.Text = dr("SanctionDate").ToString
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    Private Sub LoadSgInquiryDeatils(ByVal SGId As String)
        Dim _dsSgInquiryDeatils As DataSet
        Dim _proxy As RequestClient
        Dim dr As DataRow
        Try
            _proxy = New RequestClient
            _dsSgInquiryDeatils = _proxy.Load_SgInquiryDeatils(SGId, SessionHelper.SelectedAccountOrgElementId)
            If Not _dsSgInquiryDeatils Is Nothing Then
                For Each dr In _dsSgInquiryDeatils.Tables(0).Rows
                    uxSgSystemID.Text = dr("SGApplicationId").ToString
                    uxSgApplicantAddress.Text = dr("ApplicantAddress").ToString
                    uxSgApplicantName.Text = dr("ApplicantName").ToString
                    If dr("GoodsAmount").ToString <> "" Then
                        ' The goods amount uses the same null check and two-place away-from-zero
                        ' rounding as the guarantee amount.
                        uxGoodsAmount.Text = Math.Round(dr("GoodsAmount"), 2, MidpointRounding.AwayFromZero)
                    End If
                    uxGoodsCurrency.Text = dr("GoodsCurrency").ToString
                    uxShipmentDate.Text = dr("ShipmentDate").ToString
                    uxShipperName.Text = dr("ShipperName").ToString
                    uxShippingCompanyName.Text = dr("ShippingCompanyName").ToString
                    uxVoyageFlightNo.Text = dr("VoyageFlightNo").ToString
                Next
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Sub

    ''' <summary>
    ''' Back Event
    ''' </summary>
    Protected Sub uxBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles uxBack.Click
        Dim url As String = ""
        Try
            ' Passing the session's IsImport value back keeps the inquiry list on the same import
            ' or export selection it was opened with.
            If Session("IsImport") IsNot Nothing Then
                Response.Redirect("Inquiry.aspx?IsImport=" + Session("IsImport"))
            Else
                Response.Redirect("Inquiry.aspx")
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
End Class
