' Tests the application's start-up against a SQLite database created fresh for each test.
' NewDataFolder points |DataDirectory| at a new temporary folder, so Program.Main or
' Program.OpenDatabase creates or upgrades the database there, and Query reads it back. The first
' test starts the real message loop and uses a timer to inspect the main window, then closes it.
' The second test seeds an older schema and checks that upgrades apply once. Tests must run one at
' a time because the data directory is process-wide AppDomain state.
Imports System.IO
Imports LanraNix.TaxSoftware.View
Imports LanraNix.Utilities
Imports Microsoft.Data.Sqlite
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test works on a database of its own in a new data folder.
''' </summary>
Public Class StartTests
    ''' <summary>
    ''' Microsoft.Data.Sqlite replaces |DataDirectory| with the AppDomain's "DataDirectory" value,
    ''' so this one string reaches whichever folder the current test set.
    ''' </summary>
    Friend Const Connection As String = "Data Source=|DataDirectory|LanraNixTaxSoftware.db"

    Friend Shared Function NewDataFolder() As String
        ' The trailing separator lets the folder and file name be joined with plain concatenation,
        ' as the first test does when it checks the file.
        Dim folder As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString()) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        ' Pooled connections were opened on the last test's folder under the same connection string.
        SqliteConnection.ClearAllPools()
        Return folder
    End Function

    ''' <summary>
    ''' Uses the same connection string as the program, so it reads the current test's database and
    ''' returns the first result table.
    ''' </summary>
    Private Shared Function Query(sql As String) As DataTable
        Return DbUtils.ExecuteSqLiteDataset(Connection, sql).Tables(0)
    End Function

    <Fact>
    Public Sub StartCreatesTheDatabaseAndOpensTheMainWindow()
        Dim folder As String = NewDataFolder()
        Dim menus As New List(Of String)
        Dim enabled As New List(Of String)
        Dim isMdi As Boolean
        ' A Windows Forms timer ticks on the thread running Main's message loop. It polls every
        ' 200 ms until the MdiHost is visible.
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick,
            Sub()
                Dim host As Form = Application.OpenForms.OfType(Of MdiHost)().FirstOrDefault()
                If host IsNot Nothing AndAlso host.Visible Then
                    ' Stopping first keeps later ticks from collecting the menu names a second
                    ' time.
                    timer.Stop()
                    isMdi = host.IsMdiContainer
                    For Each item As ToolStripMenuItem In host.MainMenuStrip.Items
                        ' Names are collected in menu order, and Assert.Equal compares the
                        ' sequences in that order.
                        menus.AddRange(item.DropDownItems.Cast(Of ToolStripItem).Select(Function(i) i.Name))
                        enabled.AddRange(item.DropDownItems.Cast(Of ToolStripItem).Where(Function(i) i.Enabled).Select(Function(i) i.Name))
                    Next
                    ' Closing the host lets Program.Main return so the assertions below can run.
                    host.Close()
                End If
            End Sub
        timer.Start()

        Program.Main()

        Assert.True(isMdi)
        Assert.Equal({"mnu1099Ltc", "mnu1099Q", "mnu1099Oid", "mnu3922", "mnu1095B", "mnuEfileAccount", "mnuElectronicFiling", "mnuEfileProgress", "mnuEfiledStatus", "mnuEfileSite", "mnuEfileSettings"}, menus)
        Assert.True(File.Exists(folder & "LanraNixTaxSoftware.db"))
        Assert.Equal("NotNow", Query("SELECT OptionToEfile FROM Preparer").Rows(0)(0))
        Assert.Equal(35, Query("SELECT * FROM SoftwareProductKey WHERE IsAvailableQA = 'Yes'").Rows.Count)
        Assert.Equal(32, Query("SELECT * FROM FilingDeadlines").Rows.Count)
        Assert.Equal(0, Query("SELECT * FROM TopDomainList").Rows.Count)
        Assert.Equal("", Query(QueryBuilder.GetPreparer()).Rows(0)("PartnerSite"))
        ' No account yet: only the account item; once the Preparer row has one, the other five.
        Assert.Equal({"mnu1099Ltc", "mnu1099Q", "mnu1099Oid", "mnu3922", "mnu1095B", "mnuEfileAccount"}, enabled)
        ' A new MdiHost reads the updated Preparer row when shown. The account item should turn
        ' off and the filing items on.
        DbUtils.ExecuteSqLiteDataset(Connection, "UPDATE Preparer SET IsAccountCreated = 1;")
        Using restarted As New MdiHost
            restarted.Show()
            Assert.Equal({False, True, True}, {restarted.mnuEfileAccount.Enabled, restarted.mnuElectronicFiling.Enabled, restarted.mnuEfileSettings.Enabled})
        End Using
    End Sub

    <Fact>
    Public Sub UpgradesRunOnceOnAnOlderDatabase()
        NewDataFolder()
        ' Schema.sql from the test output folder builds the older table layout before OpenDatabase
        ' runs.
        DbUtils.ExecuteSqLiteDataset(Connection, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql")))
        DbUtils.ExecuteSqLiteDataset(Connection, "INSERT INTO Setting (Id, SoftwareTitle) VALUES (1, 'LSL');
            INSERT INTO IrsFormDataW2 (Id, IsStateFiling1, IsStateFiling2, StateCode1, StateCode2) VALUES (1, 1, 1, 'NY', 'DE');
            INSERT INTO IrsFormData1099Misc (Id, IsStateFiling1, IsStateFiling2, StateCode01, StateCode02) VALUES (1, 1, 1, 'DE', 'NY');
            UPDATE Preparer SET PartnerWebsite = 'bizportal.filing.example', ErrorLink = 'https://bizportal.filing.example/error';")

        Program.OpenDatabase()

        Assert.Equal("21.1.0.0", Query("SELECT TitleVersion FROM Setting").Rows(0)(0))
        ' The W2 row had NY then DE with both flags 1 and became 1,0. The 1099-MISC row had DE
        ' then NY and became 0,1. In both cases only the DE flag was cleared.
        Assert.Equal("1,0", String.Join(",", Query("SELECT IsStateFiling1, IsStateFiling2 FROM IrsFormDataW2").Rows(0).ItemArray))
        Assert.Equal("0,1", String.Join(",", Query("SELECT IsStateFiling1, IsStateFiling2 FROM IrsFormData1099Misc").Rows(0).ItemArray))
        Assert.Equal({"filings.relecloud.example", ""}, Query("SELECT PartnerWebsite, ErrorLink FROM Preparer").Rows(0).ItemArray)

        ' A second start changes nothing: the one-time fixes do not run again and no table is refilled.
        DbUtils.ExecuteSqLiteDataset(Connection, "INSERT INTO IrsFormDataW2 (Id, IsStateFiling2, StateCode2) VALUES (2, 1, 'DE');
            INSERT INTO TopDomainList (Domain) VALUES ('example');
            UPDATE Preparer SET OptionToEfile = 'Yes';")
        Program.OpenDatabase()

        ' SQLite integers come back as Int64, hence 1L. This DE row keeps its flag, showing the
        ' state fix did not rerun.
        Assert.Equal(1L, Query("SELECT IsStateFiling2 FROM IrsFormDataW2 WHERE Id = 2").Rows(0)(0))
        Assert.Equal(1, Query("SELECT * FROM TopDomainList").Rows.Count)
        Assert.Equal("Yes", Query("SELECT OptionToEfile FROM Preparer").Rows(0)(0))
        ' The count stays at 32 rather than doubling, so the deadlines were not inserted again.
        Assert.Equal(32, Query("SELECT * FROM FilingDeadlines").Rows.Count)
    End Sub
End Class
