Imports System.Globalization
Imports LanraNix.Utilities

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' What the view models of the data-entry panels share: the payer (DtFiler) and the recipient
    ''' or return (DtTax) that the panel shows, read from the database, and the return's common
    ''' fields. Each form keeps its returns in its own table, one row a return, identified by
    ''' ClientId (TransId).
    ''' </summary>
    Public MustInherit Class BaseIrsFormVm
        Inherits BaseVm

        Public Shared DtFiler As New DataTable
        Public Shared DtTax As New DataTable

        Public Shared ReadOnly NoticeGeneral As String = "Click a payer or recipient box to add or change the payer or the recipient."
        Public Shared ReadOnly VoidCorrectedForm As String = "A corrected form cannot be voided."
        Public Shared ReadOnly VoidPrintedForm As String = "This form has been printed. Correct the form to change what was filed, or delete it."
        Public Shared ReadOnly VoidRegularForm As String = "This form has not been printed yet. Do you want to delete it?"

        Public CurrRecipientVm As RecipientVm
        Public RecipientId As Integer
        Public TransId As String = String.Empty
        Public CurrFilerId As Integer
        Public AccountNumber As String
        Public IsVoid As Boolean
        Public IsCorrected As Boolean

        ''' <summary>
        ''' The payer's columns, by the filer's id.
        ''' </summary>
        Friend Const PayerSql As String = "SELECT be.TaxId, be.EntityName1, be.EntityName2, be.AddressStreetLine1, be.AddressStreetLine2, be.AddressCity,
            be.AddressStateOrProvince, be.AddressCountryCode, be.AddressPostalCode, be.Phone, be.CompContactName, be.CompOfficeCode,
            f.Id AS filerId, f.KindOfPayer, f.KindOfEmployer, f.StateID
            FROM Filer f JOIN BusinessEntity be ON be.Id = f.FilerEntityId WHERE f.Id = @filerId"

        ''' <summary>
        ''' The recipient's columns, by the recipient's and the filer's id.
        ''' </summary>
        Friend Const RecipientSql As String = "SELECT r.Id AS Id, r.Id AS RecipientId, r.ControlId, be.EntityName2, be.TaxId, be.PersNameFirst, be.PersNameMiddle,
            be.PersNameLast, be.PersNameSuffix, be.AddressStreetLine1, be.AddressStreetLine2, be.AddressCity, be.AddressStateOrProvince,
            be.AddressCountryCode, be.AddressPostalCode, be.Phone{0}
            FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId{1}
            WHERE r.Id = @recipientId AND r.FilerId = @filerId"

        Sub New(recipient As RecipientVm)
            CurrRecipientVm = recipient
        End Sub

        ''' <summary>
        ''' The table of the form's returns.
        ''' </summary>
        Public MustOverride ReadOnly Property TableName As String

        ''' <summary>
        ''' The form's own columns with the values to save.
        ''' </summary>
        Protected MustOverride Function TaxValues() As Dictionary(Of String, Object)

        Friend Shared Function Query(sql As String, parameters As Dictionary(Of String, Object)) As DataTable
            Return DbUtils.ExecuteSqLiteDataset(Connection, sql, parameters).Tables(0)
        End Function

        Public Sub RetrievePayerData(filerId As Integer)
            DtFiler = Query(PayerSql, New Dictionary(Of String, Object) From {{"@filerId", filerId}})
        End Sub

        Public Sub RetrieveRecipientData(recipientId As Integer, filerId As Integer)
            DtTax = Query(String.Format(RecipientSql, "", ""), New Dictionary(Of String, Object) From {{"@recipientId", recipientId}, {"@filerId", filerId}})
        End Sub

        ''' <summary>
        ''' The recipient with the saved return trans. The return's columns are all taken as they are
        ''' stored: the view model may still hold values that Save refused.
        ''' </summary>
        Public Sub RetrieveTaxData(recipientId As Integer, filerId As Integer, trans As String)
            DtTax = Query(String.Format(RecipientSql, ", frm.*",
                                        $" JOIN {TableName} frm ON frm.RecipientId = r.Id AND frm.ClientId = @trans"),
                          New Dictionary(Of String, Object) From {{"@recipientId", recipientId}, {"@filerId", filerId}, {"@trans", trans}})
        End Sub

        ''' <summary>
        ''' Saves the return: a new one (no TransId yet) gets its ClientId here. The return is then
        ''' finished, ready for filing. Returns the messages of what could not be saved (none).
        ''' </summary>
        Public Function UpdateTaxData() As Dictionary(Of String, String)
            If String.IsNullOrEmpty(TransId) Then
                TransId = Guid.NewGuid().ToString("N")
                DbUtils.ExecuteSqLiteDataset(Connection, $"INSERT INTO {TableName} (RecipientId, ClientId, TaxYear, IsPrinted, IsEFile, IsFinished) VALUES (@recipientId, @trans, @year, 0, 0, 1);",
                                             New Dictionary(Of String, Object) From {{"@recipientId", RecipientId}, {"@trans", TransId}, {"@year", SoftwareTaxYear}})
            End If
            Dim values As Dictionary(Of String, Object) = TaxValues()
            values("AccountNumber") = AccountNumber
            values("IsVoid") = IsVoid
            values("IsCorrected") = IsCorrected
            Dim parameters As Dictionary(Of String, Object) = values.ToDictionary(Function(v) "@" & v.Key, Function(v) v.Value)
            parameters("@trans") = TransId
            DbUtils.ExecuteSqLiteDataset(Connection, $"UPDATE {TableName} SET {String.Join(", ", values.Keys.Select(Function(c) $"{c} = @{c}"))} WHERE ClientId = @trans;", parameters)
            Return New Dictionary(Of String, String)
        End Function

        Public Sub Delete()
            DbUtils.ExecuteSqLiteDataset(Connection, $"DELETE FROM {TableName} WHERE ClientId = @trans;", New Dictionary(Of String, Object) From {{"@trans", TransId}})
        End Sub

        ''' <summary>
        ''' Whether the current return was printed, as "True" or "False"; form is the form's name,
        ''' whose table holds the return.
        ''' </summary>
        Protected Function IsPrinted(form As String) As String
            Dim rows As DataTable = Query($"SELECT IsPrinted FROM IrsFormData{form.Replace("-", "")} WHERE ClientId = @trans;",
                                          New Dictionary(Of String, Object) From {{"@trans", TransId}})
            Return (rows.Rows.Count > 0 AndAlso CBool(rows.Rows(0)(0))).ToString
        End Function

        ''' <summary>
        ''' The English name of the country of a two-letter code.
        ''' </summary>
        Public Function GetCountry(code As String) As String
            Try
                Return New RegionInfo(code).EnglishName
            Catch ex As ArgumentException
                Return code
            End Try
        End Function

        ''' <summary>
        ''' An amount as the database keeps it: DBNull for an empty box.
        ''' </summary>
        Protected Shared Function Amount(text As String) As Object
            Return If(String.IsNullOrEmpty(text), DBNull.Value, CObj(CDec(text)))
        End Function
    End Class
End Namespace
