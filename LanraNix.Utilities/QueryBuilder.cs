/*
 * Builds SQL text for an SQLite database and returns it as strings for a caller to execute, so no
 * method here touches a connection or shares state. The scripts fall into three kinds: probe
 * selects, reseeding scripts that wipe a table and refill it with fixed rows, and migrations that
 * add a column. Some migrations use ALTER TABLE; others copy a table aside, drop it, recreate it
 * with the new column and copy the rows back. Several scripts only work in order: the product-key
 * inserts name IsAvailableQA, so AddQaColumn has to run first, and each probe selects a column or
 * table that its paired migration creates.
 */
using System.Linq;

namespace LanraNix.Utilities
{
    public partial class QueryBuilder
    {
        /// <summary>
        /// Adds IsAvailableQA with a default of 'No', so rows that already exist read 'No' without
        /// being updated. SQLite rejects ADD COLUMN for a column the table already has, so this
        /// script can succeed only once per database.
        /// </summary>
        public static string AddQaColumn()
        {
            string qryString = @"BEGIN TRANSACTION;
                ALTER TABLE SoftwareProductKey ADD COLUMN IsAvailableQA NCHAR(3) DEFAULT 'No';
                COMMIT;";

            return qryString;
        }

        public static string InsertNewProductKeys()
        {
            // Reseeds SoftwareProductKey. It deletes every row and that table's sqlite_sequence
            // entry, then inserts rows with explicit Ids, so each key keeps the same Id after
            // every run. Ids 1 to 14 are 'LSL', 15 to 29 are 'TR' and 30 to 35 are 'ACA', and
            // every row sets IsAvailableQA to 'Yes'. Each CodeNumber is four digits, a space, four
            // digits, a space and four characters, 14 characters in all. That matches the VARCHAR
            // (14) ProductKey of Preparer, which GetPreparer compares it with. No CodeNumber is
            // repeated, so that join finds at most one key per preparer.
            string qryString = @"BEGIN TRANSACTION;
               DELETE FROM SoftwareProductKey;
               DELETE from sqlite_sequence where name='SoftwareProductKey';
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (1, '1762 1395 DM22', 'Northwind Office', 'taxright.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (2, '1762 1395 TX22', 'Fabrikam/Contoso', 'contoso.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (3, '1762 1395 DD22', 'Fabrikam/Contoso Digital Download', 'contoso.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (4, '1762 1395 DX22', 'Litware', 'litware.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (5, '1762 1395 EF22', 'Tailspin Toys', 'tailspin.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (6, '1762 1395 FB22', 'Adventure Works', 'filings.relecloud.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (7, '1762 1395 SG22', 'Wingtip', 'wingtip.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (8, '1762 1395 CD22', 'LanraNix/Proseware/Woodgrove', 'taxright.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (9, '1762 1395 SS22', 'Lucerne Filing', 'lucerne.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (10, '1762 1395 TEST', 'Testsite LSL', 'testsite.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (11, '3581 7246 AM22', 'Alpine Market', 'taxright.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (12, '3581 7246 DD22', 'Fabrikam/Contoso Digital Download', 'contoso.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (13, '3581 7246 SA22', 'LanraNix/TR/Woodgrove/Fabrikam', 'taxright.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (14, '3581 7246 TEST', 'Testsite LLXL', 'testsite.filing.example', 'LSL', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (15, '6184 5972 DM22', 'Northwind Office', 'taxright.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (16, '6184 5972 TX22', 'Fabrikam/Contoso', 'contoso.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (17, '6184 5972 TV22', 'Contoso/Bright Goods brand', 'contoso.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (18, '6184 5972 DL22', 'Contoso Bright Goods Download', 'contoso.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (19, '6184 5972 DT22', 'Digital Download Bright Goods', 'contoso.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (20, '6184 5972 DD22', 'Fabrikam/Contoso Digital Download', 'contoso.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (21, '6184 5972 DX22', 'Litware', 'litware.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (22, '6184 5972 EF22', 'Tailspin Toys', 'tailspin.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (23, '6184 5972 FB22', 'Adventure Works', 'filings.relecloud.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (24, '6184 5972 SG22', 'Wingtip', 'wingtip.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (25, '6184 5972 CD22', 'LanraNix/Proseware/Woodgrove', 'taxright.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (26, '6184 5972 SS22', 'Lucerne Filing', 'lucerne.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (27, '6184 5972 AM22', 'Alpine Market', 'taxright.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (28, '6184 5972 BS22', 'Margie Stationery', 'margie.filing.example', 'TR', 'Yes');     
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (29, '6184 5972 TEST', 'Testsite TR', 'testsite.filing.example', 'TR', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (30, '8496 3241 AC22', 'LanraNix/Proseware/Woodgrove', 'taxright.filing.example', 'ACA', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (31, '8496 3241 CD22', 'Relecloud', 'taxright.filing.example', 'ACA', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (32, '8496 3241 DM22', 'Northwind Office', 'taxright.filing.example', 'ACA', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (33, '8496 3241 ST22', 'Lucerne', 'easytax.filing.example', 'ACA', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (34, '8496 3241 AM22', 'Alpine Market', 'taxright.filing.example', 'ACA', 'Yes');
               INSERT Into SoftwareProductKey (Id, CodeNumber, PartnerName, PartnerSite, SoftwareTitle, IsAvailableQA) values (35, '8496 3241 TEST', 'Testsite ACA', 'testsite.filing.example', 'ACA', 'Yes');
               COMMIT;";

            return qryString;
        }

        /// <summary>
        /// The preparer's product key and name, with the partner site that the key belongs to
        /// (empty when the key is not in SoftwareProductKey).
        /// </summary>
        public static string GetPreparer()
        {
            // The LEFT JOIN keeps the preparer row when no CodeNumber equals its ProductKey, and
            // IFNULL then turns the missing PartnerSite into ''. With several preparers, ORDER BY
            // p.Id LIMIT 1 returns the one with the lowest Id. An empty Preparer table returns no
            // row at all, not a row of blanks.
            string qryString = @"SELECT p.ProductKey, p.ProductName, IFNULL(k.PartnerSite, '') AS PartnerSite
                FROM Preparer p LEFT JOIN SoftwareProductKey k ON k.CodeNumber = p.ProductKey
                ORDER BY p.Id LIMIT 1;";

            return qryString;
        }

        public static string IsExistedVersion()
        {
            // This is the same text GetTitleVersion returns. SQLite cannot prepare a select of a
            // column the table lacks, so the statement fails before TitleVersion exists and
            // succeeds once CreateTitleVersionInSetting has run. That lets a caller tell the two
            // states apart.
            string qryString = @"Select TitleVersion from Setting;";

            return qryString;
        }
        public static string CreateTitleVersionInSetting()
        {
            // Rebuilds Setting with a TitleVersion column by copying it to
            // sqlitestudio_temp_table, dropping it, recreating it and copying the rows back. Only
            // Id, SoftwareId, SoftwareTitle, PriorVersion_DirectoryName and Status are copied, so
            // the old table must have these five, and any other column is lost. Every row gets the
            // same literal TitleVersion, and a value that was already there is overwritten, which
            // is why the IsExistedVersion probe matters. This script does not drop the temp table
            // first, so a leftover one makes the CREATE TABLE AS step fail.
            string qryString = @"BEGIN TRANSACTION;
			PRAGMA foreign_keys = 0;
			CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM Setting;
			DROP TABLE Setting;
			CREATE TABLE Setting (
				Id                         INTEGER       PRIMARY KEY NOT NULL,
				SoftwareId                 INT,
				SoftwareTitle              VARCHAR (50)  COLLATE NOCASE,
				PriorVersion_DirectoryName VARCHAR (300) COLLATE NOCASE,
				Status                     VARCHAR (20)  COLLATE NOCASE,
				TitleVersion               VARCHAR (10)  COLLATE NOCASE);
			INSERT INTO Setting (Id, SoftwareId, SoftwareTitle, PriorVersion_DirectoryName, Status, TitleVersion)
								SELECT Id, SoftwareId, SoftwareTitle, PriorVersion_DirectoryName, Status, '21.1.0.0'
								  FROM sqlitestudio_temp_table;
			DROP TABLE sqlitestudio_temp_table;
			PRAGMA foreign_keys = 1;
			COMMIT;";
            return qryString;
        }

        /// <summary>
        /// Returns TitleVersion for every Setting row. There is no ORDER BY or LIMIT, so with more
        /// than one row the order is whatever SQLite yields.
        /// </summary>
        public static string GetTitleVersion()
        {
            string qryString = @"Select TitleVersion from Setting;";

            return qryString;
        }

        public static string RemoveDirectStateFiling()
        {
            // The code is a literal in the method, so the interpolation below only ever puts these
            // two letters into the SQL. Passing it in from outside would need parameters instead
            // of string interpolation.
            string stateCode = "DE";

            // Each form has two state slots, and each slot is tested on its own. A W-2 with the
            // code only in StateCode2 loses only IsStateFiling2, and flag 1 stays as it was. The
            // 1099-MISC columns are named StateCode01 and StateCode02, while the W-2 columns are
            // StateCode1 and StateCode2.
            string qryString = $@"BEGIN TRANSACTION;
                    UPDATE IrsFormData1099Misc SET IsStateFiling1 = 0 WHERE StateCode01 = '{stateCode}';
                    UPDATE IrsFormData1099Misc SET IsStateFiling2 = 0 WHERE StateCode02 = '{stateCode}';
                    UPDATE IrsFormDataW2 SET IsStateFiling1 = 0 WHERE StateCode1 = '{stateCode}';
                    UPDATE IrsFormDataW2 SET IsStateFiling2 = 0 WHERE StateCode2 = '{stateCode}';
                    COMMIT;";

            return qryString;
        }

        public static string UpdateEfile4Biz()
        {
            // The order of the two updates matters. ErrorLink is cleared while the rows still
            // carry the old PartnerWebsite value. If the website were changed first, the ErrorLink
            // update's WHERE would match no row and the old links would stay.
            string qryString = @"BEGIN TRANSACTION;
                UPDATE Preparer SET ErrorLink = '' WHERE PartnerWebsite = 'bizportal.filing.example';
                UPDATE Preparer SET PartnerWebsite = 'filings.relecloud.example' WHERE PartnerWebsite = 'bizportal.filing.example';
                COMMIT;";

            return qryString;
        }

        public static string IsExistedOptionToEfile()
        {
            // A probe for the column that CreateOptionToEfilePreparer adds. It fails to prepare
            // while Preparer has no OptionToEfile column and succeeds afterwards.
            string qryString = @"Select OptionToEfile from Preparer;";

            return qryString;
        }

        public static string CreateOptionToEfilePreparer()
        {
            // Rebuilds Preparer with an OptionToEfile column, and every existing row gets
            // 'NotNow'. Any leftover temp table is dropped first, so a run that stopped part way
            // does not block the copy. The old table must have every column named in the SELECT,
            // and columns it has beyond those are not carried over. ProductKey is now NOT NULL, so
            // an old row whose ProductKey is NULL makes the copy-back insert fail. Id is copied
            // explicitly, so each preparer keeps its Id, and later AUTOINCREMENT ids continue
            // above the largest copied one.
            string qryString = @"BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM Preparer;
                DROP TABLE Preparer;
                CREATE TABLE Preparer (
                    Id                INTEGER       PRIMARY KEY AUTOINCREMENT NOT NULL,
                    PreparerEntityId  INT,
                    ProductKey        VARCHAR (14)  NOT NULL COLLATE NOCASE,
                    SoftwareTitle     VARCHAR (50)  COLLATE NOCASE,
                    ProductName       VARCHAR (4)   COLLATE NOCASE,
                    PreparerFirstName VARCHAR (50)  COLLATE NOCASE,
                    PreparerLastName  VARCHAR (50)  COLLATE NOCASE,
                    PreparerName2     VARCHAR (50)  COLLATE NOCASE,
                    PreparerAddress1  VARCHAR (50)  COLLATE NOCASE,
                    PreparerAddress2  VARCHAR (50)  COLLATE NOCASE,
                    PreparerCity      VARCHAR (50)  COLLATE NOCASE,
                    PreparerState     VARCHAR (2)   COLLATE NOCASE,
                    PreparerZipCode   VARCHAR (10)  COLLATE NOCASE,
                    PreparerPhone     VARCHAR (15)  COLLATE NOCASE,
                    PreparerPhoneExt  VARCHAR (10)  COLLATE NOCASE,
                    PreparerFax       VARCHAR (15)  COLLATE NOCASE,
                    PreparerEmail     VARCHAR (50)  COLLATE NOCASE,
                    UserId            VARCHAR (40)  COLLATE NOCASE,
                    PartnerWebsite    VARCHAR (200) COLLATE NOCASE,
                    IsAccountCreated  BIT,
                    hasTutorials      BIT,
                    IsEfileGuide      BIT,
                    IsTestPrint       BIT,
                    showEFileMessage  BIT,
                    isCorrectMessage  BIT,
                    IsEfilePromoted   BIT,
                    IsRegistered      BIT,
                    InstallGuid       VARCHAR (50)  COLLATE NOCASE,
                    IsUsed            BIT,
                    ErrorLink         VARCHAR (200) COLLATE NOCASE,
                    IsEfilePopUp      BIT,
                    OptionToEfile     VARCHAR (10)  COLLATE NOCASE);

            INSERT INTO Preparer (Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName,
                         PreparerFirstName, PreparerLastName, PreparerName2, PreparerAddress1, PreparerAddress2,
                         PreparerCity, PreparerState, PreparerZipCode, PreparerPhone, PreparerPhoneExt, PreparerFax, PreparerEmail,
                         UserId, PartnerWebsite, IsAccountCreated, hasTutorials, IsEfileGuide, IsTestPrint, showEFileMessage,
                         isCorrectMessage, IsEfilePromoted, IsRegistered, InstallGuid, IsUsed, ErrorLink, IsEfilePopUp, OptionToEfile)
            SELECT Id, PreparerEntityId, ProductKey, SoftwareTitle, ProductName, PreparerFirstName, PreparerLastName, PreparerName2,
                            PreparerAddress1, PreparerAddress2, PreparerCity, PreparerState, PreparerZipCode, PreparerPhone,
                            PreparerPhoneExt, PreparerFax, PreparerEmail, UserId, PartnerWebsite, IsAccountCreated, hasTutorials,
                            IsEfileGuide, IsTestPrint, showEFileMessage, isCorrectMessage, IsEfilePromoted, IsRegistered,
                            InstallGuid, IsUsed, ErrorLink, IsEfilePopUp, 'NotNow' FROM sqlitestudio_temp_table;
            DROP TABLE IF EXISTS sqlitestudio_temp_table;
            PRAGMA foreign_keys = 1;
			COMMIT;";

            return qryString;
        }

        public static string CheckDeadlineTable()
        {
            // Selecting from a table SQLite does not have is an error, while an empty table just
            // returns no rows. A caller can therefore tell a missing FilingDeadlines table from
            // one that FillUpDeadLines still needs to fill.
            string qryString = @"Select * from FilingDeadlines;";

            return qryString;
        }

        public static string FillUpDeadLines()
        {
            // Deletes every deadline and the table's sqlite_sequence entry, so any AUTOINCREMENT
            // numbering restarts instead of continuing after the deleted rows. The inserts give no
            // Id, so rows are numbered in the order listed. All values are stored as text,
            // including the '*' and '**' markers in RecipientCopy and the SoftwareVersion values.
            string qryString = @"BEGIN TRANSACTION;
               DELETE FROM FilingDeadlines;
               DELETE from sqlite_sequence where name='FilingDeadlines';
			   INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1094-B', 'N/A', 'February 28', 'March 31', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1094-C', 'N/A', 'February 28', 'March 31', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1095-B', 'March 2', 'February 28', 'March 31', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1095-C', 'January 31', 'February 28', 'March 31', '13');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1096', 'N/A', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098-E', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1098-T', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-A', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-B', 'February 15', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-C', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-CAP', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-DIV', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-G', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-INT', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-LTC', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-MISC', 'January 31*', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-NEC', 'January 31', 'January 31', 'January 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-OID', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-PATR', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-Q', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-R', 'January 31', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-S', 'February 15*', 'February 28', 'March 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('1099-SA', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('3921', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('3922', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('5498', 'May 31**', 'May 31', 'May 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('5498-ESA', 'May 1', 'May 31', 'May 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('5498-SA', 'May 31', 'May 31', 'May 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-2G', 'January 31', 'February 28', 'March 31', '1');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-2', 'January 31', 'January 31', 'January 31', '12');
               INSERT into FilingDeadlines (FormType, RecipientCopy, PaperFiling, ElectronicFiling, SoftwareVersion) values ('W-3', 'N/A', 'January 31', 'January 31', '12');
			   COMMIT;";

            return qryString;
        }

        public static string ChecktopDomainTable()
        {
            // Works as a probe like CheckDeadlineTable. It errors while TopDomainList does not
            // exist and returns no rows when the table exists but is empty.
            string qryString = @"Select * from TopDomainList;";

            return qryString;
        }

        public static string CreateTopDomainListTable()
        {
            // Drops any existing TopDomainList before creating it, so rows already in that table
            // are discarded. The new table is left empty because this script inserts nothing. Id
            // is AUTOINCREMENT, so rows added later are numbered from the start.
            string qryString = @"BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
                PRAGMA foreign_keys = 0;
                DROP TABLE IF EXISTS TopDomainList;
				CREATE TABLE TopDomainList (
					Id        INTEGER      PRIMARY KEY AUTOINCREMENT NOT NULL,
					Domain    VARCHAR (25),
					Other     VARCHAR (20));
				COMMIT;";

            return qryString;
        }
    }
}
