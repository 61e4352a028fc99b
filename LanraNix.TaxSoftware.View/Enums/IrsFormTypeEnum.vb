Imports System.ComponentModel

Namespace Global.LanraNix.TaxSoftware.Enums
    ''' <summary>
    ''' The form types that have a data-entry panel; the description is the form's name.
    ''' </summary>
    Public Enum IrsFormTypeEnum
        <Description("1099-LTC")> F1099Ltc
        <Description("1099-Q")> F1099Q
        <Description("1099-OID")> F1099Oid
        <Description("3922")> F3922
        <Description("1095-B")> F1095B
    End Enum
End Namespace
