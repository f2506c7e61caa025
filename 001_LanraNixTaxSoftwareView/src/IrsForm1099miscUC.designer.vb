Partial Class IrsForm1099miscUC
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents chkIsCorrected As CheckBox

    Friend WithEvents chkIsVoid As CheckBox

    Friend WithEvents chkIsSecondTaxIdNotice As CheckBox

    Friend WithEvents chkIsFatcaFilingRequirement As CheckBox

    Friend WithEvents chkHasPayerMadeDirectSalesGt5000 As CheckBox

    Public WithEvents txtPossession As TextBox

    Public WithEvents txtForeign As TextBox

    Public WithEvents txtRecipientNameMiddleInitial As TextBox

    Public WithEvents txtRecipientNameLast As TextBox

    Public WithEvents txtRecipientNameFirst As TextBox

    Public WithEvents txtRecipientNameSuffix As TextBox

    Public WithEvents txtSection409AIncome As TextBox

    Public WithEvents Timer1 As Timer

    Public WithEvents txtSection409ADeferrals As TextBox

    Public WithEvents cboAmount As ComboBox

    Public WithEvents txtStateIncome2 As TextBox

    Public WithEvents txtStateIncome1 As TextBox

    Public WithEvents txtStateId2 As TextBox

    Public WithEvents txtStateCode2 As TextBox

    Public WithEvents txtPmtGrossProceedsToAttorney As TextBox

    Public WithEvents txtPmtExcessGoldenParachute As TextBox

    Public WithEvents txtStateTaxWithheld1 As TextBox

    Public WithEvents txtStateId1 As TextBox

    Public WithEvents txtFilerEntityName1 As TextBox

    Public WithEvents txtFilerAddressLine1 As TextBox

    Public WithEvents txtFilerAddressLine2 As TextBox

    Public WithEvents txtFilerAddressCityStateZip As TextBox

    Public WithEvents txtFilerPhone As TextBox

    Public WithEvents txtFilerFederalTaxId As TextBox

    Public WithEvents txtRecipientTaxId As TextBox

    Public WithEvents txtRecipientAddressLine1 As TextBox

    Public WithEvents txtRecipientAddressLine2 As TextBox

    Public WithEvents txtRecipientAddressCityStateCountryPostalCode As TextBox

    Public WithEvents txtAccountNumber As TextBox

    Public WithEvents txtRoyalties As TextBox

    Public WithEvents txtPmtMedicalAndHealthCare As TextBox

    Public WithEvents txtFederalTaxWithheld As TextBox

    Public WithEvents txtStateTaxWithheld2 As TextBox

    Public WithEvents txtFishingBoatProceeds As TextBox

    Public WithEvents txtNonEmployeeCompensation As TextBox

    Public WithEvents txtPmtSubstituteInLieuOfDivOrInt As TextBox

    Public WithEvents txtCropInsuranceProceeds As TextBox

    Public WithEvents txtStateCode1 As TextBox

    Public WithEvents lblEfileMsg As Label

    Public WithEvents lblInstruction As Label

    Public WithEvents lblRecordUpdated As Label

    Public WithEvents lblSSNMessage As Label

    Public WithEvents lblSelect As Label

    Public WithEvents lblTaxCount As Label

    Public WithEvents Label42 As Label

    Public WithEvents Label41 As Label
End Class
