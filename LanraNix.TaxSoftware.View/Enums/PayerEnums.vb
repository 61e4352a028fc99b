Imports System.ComponentModel

Namespace Global.LanraNix.TaxSoftware.Enums
    ''' <summary>
    ''' The payer's kind of payer (Form W-3, box b).
    ''' </summary>
    Public Enum KindOfPayerEnum
        <Description("")> NotSet
        <Description("941")> _941
        <Description("Military")> Military
        <Description("943")> _943
        <Description("944")> _944
        <Description("CT-1")> CT1
        <Description("Hshld. emp.")> HshldEmp
        <Description("Medicare govt. emp.")> MedicareGovtEmp
    End Enum

    ''' <summary>
    ''' The payer's kind of employer (Form W-3, box b).
    ''' </summary>
    Public Enum KindOfEmployerEnum
        <Description("None apply")> NoneApply
        <Description("501c non-govt.")> NonGovt501c
        <Description("State/local non-501c")> StateLocalNon501c
        <Description("State/local 501c")> StateLocal501c
        <Description("Federal govt.")> FederalGovt
    End Enum
End Namespace
