Imports System.Configuration
Imports System.IO
Imports LanraNix.Utilities
Imports Microsoft.Data.Sqlite

''' <summary>
''' The program's start: opens the database, creating it from Schema.sql when its file is missing,
''' brings it up to date and shows the main window.
''' </summary>
Public Module Program
    <STAThread>
    Public Sub Main()
        OpenDatabase()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(MdiHost)
    End Sub

    ''' <summary>
    ''' The database lives in the data folder (|DataDirectory|), unless the caller set another one.
    ''' </summary>
    Public Sub OpenDatabase()
        If AppDomain.CurrentDomain.GetData("DataDirectory") Is Nothing Then
            Dim folder As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "LanraNix", "TaxSoftware")
            Directory.CreateDirectory(folder)
            AppDomain.CurrentDomain.SetData("DataDirectory", folder & Path.DirectorySeparatorChar)
        End If
        Dim connection As String = ConfigurationManager.ConnectionStrings("TaxSoftwareConnection").ToString
        Dim dbFile As String = New SqliteConnectionStringBuilder(connection).DataSource.Replace("|DataDirectory|", AppDomain.CurrentDomain.GetData("DataDirectory").ToString)
        If Not File.Exists(dbFile) Then
            DbUtils.ExecuteSqLiteDataset(connection, File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Schema.sql")))
        End If
        UpgradeDatabase(connection)
    End Sub

    ''' <summary>
    ''' Each check query fails, or finds no rows, on a database that predates the change it guards;
    ''' only then does the change run.
    ''' </summary>
    Private Sub UpgradeDatabase(connection As String)
        If Not Succeeds(connection, QueryBuilder.IsExistedVersion) Then
            DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.CreateTitleVersionInSetting)
            ' One-time fixes of data written before the title version was kept.
            DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.RemoveDirectStateFiling)
            DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.UpdateEfile4Biz)
        End If
        If Not Succeeds(connection, QueryBuilder.IsExistedOptionToEfile) Then
            DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.CreateOptionToEfilePreparer)
        End If
        If Not Succeeds(connection, "SELECT IsAvailableQA FROM SoftwareProductKey;") Then
            DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.AddQaColumn)
            DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.InsertNewProductKeys)
        End If
        If Not Succeeds(connection, QueryBuilder.ChecktopDomainTable) Then
            DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.CreateTopDomainListTable)
        End If
        If DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.CheckDeadlineTable).Tables(0).Rows.Count = 0 Then
            DbUtils.ExecuteSqLiteDataset(connection, QueryBuilder.FillUpDeadLines)
        End If
    End Sub

    Private Function Succeeds(connection As String, query As String) As Boolean
        Try
            DbUtils.ExecuteSqLiteDataset(connection, query)
            Return True
        Catch ex As SqliteException
            Return False
        End Try
    End Function
End Module
