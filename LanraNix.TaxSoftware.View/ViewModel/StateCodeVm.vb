Namespace Global.LanraNix.TaxSoftware.ViewModel
    ''' <summary>
    ''' A payer's own state.
    ''' </summary>
    Public Class StateCodeVm
        Inherits BaseVm

        ''' <summary>
        ''' One row, the payer's state identification number (StateID), when state is the payer's
        ''' state; no row otherwise.
        ''' </summary>
        Public Function GetStateByStateCode(state As String, filerId As Integer) As DataTable
            Return BaseIrsFormVm.Query("SELECT IFNULL(f.StateID, '') AS StateID FROM Filer f JOIN BusinessEntity be ON be.Id = f.FilerEntityId
                WHERE f.Id = @filerId AND be.AddressStateOrProvince = @state;", New Dictionary(Of String, Object) From {{"@filerId", filerId}, {"@state", state}})
        End Function
    End Class
End Namespace
