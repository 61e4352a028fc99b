' Loads and stores one recipient of a payer. The constructor reads one row through
' BaseIrsFormVm.Query, selected by recipient id and filer id. It decrypts the TIN and copies the
' names, address and phone into the fields. Save goes the other way: it encrypts the TIN and
' writes the fields back. A recipient is a BusinessEntity row tied to its filer by a Recipient
' row, so an insert writes both rows and an update reaches the BusinessEntity through
' Recipient.RecipientEntityId. Id 0 marks a recipient not yet stored.
Imports LanraNix.Utilities

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' A recipient of a payer (ParentFilerVm): a person, a company (EntityName2) or both, with TIN,
    ''' address and phone. The TIN is kept encrypted in the database.
    ''' </summary>
    Public Class RecipientVm
        Inherits BaseVm

        Public Id As Integer
        Public ParentFilerVm As FilerVm
        Public ParentCompany As String
        Public EntityName2 As String
        Public TaxId As String
        Public PersonNameFirst As String
        Public PersonNameMiddle As String
        Public PersonNameLast As String
        Public PersonNameSuffix As String
        Public EntityAddress As New AddressInfo
        Public Phone As New PhoneNumberVm

        Sub New()
        End Sub

        ''' <summary>
        ''' The recipient recipientId of the payer filer as the database holds it.
        ''' </summary>
        Sub New(mdiHostVm As MdiHostVm, filer As FilerVm, recipientId As Integer)
            ParentFilerVm = filer
            ' String.Format fills both placeholders of RecipientSql with empty strings. Rows(0)
            ' throws when the filer has no recipient with this id, so recipientId must come from
            ' this payer's own recipients.
            Dim row As DataRow = BaseIrsFormVm.Query(String.Format(BaseIrsFormVm.RecipientSql, "", ""),
                New Dictionary(Of String, Object) From {{"@recipientId", recipientId}, {"@filerId", filer.Id}}).Rows(0)
            Id = recipientId
            EntityName2 = row("EntityName2").ToString
            ' ParentCompany starts as the row's company name, EntityName2, and is not written back
            ' by Save.
            ParentCompany = EntityName2
            ' The column holds the TIN encrypted, so it is decrypted here and encrypted again in
            ' Save.
            TaxId = DataEncryption.Decrypt(row("TaxId").ToString)
            PersonNameFirst = row("PersNameFirst").ToString
            PersonNameMiddle = row("PersNameMiddle").ToString
            PersonNameLast = row("PersNameLast").ToString
            PersonNameSuffix = row("PersNameSuffix").ToString
            EntityAddress = AddressInfo.FromRow(row)
            Phone.Number = row("Phone").ToString
        End Sub

        ''' <summary>
        ''' Adds the recipient to its payer (Id 0, which then gets its id) or updates it.
        ''' </summary>
        Public Sub Save()
            ' One parameter set serves both branches: the insert does not use @id and the update
            ' does not use @filerId.
            Dim values As New Dictionary(Of String, Object) From {
                {"@id", Id}, {"@filerId", ParentFilerVm.Id}, {"@taxId", DataEncryption.Encrypt(TaxId)}, {"@name2", EntityName2},
                {"@first", PersonNameFirst}, {"@middle", PersonNameMiddle}, {"@last", PersonNameLast}, {"@suffix", PersonNameSuffix},
                {"@line1", EntityAddress.AddressLine1}, {"@line2", EntityAddress.AddressLine2}, {"@city", EntityAddress.City},
                {"@state", EntityAddress.StateOrProvince}, {"@country", EntityAddress.CountryCode}, {"@postal", EntityAddress.PostalCode},
                {"@phone", Phone.Number}}
            If Id = 0 Then
                ' Read in order, the batch inserts the BusinessEntity, then inserts the Recipient
                ' with last_insert_rowid() as its RecipientEntityId, then selects
                ' last_insert_rowid() again, which by now is the Recipient row's id. That value
                ' becomes Id, so a second Save updates instead of inserting a duplicate.
                Id = CInt(BaseIrsFormVm.Query("INSERT INTO BusinessEntity (TaxId, EntityName2, PersNameFirst, PersNameMiddle, PersNameLast, PersNameSuffix,
                        AddressStreetLine1, AddressStreetLine2, AddressCity, AddressStateOrProvince, AddressCountryCode, AddressPostalCode, Phone)
                    VALUES (@taxId, @name2, @first, @middle, @last, @suffix, @line1, @line2, @city, @state, @country, @postal, @phone);
                    INSERT INTO Recipient (FilerId, RecipientEntityId) VALUES (@filerId, last_insert_rowid());
                    SELECT last_insert_rowid();", values).Rows(0)(0))
            Else
                ' The update finds the entity through the Recipient row whose Id is @id. It leaves
                ' that Recipient row and its FilerId as they are. When no Recipient row has this
                ' Id, the subquery is NULL and no row changes.
                DbUtils.ExecuteSqLiteDataset(Connection, "UPDATE BusinessEntity SET TaxId = @taxId, EntityName2 = @name2, PersNameFirst = @first,
                        PersNameMiddle = @middle, PersNameLast = @last, PersNameSuffix = @suffix, AddressStreetLine1 = @line1,
                        AddressStreetLine2 = @line2, AddressCity = @city, AddressStateOrProvince = @state, AddressCountryCode = @country,
                        AddressPostalCode = @postal, Phone = @phone
                    WHERE Id = (SELECT RecipientEntityId FROM Recipient WHERE Id = @id);", values)
            End If
        End Sub
    End Class
End Namespace
