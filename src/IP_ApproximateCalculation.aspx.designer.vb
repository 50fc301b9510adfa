Option Strict On
Option Explicit On


Partial Public Class IP_ApproximateCalculation
    
    '''<summary>
    '''btnAdvance control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnAdvance As Global.System.Web.UI.WebControls.Button
    
    '''<summary>
    '''btnPharmacy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnPharmacy As Global.System.Web.UI.WebControls.Button
    
    '''<summary>
    '''btnLab control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnLab As Global.System.Web.UI.WebControls.Button
    
    '''<summary>
    '''btload control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btload As Global.System.Web.UI.HtmlControls.HtmlInputButton
    
    '''<summary>
    '''btpay control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btpay As Global.System.Web.UI.HtmlControls.HtmlInputButton
    
    '''<summary>
    '''btnAppClose control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnAppClose As Global.System.Web.UI.WebControls.Button
    
    '''<summary>
    '''hidPtNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidPtNo As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''hfIpNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfIpNo As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''hfbilldate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfbilldate As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''hfOpNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfOpNo As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''hfInsured control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfInsured As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''hidTaxReqd control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidTaxReqd As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''hidCopayBasedon control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidCopayBasedon As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''hidSelPtctype control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidSelPtctype As Global.System.Web.UI.WebControls.HiddenField
    
    '''<summary>
    '''hfflag control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfflag As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hftotRoomRent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hftotRoomRent As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfDiscRoomRent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfDiscRoomRent As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfGrossRoomRent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfGrossRoomRent As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfTaxRoomRent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfTaxRoomRent As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfAdvanceamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfAdvanceamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfDiscAdvanceamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfDiscAdvanceamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfGrossAdvanceamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfGrossAdvanceamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfgeneralbill control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfgeneralbill As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfDiscGeneralamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfDiscGeneralamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfGrossGeneralamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfGrossGeneralamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfpharmacybill control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfpharmacybill As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfDiscPharmacyamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfDiscPharmacyamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfGrossPharmacyamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfGrossPharmacyamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfsurgerybill control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfsurgerybill As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfDiscSurgeryamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfDiscSurgeryamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfGrossSurgeryamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfGrossSurgeryamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfvsitAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfvsitAmt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfDiscvsitAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfDiscvsitAmt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfGrossvsitAmt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfGrossvsitAmt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfserviceamt control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfserviceamt As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfDiscservice control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfDiscservice As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfGrossservice control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfGrossservice As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hflabbilretun control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hflabbilretun As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfpharmacyBillretun control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfpharmacyBillretun As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfCopayVisit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfCopayVisit As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfCopayGeneral control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfCopayGeneral As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfCopayPharmacy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfCopayPharmacy As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfCopaySurgery control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfCopaySurgery As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfCopayService control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfCopayService As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfnetcash control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfnetcash As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfnetcheque control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfnetcheque As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hfnetcard control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hfnetcard As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hidPastry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidPastry As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hidPackageStatus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidPackageStatus As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
    '''<summary>
    '''hidPackage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidPackage As Global.System.Web.UI.HtmlControls.HtmlInputHidden
    
End Class
