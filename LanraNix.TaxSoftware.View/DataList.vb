Imports LanraNix.TaxSoftware.Enums
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

''' <summary>
''' The window of one form type for one payer (the database's first; with none, the payer dialog
''' opens first): the payer's recipients without a return of the form, their saved returns, and
''' the form's data-entry panel. A row opens its recipient or return in the panel.
''' </summary>
Public Class DataList
    Public ReadOnly SelectedIrsForm As IrsFormTypeEnum
    Public SelectedFiler As FilerVm
    Public IsDeleted As Boolean
    Friend WithEvents IrsForm1099LtcUc1 As IrsForm1099LtcUc
    Friend WithEvents IrsForm1099Quc1 As IrsForm1099Quc
    Friend WithEvents IrsForm1099OidUc1 As IrsForm1099OidUc
    Friend WithEvents IrsForm3922Uc1 As IrsForm3922Uc
    Friend WithEvents IrsForm1095Buc1 As IrsForm1095Buc
    Private ReadOnly _mdiHostVm As MdiHostVm
    ''' <summary>
    ''' The panel shown; the panels share the names of their members, not a type.
    ''' </summary>
    Private ReadOnly _panel As Object

    Sub New(mdiHostVm As MdiHostVm, form As IrsFormTypeEnum)
        InitializeComponent()
        _mdiHostVm = mdiHostVm
        SelectedIrsForm = form
        Select Case form
            Case IrsFormTypeEnum.F1099Ltc
                IrsForm1099LtcUc1 = New IrsForm1099LtcUc With {.CurrentMdiHostVm = mdiHostVm}
                _panel = IrsForm1099LtcUc1
            Case IrsFormTypeEnum.F1099Q
                IrsForm1099Quc1 = New IrsForm1099Quc With {.CurrentMdiHostVm = mdiHostVm}
                _panel = IrsForm1099Quc1
            Case IrsFormTypeEnum.F1099Oid
                IrsForm1099OidUc1 = New IrsForm1099OidUc With {.CurrentMdiHostVm = mdiHostVm}
                _panel = IrsForm1099OidUc1
            Case IrsFormTypeEnum.F3922
                IrsForm3922Uc1 = New IrsForm3922Uc With {.CurrentMdiHostVm = mdiHostVm}
                _panel = IrsForm3922Uc1
            Case IrsFormTypeEnum.F1095B
                IrsForm1095Buc1 = New IrsForm1095Buc
                _panel = IrsForm1095Buc1
        End Select
        _panel.Enabled = False
        pnlForm.Controls.Add(_panel)
        Text = "Form " & EnumUtil.GetEnumDescription(form)
    End Sub

    Private Sub DataList_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim first As Object = BaseIrsFormVm.Query("SELECT MIN(Id) FROM Filer;", Nothing).Rows(0)(0)
        If IsDBNull(first) Then
            Dim payer As New Filer(_mdiHostVm, Nothing, Nothing, Filer.EntityTypeEnum.FFiler)
            payer.cboKindOfPayer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfPayerEnum)()
            payer.cboKindOfPayer.DisplayMember = "Value"
            payer.cboKindOfPayer.ValueMember = "Key"
            payer.cboKindOfEmployer.DataSource = EnumUtil.GetListEnumDescriptions(Of KindOfEmployerEnum)()
            payer.cboKindOfEmployer.DisplayMember = "Value"
            payer.cboKindOfEmployer.ValueMember = "Key"
            payer.ShowDialog(Me)
            first = BaseIrsFormVm.Query("SELECT MIN(Id) FROM Filer;", Nothing).Rows(0)(0)
        End If
        If IsDBNull(first) Then
            btnNew.Enabled = False
            btnSave.Enabled = False
            btnDelete.Enabled = False
            Return
        End If
        SelectedFiler = New FilerVm(_mdiHostVm, CInt(first), String.Empty)
        If IrsForm1095Buc1 IsNot Nothing Then
            ' The 1095-B panel is laid out only: it takes no returns, so it fills the window alone.
            For Each control As Control In {lblNotReady, dgvRecipFormsNotReadyForFiling, lblReady, dgvRecipFormsReadyForFiling, btnNew, btnSave, btnDelete, lblHint}
                control.Visible = False
            Next
            pnlForm.Dock = DockStyle.Fill
            IrsForm1095Buc1.Enabled = True
            Return
        End If
        _panel.SetNewViewModelByBtn(SelectedFiler.Id)
        CollectingRecipients()
    End Sub

    ''' <summary>
    ''' Fills the two grids from the database: cell 0 the recipient's id, cell 1 the name, and in
    ''' the ready grid cell 2 the return's ClientId.
    ''' </summary>
    Public Sub CollectingRecipients()
        Const name As String = "COALESCE(NULLIF(TRIM(IFNULL(be.PersNameFirst, '') || ' ' || IFNULL(be.PersNameLast, '')), ''), be.EntityName2) AS Recipient"
        Dim table As String = _panel.Vm.TableName
        Dim filer As New Dictionary(Of String, Object) From {{"@filerId", SelectedFiler.Id}}
        dgvRecipFormsNotReadyForFiling.DataSource = BaseIrsFormVm.Query($"SELECT r.Id, {name} FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
            WHERE r.FilerId = @filerId AND NOT EXISTS (SELECT 1 FROM {table} frm WHERE frm.RecipientId = r.Id) ORDER BY r.Id;", filer)
        dgvRecipFormsReadyForFiling.DataSource = BaseIrsFormVm.Query($"SELECT r.Id, {name}, frm.ClientId FROM Recipient r JOIN BusinessEntity be ON be.Id = r.RecipientEntityId
            JOIN {table} frm ON frm.RecipientId = r.Id WHERE r.FilerId = @filerId ORDER BY frm.Id;", filer)
    End Sub

    ''' <summary>
    ''' The ids stay in their cells, out of sight, and leave their width to the name.
    ''' </summary>
    Private Sub Grid_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles dgvRecipFormsNotReadyForFiling.DataBindingComplete, dgvRecipFormsReadyForFiling.DataBindingComplete
        For Each column As DataGridViewColumn In CType(sender, DataGridView).Columns
            column.Visible = column.DataPropertyName = "Recipient"
            If Not column.Visible Then column.AutoSizeMode = DataGridViewAutoSizeColumnMode.None
        Next
    End Sub

    Private Sub dgvRecipFormsNotReadyForFiling_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsNotReadyForFiling.CellClick
        If e.RowIndex < 0 Then Return
        _panel.SetNewViewModel(CInt(dgvRecipFormsNotReadyForFiling.Rows(e.RowIndex).Cells(0).Value), SelectedFiler.Id)
        btnSave.Enabled = True
    End Sub

    Private Sub dgvRecipFormsReadyForFiling_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles dgvRecipFormsReadyForFiling.CellClick
        If e.RowIndex < 0 Then Return
        Dim row As DataGridViewRow = dgvRecipFormsReadyForFiling.Rows(e.RowIndex)
        _panel.SetViewModel(CInt(row.Cells(0).Value), SelectedFiler.Id, row.Cells(2).Value.ToString)
        btnSave.Enabled = True
    End Sub

    Private Sub btnNew_Click(sender As Object, e As EventArgs) Handles btnNew.Click
        _panel.SetNewViewModelByBtn(SelectedFiler.Id)
        btnSave.Enabled = True
    End Sub

    ''' <summary>
    ''' Saves the panel's return, or shows what stops it.
    ''' </summary>
    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        Dim result As Dictionary(Of String, String) = _panel.Save()
        If result Is Nothing Then Return
        If result.Count > 0 Then
            Dim messages As New MessagePresenter(result)
            messages.ShowDialog(Me)
            Return
        End If
        CollectingRecipients()
        For Each row As DataGridViewRow In dgvRecipFormsReadyForFiling.Rows
            If row.Cells(2).Value.ToString = _panel.Vm.TransId Then dgvRecipFormsReadyForFiling.CurrentCell = row.Cells(1)
        Next
    End Sub

    Private Sub btnDelete_Click(sender As Object, e As EventArgs) Handles btnDelete.Click
        _panel.Delete()
    End Sub
End Class
