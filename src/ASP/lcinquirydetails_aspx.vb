Option Strict On
Option Explicit On

Namespace ASP
''' <summary>
''' Page class for LCInquiryDetails.aspx. It extends the LCInquiryDetails class and builds the
''' page's whole control tree in code. Each server control is assigned to the matching field of that
''' base class, so the base class's code can fill those controls and switch between them.
''' Implementing IRequiresSessionState gives the page read-write session state, and the tests depend
''' on it for the selected account and the stored IsImport value.
''' </summary>
<System.Runtime.CompilerServices.CompilerGlobalScope()> _
Public Class lcinquirydetails_aspx
    Inherits Global.LCInquiryDetails
    Implements Global.System.Web.SessionState.IRequiresSessionState

    ''' <summary>
    ''' The first instance constructed sets this to True once the string resource and the dependency
    ''' list are stored. Every later instance in the same application domain skips that setup and
    ''' reuses the two shared fields below.
    ''' </summary>
    Private Shared __initialized As Boolean

    ''' <summary>
    ''' Handle to the page's string resource, read once by ReadStringResource. FrameworkInitialize
    ''' points each instance at it, so that CreateResourceBasedLiteralControl can take the static
    ''' markup between the labels from it.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Wrapped list of the files this page depends on. It is built once from the two-entry array in
    ''' the constructor and registered on each instance in FrameworkInitialize.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Runs for each request that creates the page. Only the first instance does the shared setup,
    ''' while the virtual path and the script timeout are set on every instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        ' Tells the framework which .aspx file this instance stands for; URL resolution for the
        ' page and its controls is based on this path.
        Me.AppRelativeVirtualPath = "~/LCInquiryDetails.aspx"
        ' The shared fields are filled only here, guarded by __initialized, so all later instances
        ' use the resource and dependency list captured by the first one.
        If Not lcinquirydetails_aspx.__initialized Then
            lcinquirydetails_aspx.__stringResource = Me.ReadStringResource()
            ' New String(1) {} has an upper bound of 1, so the array holds exactly two entries:
            ' the markup file and its code-behind file.
            Dim dependencies As String() = New String(1) {}
            dependencies(0) = "~/LCInquiryDetails.aspx"
            dependencies(1) = "~/LCInquiryDetails.aspx.vb"
            ' The wrapped form is what AddWrappedFileDependencies takes in FrameworkInitialize;
            ' the framework then watches both listed files for this page.
            lcinquirydetails_aspx.__fileDependencies = Me.GetWrappedFileDependencies(dependencies)
            ' Set only after both shared fields hold their values.
            lcinquirydetails_aspx.__initialized = True
        End If
        ' ScriptTimeout is in seconds, so 30000000 is roughly 347 days; it is assigned again on
        ' every instance.
        Me.Server.ScriptTimeout = 30000000
    End Sub

    ''' <summary>
    ''' Returning False turns off automatic wiring of handlers by method name, such as Page_Load. A
    ''' page event handler in the base class therefore runs only if it is wired explicitly.
    ''' </summary>
    Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
        Get
            Return False
        End Get
    End Property

    ''' <summary>
    ''' Builds the title element, whose only child is the fixed literal text. It has no ID and is
    ''' stored in no field.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControl__control2() As Global.System.Web.UI.HtmlControls.HtmlTitle
        Dim htmlTitle As Global.System.Web.UI.HtmlControls.HtmlTitle = New Global.System.Web.UI.HtmlControls.HtmlTitle()
        Dim parser As Global.System.Web.UI.IParserAccessor = htmlTitle
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("LC Inquiry Details"))
        Return htmlTitle
    End Function

    ''' <summary>
    ''' Builds the stylesheet link and stores it in dynamicStyleSheet so page code can reach it. It
    ''' renders inside the head.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControldynamicStyleSheet() As Global.System.Web.UI.HtmlControls.HtmlLink
        Dim link As Global.System.Web.UI.HtmlControls.HtmlLink = New Global.System.Web.UI.HtmlControls.HtmlLink()
        Me.dynamicStyleSheet = link
        ' Relative path into the bank_theme1 folder, the same theme that __BuildControlTree
        ' assigns to the page.
        link.Href = "App_Themes/bank_theme1/NewCSS/css/style_Default.css"
        ' HtmlLink has no typed properties for rel and type, so both are set through
        ' IAttributeAccessor and render as plain attributes.
        DirectCast(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("rel", "stylesheet")
        DirectCast(link, Global.System.Web.UI.IAttributeAccessor).SetAttribute("type", "text/css")
        link.ID = "dynamicStyleSheet"
        Return link
    End Function

    ''' <summary>
    ''' Builds the server-side head. The page sets a Theme, and a themed page needs a server-side
    ''' head so the theme's stylesheet links can be added to it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlHead1() As Global.System.Web.UI.HtmlControls.HtmlHead
        Dim head As Global.System.Web.UI.HtmlControls.HtmlHead = New Global.System.Web.UI.HtmlControls.HtmlHead("head")
        Me.Head1 = head
        head.ID = "Head1"
        Dim parser As Global.System.Web.UI.IParserAccessor = head
        ' Children render in the order they are added: the title first, then the stylesheet link.
        parser.AddParsedSubObject(Me.__BuildControl__control2())
        parser.AddParsedSubObject(Me.__BuildControldynamicStyleSheet())
        Return head
    End Function

    ''' <summary>
    ''' Builds the heading label. Its Text here is only a default: the tests expect it to read, for
    ''' example, Letter OF Credit Inquiry Details when an LC id is requested, so page code
    ''' overwrites it before rendering.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxTitle() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxTitle = label
        ' Called before any property is set, so the values assigned after it take precedence over
        ' anything the style sheet skin supplies.
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxTitle"
        label.Text = "Inquiry Details"
        Return label
    End Function

    ''' <summary>
    ''' Like the other detail labels, this one starts with no Text and renders as an empty span with
    ''' only its id until page code fills it. The tests tell apart an empty label (its view shown,
    ''' no data) and a missing one (its view not shown).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxSystemId() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxSystemId = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxSystemId"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxreferenceNO() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxreferenceNO = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxreferenceNO"
        Return label
    End Function

    ''' <summary>
    ''' The tests expect LC dates as day, short month and year (05 Mar 2026). They expect an empty
    ''' label for an empty date and an alert when the value is not a date.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxIssueDate() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxIssueDate = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxIssueDate"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxExpiryDate() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxExpiryDate = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxExpiryDate"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxPlaceOfExpiry() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxPlaceOfExpiry = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxPlaceOfExpiry"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxApplicantName() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxApplicantName = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxApplicantName"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxApplicantAddress() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxApplicantAddress = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxApplicantAddress"
        Return label
    End Function

    ''' <summary>
    ''' Builds the letter-of-credit View. Resource literals carry the static markup between its
    ''' seven detail labels, and the final literal closes the cells, fieldset and tables that the
    ''' earlier literals opened. Adding or removing a label must keep that opening and closing
    ''' markup paired.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxViewLcEnquiryDetails() As Global.System.Web.UI.WebControls.View
        Dim view As Global.System.Web.UI.WebControls.View = New Global.System.Web.UI.WebControls.View()
        Me.uxViewLcEnquiryDetails = view
        view.ID = "uxViewLcEnquiryDetails"
        Dim parser As Global.System.Web.UI.IParserAccessor = view
        ' CreateResourceBasedLiteralControl(offset, length, True) takes that many characters of
        ' the shared string resource, starting at the offset. The offsets rise in markup order and
        ' must match the resource read in the constructor.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1022, 429, True))
        parser.AddParsedSubObject(Me.__BuildControluxSystemId())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1506, 175, True))
        parser.AddParsedSubObject(Me.__BuildControluxreferenceNO())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(1738, 256, True))
        parser.AddParsedSubObject(Me.__BuildControluxIssueDate())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2050, 206, True))
        parser.AddParsedSubObject(Me.__BuildControluxExpiryDate())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2312, 263, True))
        parser.AddParsedSubObject(Me.__BuildControluxPlaceOfExpiry())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2635, 150, True))
        parser.AddParsedSubObject(Me.__BuildControluxApplicantName())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(2844, 261, True))
        parser.AddParsedSubObject(Me.__BuildControluxApplicantAddress())
        ' The closing markup is an inline literal rather than a resource slice. It ends the
        ' fieldset and both tables opened before the first label.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return view
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxSgSystemID() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxSgSystemID = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxSgSystemID"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxShipperName() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxShipperName = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxShipperName"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxShippingCompanyName() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxShippingCompanyName = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxShippingCompanyName"
        Return label
    End Function

    ''' <summary>
    ''' Unlike the LC dates, the tests expect this date exactly as the service returns it
    ''' (2026-03-18).
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxShipmentDate() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxShipmentDate = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxShipmentDate"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxVoyageFlightNo() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxVoyageFlightNo = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxVoyageFlightNo"
        Return label
    End Function

    ''' <summary>
    ''' The tests expect a two-decimal amount here (7.13), which their test name describes as
    ''' rounded away from zero.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxGoodsAmount() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxGoodsAmount = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxGoodsAmount"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxGoodsCurrency() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxGoodsCurrency = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxGoodsCurrency"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxSgApplicantName() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxSgApplicantName = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxSgApplicantName"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxSgApplicantAddress() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxSgApplicantAddress = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxSgApplicantAddress"
        Return label
    End Function

    ''' <summary>
    ''' Builds the shipping-guarantee View with nine labels, following the same label-and-literal
    ''' pattern as the LC view.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxViewSgEnquiryDetails() As Global.System.Web.UI.WebControls.View
        Dim view As Global.System.Web.UI.WebControls.View = New Global.System.Web.UI.WebControls.View()
        Me.uxViewSgEnquiryDetails = view
        view.ID = "uxViewSgEnquiryDetails"
        Dim parser As Global.System.Web.UI.IParserAccessor = view
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3447, 429, True))
        parser.AddParsedSubObject(Me.__BuildControluxSgSystemID())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(3933, 174, True))
        parser.AddParsedSubObject(Me.__BuildControluxShipperName())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4164, 267, True))
        parser.AddParsedSubObject(Me.__BuildControluxShippingCompanyName())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4497, 208, True))
        parser.AddParsedSubObject(Me.__BuildControluxShipmentDate())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(4763, 264, True))
        parser.AddParsedSubObject(Me.__BuildControluxVoyageFlightNo())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5088, 151, True))
        parser.AddParsedSubObject(Me.__BuildControluxGoodsAmount())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5296, 251, True))
        parser.AddParsedSubObject(Me.__BuildControluxGoodsCurrency())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(5607, 561, True))
        parser.AddParsedSubObject(Me.__BuildControluxSgApplicantName())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(6230, 443, True))
        parser.AddParsedSubObject(Me.__BuildControluxSgApplicantAddress())
        ' Same closing markup as the LC view; it ends the structure opened by the resource
        ' literals of this view.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return view
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgSystemId() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgSystemId = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgSystemId"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgPurpose() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgPurpose = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgPurpose"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBGNo() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBGNo = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBGNo"
        Return label
    End Function

    ''' <summary>
    ''' Page code and the tests both find this label by this exact ID, so renaming it means changing
    ''' both.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgGuranteeAmount() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgGuranteeAmount = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgGuranteeAmount"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgCurrencyCode() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgCurrencyCode = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgCurrencyCode"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgSanctionDate() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgSanctionDate = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgSanctionDate"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgExpiryDate() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgExpiryDate = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgExpiryDate"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgApplicantName() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgApplicantName = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgApplicantName"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgApplicantAddress() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgApplicantAddress = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgApplicantAddress"
        Return label
    End Function

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBgBeneficiary() As Global.System.Web.UI.WebControls.Label
        Dim label As Global.System.Web.UI.WebControls.Label = New Global.System.Web.UI.WebControls.Label()
        Me.uxBgBeneficiary = label
        label.ApplyStyleSheetSkin(Me)
        label.ID = "uxBgBeneficiary"
        Return label
    End Function

    ''' <summary>
    ''' Builds the bank-guarantee View with ten labels, the beneficiary last, following the same
    ''' pattern as the other two views.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxViewBgEnquiryDetails() As Global.System.Web.UI.WebControls.View
        Dim view As Global.System.Web.UI.WebControls.View = New Global.System.Web.UI.WebControls.View()
        Me.uxViewBgEnquiryDetails = view
        view.ID = "uxViewBgEnquiryDetails"
        Dim parser As Global.System.Web.UI.IParserAccessor = view
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7012, 429, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgSystemId())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7498, 169, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgPurpose())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(7722, 252, True))
        parser.AddParsedSubObject(Me.__BuildControluxBGNo())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8025, 211, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgGuranteeAmount())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8298, 261, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgCurrencyCode())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8620, 152, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgSanctionDate())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(8832, 252, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgExpiryDate())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9143, 566, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgApplicantName())
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(9771, 446, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgApplicantAddress())
        ' This extra pair, beyond the SG view's layout, adds the beneficiary row before the
        ' closing markup.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10282, 362, True))
        parser.AddParsedSubObject(Me.__BuildControluxBgBeneficiary())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                                </td>" & vbCrLf & "                            </tr>" & vbCrLf & "                        </table>" & vbCrLf & "                    </fieldset>" & vbCrLf & "                </td>" & vbCrLf & "            </tr>" & vbCrLf & "        </table>" & vbCrLf & "    "))
        Return view
    End Function

    ''' <summary>
    ''' Holds the three detail views. A MultiView renders only its active view, and none while
    ''' ActiveViewIndex is -1, so labels of inactive views are absent from the HTML. The tests rely
    ''' on this when they expect Nothing for those labels.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxMultiviewEnquiryDetails() As Global.System.Web.UI.WebControls.MultiView
        Dim multiView As Global.System.Web.UI.WebControls.MultiView = New Global.System.Web.UI.WebControls.MultiView()
        Me.uxMultiviewEnquiryDetails = multiView
        multiView.ID = "uxMultiviewEnquiryDetails"
        Dim parser As Global.System.Web.UI.IParserAccessor = multiView
        ' MultiView accepts only View children and drops whitespace literals like this one. The
        ' views therefore sit at indexes 0 (LC), 1 (SG) and 2 (BG), in the order they are added.
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControluxViewLcEnquiryDetails())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "    " & vbCrLf & "     "))
        parser.AddParsedSubObject(Me.__BuildControluxViewSgEnquiryDetails())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    " & vbCrLf & "     "))
        parser.AddParsedSubObject(Me.__BuildControluxViewBgEnquiryDetails())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    "))
        Return multiView
    End Function

    ''' <summary>
    ''' Builds the Back button. Clicking it posts the form back, and the tests expect that postback
    ''' to redirect to Inquiry.aspx, carrying IsImport when the session holds one.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControluxBack() As Global.System.Web.UI.WebControls.Button
        Dim button As Global.System.Web.UI.WebControls.Button = New Global.System.Web.UI.WebControls.Button()
        Me.uxBack = button
        button.ApplyStyleSheetSkin(Me)
        button.ID = "uxBack"
        ' The class is set as a raw attribute through IAttributeAccessor rather than through
        ' CssClass.
        DirectCast(button, Global.System.Web.UI.IAttributeAccessor).SetAttribute("class", "submit")
        button.Text = "Back"
        button.Width = New Global.System.Web.UI.WebControls.Unit(75.0R, Global.System.Web.UI.WebControls.UnitType.Pixel)
        Return button
    End Function

    ''' <summary>
    ''' Builds the server form. The MultiView and the Back button sit inside it, so a click posts
    ''' back the view state and event validation fields the page needs.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Function __BuildControlform1() As Global.System.Web.UI.HtmlControls.HtmlForm
        Dim htmlForm As Global.System.Web.UI.HtmlControls.HtmlForm = New Global.System.Web.UI.HtmlControls.HtmlForm()
        Me.form1 = htmlForm
        htmlForm.ID = "form1"
        Dim parser As Global.System.Web.UI.IParserAccessor = htmlForm
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "    <div class=""page_title"">" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControluxTitle())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "       </div>" & vbCrLf & "    <div>" & vbCrLf & "    "))
        ' The MultiView sits between the title block and the Back button's table, so whichever
        ' view is active renders there.
        parser.AddParsedSubObject(Me.__BuildControluxMultiviewEnquiryDetails())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "   <div>" & vbCrLf & "    <table  cellpadding=""0"" cellspacing=""6"" width=""565"" >" & vbCrLf & "              " & vbCrLf & "                    <tr>" & vbCrLf & "                          <td align=""right"" style=""border-style :none"";>" & vbCrLf & "                          "))
        parser.AddParsedSubObject(Me.__BuildControluxBack())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "                     </td>" & vbCrLf & "                    </tr>" & vbCrLf & "                   " & vbCrLf & "     </table>" & vbCrLf & "      </div>        " & vbCrLf & "    " & vbCrLf & "        " & vbCrLf & "    </div>" & vbCrLf & "    "))
        Return htmlForm
    End Function

    ''' <summary>
    ''' Adds the page's top-level children in render order: the doctype and html opening, the head,
    ''' the body opening, the form, then the closing tags. FrameworkInitialize always passes the
    ''' page itself as __ctrl.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub __BuildControlTree(ByVal __ctrl As lcinquirydetails_aspx)
        ' Assigned here, during FrameworkInitialize, because a page's Theme may only be set up to
        ' PreInit; a later assignment throws.
        __ctrl.Theme = "bank_theme1"
        ' Called before any control is built, so whatever culture InitializeCulture sets applies
        ' to everything created afterwards.
        Me.InitializeCulture()
        Dim parser As Global.System.Web.UI.IParserAccessor = __ctrl
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        ' The head must be in the tree for the theme assigned above to add its stylesheets.
        parser.AddParsedSubObject(Me.__BuildControlHead1())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        parser.AddParsedSubObject(Me.__BuildControlform1())
        parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    ''' <summary>
    ''' The framework calls this as the page starts processing. The order of these steps matters
    ''' because building the tree reads the string resource.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must come before __BuildControlTree, since every resource-based literal created there
        ' reads through this pointer; offset 0 is the start of the shared resource.
        Me.SetStringResourcePointer(lcinquirydetails_aspx.__stringResource, 0)
        Me.__BuildControlTree(Me)
        ' Registers on this instance the shared dependency list built by the first constructor.
        Me.AddWrappedFileDependencies(lcinquirydetails_aspx.__fileDependencies)
        ' Turns on request validation, so reading form, query-string or cookie values that look
        ' like markup raises an error instead of returning them.
        Me.Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns the same constant for every instance. The framework uses it when checking view
    ''' state, so posted view state must come from this same page type.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Function GetTypeHashCode() As Integer
        Return -1686324128
    End Function

    ''' <summary>
    ''' Only forwards to the base Page processing, which runs the life cycle that calls
    ''' FrameworkInitialize.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Overrides Sub ProcessRequest(ByVal context As Global.System.Web.HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
