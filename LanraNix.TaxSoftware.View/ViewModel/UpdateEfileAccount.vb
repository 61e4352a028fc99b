' Stores the e-file account on the first Preparer row, the one with the smallest Id.
' CheckEfileInfoExist in MdiHostVm reads that same row (ORDER BY Id LIMIT 1) into efile.info.
Imports System.Configuration
Imports LanraNix.Utilities

Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' Keeps the e-file account of this install on the Preparer row.
    ''' </summary>
    Public Class UpdateEfileAccount
        Inherits BaseVm

        Public Sub CreateNewEfileAccount(email As String, efileSite As String, isAccountCreated As Boolean, forgotPasswordLink As String, isRegistered As Boolean)
            Dim connection As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
            ' With no Preparer rows, MIN(Id) is NULL, so the update matches nothing and stores
            ' nothing.
            DbUtils.ExecuteSqLiteDataset(connection,
                "UPDATE Preparer SET UserId = @email, PartnerWebsite = @site, IsAccountCreated = @created, ErrorLink = @link, IsRegistered = @registered
                 WHERE Id = (SELECT MIN(Id) FROM Preparer);",
                New Dictionary(Of String, Object) From {{"@email", email}, {"@site", efileSite}, {"@created", isAccountCreated}, {"@link", forgotPasswordLink}, {"@registered", isRegistered}})
        End Sub
    End Class
End Namespace
