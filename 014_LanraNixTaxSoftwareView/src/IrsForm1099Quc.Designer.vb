Option Strict On
Option Explicit On

Partial Class IrsForm1099Quc
    Inherits System.Windows.Forms.UserControl

    Public WithEvents txtAmtGrossDistribution As System.Windows.Forms.TextBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents txtAccountNumber As System.Windows.Forms.TextBox
    Public WithEvents txtAmtEarnings As System.Windows.Forms.TextBox
    Public WithEvents Label24_12 As System.Windows.Forms.Label
    Public WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents Label24_0 As System.Windows.Forms.Label
    Public WithEvents txtAmtFair As System.Windows.Forms.TextBox
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label46 As System.Windows.Forms.Label
    Public WithEvents Label45 As System.Windows.Forms.Label
    Public WithEvents txtFilerPhone As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Public WithEvents txtRecipientNameMiddleInitial As System.Windows.Forms.TextBox
    Public WithEvents txtRecipientNameFirst As System.Windows.Forms.TextBox
    Public WithEvents lblInstruction As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents txtTaxpayerNo As System.Windows.Forms.TextBox
    Public WithEvents Label38 As System.Windows.Forms.Label
    Public WithEvents txtFederalNum As System.Windows.Forms.TextBox
    Public WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents chkIsCorrected As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsVoid As System.Windows.Forms.CheckBox
    Public WithEvents lbNotice As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label41 As System.Windows.Forms.Label
    Public WithEvents Label42 As System.Windows.Forms.Label
    Public WithEvents txtRecipientNameLast As System.Windows.Forms.TextBox
    Public WithEvents Label59 As System.Windows.Forms.Label
    Public WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Panel18 As System.Windows.Forms.Panel
    Public WithEvents Label33 As System.Windows.Forms.Label
    Public WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Public WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Public WithEvents txtRecipientAddressCityStateZip As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents txtFilerName As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine1 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressLine2 As System.Windows.Forms.TextBox
    Public WithEvents txtFilerAddressCityStateZip As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents Label40 As System.Windows.Forms.Label
    Public WithEvents txtRecipientNameSuffix As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Public WithEvents txtAmtBasis As System.Windows.Forms.TextBox
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel24 As System.Windows.Forms.Panel
    Public WithEvents Label2 As System.Windows.Forms.Label

End Class
