Imports LanraNix.Utilities

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' A payer: its business entity (names, TIN, address, phone, contact) and its kinds of payer
    ''' and employer. The TIN is kept encrypted in the database.
    ''' </summary>
    Public Class FilerVm
        Inherits BaseVm

        Public Id As Integer
        Public TaxId As String
        Public EntityName1 As String
        Public EntityName2 As String
        Public ContactPerson As String
        Public OfficeLocationCode As String
        ''' <summary>
        ''' The payer's identification number of its state.
        ''' </summary>
        Public StateId As String
        Public KindOfPayer As String
        Public KindOfEmployer As String
        Public EntityAddress As New AddressInfo
        Public Phone As New PhoneNumberVm

        Sub New()
        End Sub

        ''' <summary>
        ''' The payer filerId as the database holds it. Every caller passes an empty third argument;
        ''' nothing reads it.
        ''' </summary>
        Sub New(mdiHostVm As MdiHostVm, filerId As Integer, unused As String)
            Me.New(BaseIrsFormVm.Query(BaseIrsFormVm.PayerSql, New Dictionary(Of String, Object) From {{"@filerId", filerId}}).Rows(0))
        End Sub

        ''' <summary>
        ''' The payer of a row of BaseIrsFormVm.PayerSql.
        ''' </summary>
        Friend Sub New(row As DataRow)
            Id = CInt(row("filerId"))
            TaxId = DataEncryption.Decrypt(row("TaxId").ToString)
            EntityName1 = row("EntityName1").ToString
            EntityName2 = row("EntityName2").ToString
            ContactPerson = row("CompContactName").ToString
            OfficeLocationCode = row("CompOfficeCode").ToString
            StateId = row("StateID").ToString
            KindOfPayer = row("KindOfPayer").ToString
            KindOfEmployer = row("KindOfEmployer").ToString
            EntityAddress = AddressInfo.FromRow(row)
            Phone.Number = row("Phone").ToString
        End Sub

        ''' <summary>
        ''' Adds the payer (Id 0, which then gets its id) or updates it.
        ''' </summary>
        Public Sub Save()
            Dim values As New Dictionary(Of String, Object) From {
                {"@id", Id}, {"@taxId", DataEncryption.Encrypt(TaxId)}, {"@name1", EntityName1}, {"@name2", EntityName2},
                {"@line1", EntityAddress.AddressLine1}, {"@line2", EntityAddress.AddressLine2}, {"@city", EntityAddress.City},
                {"@state", EntityAddress.StateOrProvince}, {"@country", EntityAddress.CountryCode}, {"@postal", EntityAddress.PostalCode},
                {"@phone", Phone.Number}, {"@contact", ContactPerson}, {"@office", OfficeLocationCode},
                {"@kindOfPayer", KindOfPayer}, {"@kindOfEmployer", KindOfEmployer}, {"@stateId", StateId}}
            If Id = 0 Then
                Id = CInt(BaseIrsFormVm.Query("INSERT INTO BusinessEntity (TaxId, EntityName1, EntityName2, AddressStreetLine1, AddressStreetLine2, AddressCity,
                        AddressStateOrProvince, AddressCountryCode, AddressPostalCode, Phone, CompContactName, CompOfficeCode)
                    VALUES (@taxId, @name1, @name2, @line1, @line2, @city, @state, @country, @postal, @phone, @contact, @office);
                    INSERT INTO Filer (FilerEntityId, KindOfPayer, KindOfEmployer, StateID) VALUES (last_insert_rowid(), @kindOfPayer, @kindOfEmployer, @stateId);
                    SELECT last_insert_rowid();", values).Rows(0)(0))
            Else
                DbUtils.ExecuteSqLiteDataset(Connection, "UPDATE BusinessEntity SET TaxId = @taxId, EntityName1 = @name1, EntityName2 = @name2,
                        AddressStreetLine1 = @line1, AddressStreetLine2 = @line2, AddressCity = @city, AddressStateOrProvince = @state,
                        AddressCountryCode = @country, AddressPostalCode = @postal, Phone = @phone, CompContactName = @contact, CompOfficeCode = @office
                    WHERE Id = (SELECT FilerEntityId FROM Filer WHERE Id = @id);
                    UPDATE Filer SET KindOfPayer = @kindOfPayer, KindOfEmployer = @kindOfEmployer, StateID = @stateId WHERE Id = @id;", values)
            End If
        End Sub
    End Class
End Namespace
