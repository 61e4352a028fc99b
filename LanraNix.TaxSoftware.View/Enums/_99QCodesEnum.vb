Imports System.ComponentModel

Namespace Global.LanraNix.TaxSoftware.Enums
    ''' <summary>
    ''' The distribution codes of Form 1099-Q (Coverdell ESA); the view model's DistrCodeList
    ''' explains each.
    ''' </summary>
    Public Enum _99QCodesEnum
        <Description("")> NotSet
        <Description("1")> _1
        <Description("2")> _2
        <Description("3")> _3
        <Description("4")> _4
        <Description("5")> _5
        <Description("6")> _6
    End Enum
End Namespace
