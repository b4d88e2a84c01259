<%@ Page Theme="bank_theme1" Language="VB"  AutoEventWireup ="false" Inherits="LCInquiryDetails" CodeFile="LCInquiryDetails.aspx.vb" %>
<%@ Register Src="CustomControl/uxDateControl.ascx" TagName="uxDateControl" TagPrefix="uc2" %>
<%@ Register Src="~/CustomControl/uxLCAmendments.ascx" TagName="uxLCAmendments" TagPrefix="uc1" %>

<!DOCTYPE html PUBLIC "-//W3C//DTD XHTML 1.0 Transitional//EN" "http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd">
<html xmlns="http://www.w3.org/1999/xhtml">
<head id="Head1" runat="server">
    <title>LC Inquiry Details</title>

     <link id="dynamicStyleSheet" runat="server" href="App_Themes/bank_theme1/NewCSS/css/style_Default.css" rel="stylesheet" type="text/css" />
</head>
<body>
    <form id="form1" runat="server">
    <div class="page_title">
    <asp:Label ID ="uxTitle" runat ="server" Text="Inquiry Details"></asp:Label>
       </div>
    <div>
    <asp:MultiView ID="uxMultiviewEnquiryDetails" runat="server">
    <asp:View ID="uxViewLcEnquiryDetails" runat="server">
        <table  cellpadding="0" cellspacing="2"> 
         
   <tr><td colspan="4"><fieldset class="form_table_fieldset" ><LEGEND class="form_table_legend">Application Info</LEGEND>
        <table class="form_table" cellpadding="0"  style="width:100%">
            <tr>
                <td   class ="auto-style1">
                   System ID :
                    </td>
                <td class="auto-style2">
                <asp:Label ID="uxSystemId" runat="server" ></asp:Label> 
             </td>              
             
                <td  >
                    Reference No. :
                    </td>
                <td  >
                  <asp:Label ID="uxreferenceNO" runat="server"></asp:Label>

                    </td>             
                 
              </tr>
            <tr>
                <td  class ="auto-style1">
                   Issue Date : 

                    </td>
                <td class="auto-style2">
                <asp:Label ID="uxIssueDate" runat="server" ></asp:Label> 
                   

                    
             </td>                      

                <td  >
                    Expiry Date :
                </td>
                <td  >
                  <asp:Label ID="uxExpiryDate" runat="server"></asp:Label>                      
             </td>
                   
              </tr>
                <tr>
                <td  class ="auto-style1">
                   Place Of Expiry : 
                </td>
                <td class="auto-style2">
                <asp:Label ID="uxPlaceOfExpiry" runat="server" ></asp:Label> 
                 </td>

                <td  >
                    Benefieciary: 
                    </td>
                <td >
                  <asp:Label ID="uxApplicantName" runat="server"></asp:Label>
                       </td>       
                 
            </tr>   
                  <tr>
                <td  class ="auto-style1">
                   Applicant Address : 
                </td>
                <td class="auto-style2">
                <asp:Label ID="uxApplicantAddress" runat="server" ></asp:Label>
                                </td>
                            </tr>
                        </table>
                    </fieldset>
                </td>
            </tr>
        </table>
    </asp:View>
    
    
     <asp:View ID="uxViewSgEnquiryDetails" runat="server">
        <table  cellpadding="0" cellspacing="2"> 
         
   <tr><td colspan="4"><fieldset class="form_table_fieldset" ><LEGEND class="form_table_legend">Application Info</LEGEND>
        <table class="form_table" cellpadding="0"  style="width:100%">
            <tr>
                <td   class ="auto-style1">
                   System ID :
                    </td>
                <td class="auto-style2">
                <asp:Label ID="uxSgSystemID" runat="server" ></asp:Label> 
             </td>              
             
                <td  >
                    Shipper Name :
                    </td>
                <td  >
                  <asp:Label ID="uxShipperName" runat="server"></asp:Label>

                    </td>             
                 
              </tr>
            <tr>
                <td  class ="auto-style1">
                   Shipping Company Name : 

                    </td>
                <td class="auto-style2">
                <asp:Label ID="uxShippingCompanyName" runat="server" ></asp:Label> 
                   

                    
             </td>                      

                <td  >
                    Shipment Date :
                </td>
                <td  >
                  <asp:Label ID="uxShipmentDate" runat="server"></asp:Label>                      
             </td>
                   
              </tr>
                <tr>
                <td  class ="auto-style1">
                  Flight/Vessel No. : 
                </td>
                <td class="auto-style2">
                <asp:Label ID="uxVoyageFlightNo" runat="server" ></asp:Label> 
                 </td>

                <td  >
                    Goods Amount : 
                    </td>
                <td >
                  <asp:Label ID="uxGoodsAmount" runat="server"></asp:Label>
                       </td>       
                 
            </tr>   
                  <tr>
                <td  class ="auto-style1">
                   Currency :
                </td>
                <td class="auto-style2">
                <asp:Label ID="uxGoodsCurrency" runat="server" ></asp:Label> 
                 </td>

                <td  >
                  
                    </td>
                <td >
                  
                       </td>       
                 
            </tr>
                   <tr>
                <td colspan="4" class ="auto-style1">
                  
                </td>
            
                       
            </tr>
            <tr>
                <td   class ="auto-style1">
                   Applicant Name :
                    </td>
                <td class="auto-style2">
                <asp:Label ID="uxSgApplicantName" runat="server" ></asp:Label> 
             </td>              
             
                <td  >
                   
                    </td>
                <td  >
                 

                    </td>             
                 
              </tr>
                
                <tr>
                <td   class ="auto-style1">
                   Applicant Address :
                    </td>
                <td  class ="auto-style2">
                <asp:Label ID="uxSgApplicantAddress" runat="server" ></asp:Label>
                                </td>
                            </tr>
                        </table>
                    </fieldset>
                </td>
            </tr>
        </table>
    </asp:View>
    
     <asp:View ID="uxViewBgEnquiryDetails" runat="server">
        <table  cellpadding="0" cellspacing="2"> 
         
   <tr><td colspan="4"><fieldset class="form_table_fieldset" ><LEGEND class="form_table_legend">Application Info</LEGEND>
        <table class="form_table" cellpadding="0"  style="width:100%">
            <tr>
                <td   class ="auto-style1">
                   System ID :
                    </td>
                <td class="auto-style2">
                <asp:Label ID="uxBgSystemId" runat="server" ></asp:Label> 
             </td>              
             
                <td  >
                     Purpose :
                    </td>
                <td  >
                 <asp:Label ID="uxBgPurpose" runat="server"></asp:Label>

                    </td>             
                 
              </tr>
            <tr>
                <td  class ="auto-style1">
                   BG No. : 

                    </td>
                <td class="auto-style2">
                <asp:Label ID="uxBGNo" runat="server" ></asp:Label> 
                   

                    
             </td>                      

                <td  >
                   Guarantee Amount* :
                </td>
                <td  >
                  <asp:Label ID="uxBgGuranteeAmount" runat="server"></asp:Label>                      
             </td>
                   
              </tr>
                <tr>
                <td  class ="auto-style1">
                  Currency Code* : 
                </td>
                <td class="auto-style2">
                <asp:Label ID="uxBgCurrencyCode" runat="server" ></asp:Label> 
                 </td>

                <td  >
                    Sanction Date : 
                    </td>
                <td >
                  <asp:Label ID="uxBgSanctionDate" runat="server"></asp:Label>
                       </td>       
                 
            </tr>  
                <tr>
                <td  class ="auto-style1">
                   Expiry Date : 
                </td>
                <td class="auto-style2">
                <asp:Label ID="uxBgExpiryDate" runat="server" ></asp:Label> 
                 </td>

                <td  >
                   
                    </td>
                <td >
                  
                       </td>       
                 
            </tr> 
                   <tr>
                <td colspan="4" class ="auto-style1">
                  
                </td>
            
                       
            </tr>
            <tr>
                <td   class ="auto-style1">
                   Benefieciary Name :
                    </td>
                <td class="auto-style2">
                <asp:Label ID="uxBgApplicantName" runat="server" ></asp:Label> 
             </td>              
             
                <td  >
                   
                    </td>
                <td  >
                 

                    </td>             
                 
              </tr>
                
                <tr>
                <td   class ="auto-style1">
                   Benefieciary Address :
                    </td>
                <td  class ="auto-style2">
                <asp:Label ID="uxBgApplicantAddress" runat="server" ></asp:Label> 
             </td>              
             
                <td  >
                    
                    </td>              
                 
              </tr>
                <tr>
                <td  class ="auto-style1"  >
                  Beneficiary : 
                </td>
            
                <td class="auto-style2">
                <asp:Label ID="uxBgBeneficiary" runat="server" ></asp:Label>
                                </td>
                            </tr>
                        </table>
                    </fieldset>
                </td>
            </tr>
        </table>
    </asp:View>
    </asp:MultiView>
   <div>
    <table  cellpadding="0" cellspacing="6" width="565" >
              
                    <tr>
                          <td align="right" style="border-style :none";>
                          <asp:Button ID="uxBack" runat="server" Text="Back" class="submit"  
                                   Width="75px"  />
                     </td>
                    </tr>
                   
     </table>
      </div>        
    
        
    </div>
    </form>
</body>
</html>
