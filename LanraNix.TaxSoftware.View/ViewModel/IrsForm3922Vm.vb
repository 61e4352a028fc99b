' Carries one 3922 return between its data-entry panel and its row in IrsFormData3922. The panel
' fills the dates, the amounts and the share count as text. BaseIrsFormVm.UpdateTaxData converts
' them through TaxValues and updates the row found by TransId.
Imports System.Globalization

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' A 3922 return: a transfer of stock acquired through an employee stock purchase plan.
    ''' </summary>
    Public Class IrsForm3922Vm
        Inherits BaseIrsFormVm

        ''' <summary>
        ''' The dates as MM/DD/YYYY, or empty.
        ''' </summary>
        Public Dategranted As String
        Public DateExercised As String
        Public DateTransferred As String
        Public AmtFmvGrant As String
        Public AmtFmvExercise As String
        Public AmtExercisePrice As String
        Public AmtDeterminedOption As String
        Public NumberOfShares As String

        Public ReadOnly StrFolder As String = "Instructions"
        Public ReadOnly F3922Instruction As String = "i3922.pdf"

        Sub New(recipient As RecipientVm)
            MyBase.New(recipient)
        End Sub

        Public Overrides ReadOnly Property TableName As String
            Get
                Return "IrsFormData3922"
            End Get
        End Property

        ''' <summary>
        ''' CLng rounds a fractional share count to the nearest even whole number, so 10.5 is saved
        ''' as 10 and 11.5 as 12. Text that is not a number throws, and the save stops before its
        ''' UPDATE.
        ''' </summary>
        Protected Overrides Function TaxValues() As Dictionary(Of String, Object)
            Return New Dictionary(Of String, Object) From {
                {"Dategranted", StoredDate(Dategranted)}, {"DateExercised", StoredDate(DateExercised)}, {"DateTransferred", StoredDate(DateTransferred)},
                {"AmtFMVGrant", Amount(AmtFmvGrant)}, {"AmtFMVExercise", Amount(AmtFmvExercise)}, {"AmtExercisePrice", Amount(AmtExercisePrice)},
                {"AmtDeterminedOption", Amount(AmtDeterminedOption)},
                {"NumberOfShares", If(String.IsNullOrEmpty(NumberOfShares), DBNull.Value, CObj(CLng(NumberOfShares)))}}
        End Function

        ''' <summary>
        ''' Converts each of the three dates from MM/dd/yyyy to yyyy-MM-dd text, and an empty box to
        ''' DBNull. Any other shape throws FormatException.
        ''' </summary>
        Private Shared Function StoredDate(text As String) As Object
            Return If(String.IsNullOrEmpty(text), DBNull.Value, CObj(Date.ParseExact(text, "MM/dd/yyyy", CultureInfo.InvariantCulture).ToString("yyyy-MM-dd")))
        End Function

        ''' <summary>
        ''' Whether this return was printed, as text.
        ''' </summary>
        Public Function IsPrinted3922(form As String) As String
            ' The table name comes from form with its hyphen removed; a return with no row gives
            ' "False".
            Return IsPrinted(form)
        End Function
    End Class
End Namespace
