Imports LanraNix.TaxSoftware.View
Imports LanraNix.Utilities

''' <summary>
''' A form's window (DataList) opened from the main window's menu on a new database: the payer and
''' two recipients are entered through the payer and recipient dialog.
''' </summary>
Public MustInherit Class FormWindow
    Implements IDisposable

    Protected ReadOnly _list As DataList

    Protected ReadOnly Property MainWindow As MdiHost
        Get
            Return LanraNix.TaxSoftware.View.My.MyProject.Forms.MdiHost
        End Get
    End Property

    Sub New(menuItem As Func(Of MdiHost, ToolStripMenuItem))
        StartTests.NewDataFolder()
        Program.OpenDatabase()
        MainWindow.Show()
        Using dialogs As New Dialogs With {.Answer = Sub(d) Fill(d, "Northwind Traders", "12-3456780")}
            menuItem(MainWindow).PerformClick()
        End Using
        _list = MainWindow.MdiChildren.OfType(Of DataList)().Single()
        If _list.SelectedIrsForm = LanraNix.TaxSoftware.Enums.IrsFormTypeEnum.F1095B Then Return
        Dim recipientBox As Control = CType(_list.pnlForm.Controls(0), Object).txtRecipientAddressCityStateZip
        For Each recipient In {("Lovelace", "123-45-6788"), ("Hopper", "234-56-7899")}
            Using dialogs As New Dialogs With {.Answer = Sub(d) Fill(d, recipient.Item1, recipient.Item2)}
                _list.btnNew.PerformClick()
                Dialogs.Raise(recipientBox, "OnClick", EventArgs.Empty)
            End Using
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        MainWindow.Close()
    End Sub

    ''' <summary>
    ''' Fills the payer or recipient dialog and saves.
    ''' </summary>
    Private Shared Sub Fill(dialog As Form, name As String, taxId As String)
        Dim filer As Filer = TryCast(dialog, Filer)
        If filer Is Nothing Then Return
        filer.txtName1.Text = name
        filer.txtLast.Text = name
        filer.txtTaxId.Text = taxId
        filer.txtAddress1.Text = "1 Main St"
        filer.txtCity.Text = "Springfield"
        filer.txtState.Text = "IL"
        filer.txtPostal.Text = "62701"
        filer.txtStateId.Text = "IL-1234567"
        Dialogs.Press(filer, "Save")
    End Sub

    Protected Shared Sub ClickRow(grid As DataGridView, row As Integer)
        Dialogs.Raise(grid, "OnCellClick", New DataGridViewCellEventArgs(1, row))
    End Sub

    ''' <summary>
    ''' Whether a key typed into box gets through its key filter.
    ''' </summary>
    Protected Shared Function Typed(box As TextBox, key As Char) As Boolean
        Dim e As New KeyPressEventArgs(key)
        Dialogs.Raise(box, "OnKeyPress", e)
        Return Not e.Handled
    End Function

    ''' <summary>
    ''' Clicks Save; returns what it showed.
    ''' </summary>
    Protected Function Save() As List(Of String)
        Using dialogs As New Dialogs
            _list.btnSave.PerformClick()
            Return dialogs.Seen
        End Using
    End Function

    Protected Shared Function Query(sql As String) As DataTable
        Return DbUtils.ExecuteSqLiteDataset(StartTests.Connection, sql).Tables(0)
    End Function

    Protected Shared Sub Execute(sql As String)
        DbUtils.ExecuteSqLiteDataset(StartTests.Connection, sql)
    End Sub
End Class
