Imports System.Configuration
Imports System.IO
Imports LanraNix.TaxSoftware.ViewModel
Imports LanraNix.Utilities

''' <summary>
''' The main window: an MDI container whose menus open the program's screens.
''' </summary>
Public Class MdiHost
    Public ReadOnly Vm As New MdiHostVm

    Public Enum UpdaterStatus
        NotDownloaded
        Downloaded
    End Enum

    ''' <summary>
    ''' The e-file menus start as the Preparer row gives: the account item until an account is
    ''' created, the other five after (as CreateAcount.EfileMenu switches them).
    ''' </summary>
    Private Sub MdiHost_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim connection As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        Dim created As Boolean = DbUtils.ExecuteSqLiteDataset(connection, "SELECT IFNULL(IsAccountCreated, 0) FROM Preparer ORDER BY Id LIMIT 1;").Tables(0).Rows(0)(0) = 1
        mnuEfileAccount.Enabled = Not created
        For Each item As ToolStripItem In {mnuElectronicFiling, mnuEfileProgress, mnuEfiledStatus, mnuEfileSite, mnuEfileSettings}
            item.Enabled = created
        Next
    End Sub

    ''' <summary>
    ''' A form type's item opens its window (DataList) for the form type in its Tag.
    ''' </summary>
    Private Sub mnuForm_Click(sender As Object, e As EventArgs) Handles mnu1099Ltc.Click, mnu1099Q.Click, mnu1099Oid.Click, mnu3922.Click, mnu1095B.Click
        Dim list As New DataList(Vm, CType(CType(sender, ToolStripItem).Tag, LanraNix.TaxSoftware.Enums.IrsFormTypeEnum)) With {.MdiParent = Me}
        list.Show()
    End Sub

    Private Sub mnuEfileAccount_Click(sender As Object, e As EventArgs) Handles mnuEfileAccount.Click
        Dim wizard As New CreateAcount(Vm)
        wizard.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' The updater itself is outside the program: an update is ready when its package waits in
    ''' the update folder (setting "UpdateFolder", in the data folder).
    ''' </summary>
    Public Function CheckUpdater() As UpdaterStatus
        Return If(GetUpdater() Is Nothing, UpdaterStatus.NotDownloaded, UpdaterStatus.Downloaded)
    End Function

    ''' <summary>
    ''' The waiting update package, or Nothing.
    ''' </summary>
    Public Function GetUpdater() As String
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.GetData("DataDirectory").ToString(), ConfigurationManager.AppSettings("UpdateFolder"))
        Return If(Directory.Exists(folder), Directory.GetFiles(folder).FirstOrDefault(), Nothing)
    End Function

    ''' <summary>
    ''' Starts the update package and closes the program so that it can be replaced.
    ''' </summary>
    Public Sub RunUpdater(updater As String)
        Process.Start(updater)
        Application.Exit()
    End Sub

    Public Function GetProductName() As String
        Return Text
    End Function
End Class
