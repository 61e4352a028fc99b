/*
 * Builds SQL text for the SQLite database and runs none of it. The Get…DataForAll methods return a
 * per-filer totals query: form count, withheld tax, a summed TotalAmount and a constant WithNEC of
 * 0. That query needs a @FilerId parameter bound by whoever runs it, and it can be narrowed by
 * IsEFile. The ModifyView… methods return a transaction that drops a totals view and recreates it,
 * with each money SUM formatted as text through DecimalString. ModifyTable5498Esa returns a script
 * that rebuilds the 5498 ESA table and copies its rows back in.
 */
namespace LanraNix.Utilities
{
    public partial class QueryBuilder
    {
        // The Printf format of the SUM columns in the totals views: two decimals.
        private static string DecimalString = "'%.2f'";

        #region Forms 1099Sa

        /// <summary>
        /// Modify view in the data base, to add decimal function to view totals
        /// </summary>
        public static string ModifyView1099SaTotals()
        {
            // The view groups by filer Id, the filer entity's names, office code and TaxId, and
            // IsFinished. HAVING then keeps only groups with IsFinished = 1, so unfinished forms,
            // and recipients with no 1099-SA row (their LEFT JOIN gives NULL IsFinished), drop
            // out. DROP VIEW has no IF EXISTS, so the view must already exist for the script to
            // get past that statement. Printf('%.2f') turns each sum into text, e.g. amounts 100
            // and 250.5 give '350.50', and a NULL sum prints as '0.00'.
            string query = @"BEGIN TRANSACTION;
				DROP VIEW IrsForm1099SaTotals;
                CREATE VIEW IrsForm1099SaTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, sa99.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + @", SUM(sa99.AmtGrossDistribution)) AS GrossDistribution, 
                        Printf(" + DecimalString + @", SUM(sa99.AmtEarnings)) AS Earnings, Printf(" + DecimalString + @", SUM(sa99.AmtFairMarket)) AS FairMaket, 
                        COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData1099Sa AS sa99 ON Recipient.Id = sa99.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, sa99.IsFinished, Filer.Id
                HAVING sa99.IsFinished = 1;
                COMMIT;";
            // COUNT(FilerEntity.Phone) counts the group's joined rows whose filer Phone is not
            // null; the Phone is the same for the whole group, so the result is either the row
            // count or 0.
            return query;
        }
        #endregion

        #region Forms 3921

        /// <summary>
        /// qry to get totals
        /// </summary>
        public static string Get3921DataForAll(ref string filingMethod)
        {
            // Stays empty unless filingMethod is "0" or "1"; any other value, null included,
            // leaves forms of both kinds in the totals.
            string WhereFilingMethod = string.Empty;

            // Without GROUP BY the query always returns exactly one row. If the filer has no 3921
            // forms, totalForms is 0 and Id and the SUM columns are NULL. IfNull turns each
            // missing amount into 0 before summing, so forms with (exercise 10, fair market 5) and
            // (20, NULL) give TotalAmount 30 + 5 = 35. FederalIncomeTaxWithheld sums the constant
            // 0.
            string qryTotals = @"SELECT f.Id As Id, COUNT(1) AS totalForms,
                                    SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                    SUM(IfNull(frm.AmtExercisePrice, 0)) +
                                    SUM(IfNull(frm.AmtFairMarket, 0)) AS TotalAmount,
                                    0 AS WithNEC
                                    FROM Filer f 
                                    INNER JOIN Recipient r ON f.Id = r.FilerId 
                                    INNER JOIN IrsFormData3921 frm ON r.Id = frm.RecipientId
                                    WHERE f.Id = @FilerId ";

            // "0" keeps only rows with IsEFile = 1, and "1" only rows with IsEFile = 0.
            if (filingMethod == "0")
            {
                WhereFilingMethod = " and frm.IsEFile = 1 ";
            }
            else if (filingMethod == "1")
            {
                WhereFilingMethod = " and frm.IsEFile = 0 ";
            }

            // The base text ends with a space and each clause begins with one, so appending keeps
            // the words apart. filingMethod is only read here, never assigned, even though it is
            // passed by ref.
            string result = qryTotals + WhereFilingMethod;

            return result;
        }

        /// <summary>
        /// Create view to get totals
        /// </summary>
        public static string ModifyView3921Totals()
        {
            // Same structure and HAVING filter as the 1099-SA view. Shares sums NumberOfShares
            // without Printf, so it comes back as a plain number while ExercisePrice and FairMaket
            // come back as two-decimal text.
            string query = @"BEGIN TRANSACTION;
				DROP VIEW IrsForm3921Totals;
                CREATE VIEW IrsForm3921Totals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, f21.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                         Printf(" + DecimalString + @", SUM(f21.AmtExercisePrice)) AS ExercisePrice, Printf(" + DecimalString + @", SUM(f21.AmtFairMarket)) AS FairMaket, 
                         SUM(f21.NumberOfShares) AS Shares, COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData3921 AS f21 ON Recipient.Id = f21.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, f21.IsFinished, Filer.Id
                HAVING f21.IsFinished = 1;
                COMMIT;";
            return query;
        }
        #endregion

        #region Forms 3922

        /// <summary>
        /// qry to get totals
        /// </summary>
        public static string Get3922DataForAll(ref string filingMethod)
        {
            // The same rule as the 3921 query applies: values other than "0" and "1" add no
            // IsEFile filter.
            string WhereFilingMethod = string.Empty;

            // TotalAmount adds three separate sums, AmtFMVGrant, AmtFMVExercise and
            // AmtExercisePrice, each with NULL counted as 0; one form with 1, 2 and 3 gives 6. The
            // single-row, NULL-on-no-forms behaviour of the 3921 query holds here too.
            string qryTotals = @"SELECT f.Id As Id, COUNT(1) AS totalForms,
                                SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                SUM(IfNull(frm.AmtFMVGrant, 0)) +
                                SUM(IfNull(frm.AmtFMVExercise, 0)) +
                                SUM(IfNull(frm.AmtExercisePrice, 0)) AS TotalAmount,
                                0 AS WithNEC
                                FROM Filer f 
                                INNER JOIN Recipient r ON f.Id = r.FilerId 
                                INNER JOIN IrsFormData3922 frm ON r.Id = frm.RecipientId
                                WHERE f.Id = @FilerId ";

            if (filingMethod == "0")
            {
                WhereFilingMethod = " and frm.IsEFile = 1 ";
            }
            else if (filingMethod == "1")
            {
                WhereFilingMethod = " and frm.IsEFile = 0 ";
            }

            // Appending the clause after the WHERE narrows the filer's 3922 rows to one filing
            // method.
            string result = qryTotals + WhereFilingMethod;

            return result;
        }

        /// <summary>
        /// Create view to get totals
        /// </summary>
        public static string ModifyView3922Totals()
        {
            // Four money sums (FMVGrant, FMVExercise, ExercisePrice, DeterminedOption) are
            // two-decimal text, while Shares stays numeric. Only finished forms reach the view,
            // and the view must exist before it is dropped.
            string query = @"BEGIN TRANSACTION;
				DROP VIEW IrsForm3922Totals;
                CREATE VIEW IrsForm3922Totals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, f22.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                        FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + @", SUM(f22.AmtFMVGrant)) AS FMVGrant, Printf(" + DecimalString + @", SUM(f22.AmtFMVExercise)) AS FMVExercise, 
                        Printf(" + DecimalString + @", SUM(f22.AmtExercisePrice)) AS ExercisePrice, 
                        SUM(f22.NumberOfShares) AS Shares, 
                        Printf(" + DecimalString + @", SUM(f22.AmtDeterminedOption)) AS DeterminedOption, 
                        COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData3922 AS f22 ON Recipient.Id = f22.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, f22.IsFinished, Filer.Id
                HAVING f22.IsFinished = 1;
                COMMIT;";

            return query;
        }
        #endregion

        #region Forms 5498

        /// <summary>
        /// qry to get totals
        /// </summary>
        public static string Get5498DataForAll(ref string filingMethod)
        {
            // Any filingMethod other than "0" or "1" leaves the 5498 totals unfiltered by IsEFile.
            string WhereFilingMethod = string.Empty;

            // TotalAmount adds eleven NULL-safe sums. AmtLifeInsurance and AmtAssetFairMarket,
            // which the 5498 view does sum, are not part of it. For a form with contributions 100,
            // rollover 50 and all other amounts NULL, TotalAmount is 150.
            string qryTotals = @"SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtIraContributions, 0)) +
                                            SUM(IfNull(frm.AmtRollover, 0)) +
                                            SUM(IfNull(frm.AmtRothIraConversion, 0)) +
                                            SUM(IfNull(frm.AmtRecharacterized, 0)) +
                                            SUM(IfNull(frm.AmtFairMarket, 0)) +
                                            SUM(IfNull(frm.AmtSEP, 0)) +
                                            SUM(IfNull(frm.AmtSIMPLE, 0)) +
                                            SUM(IfNull(frm.AmtRothIRA, 0)) +
                                            SUM(IfNull(frm.AmtRMD, 0)) +
                                            SUM(IfNull(frm.AmtPostponed, 0)) +
                                            SUM(IfNull(frm.AmtRepayments, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498 frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId ";

            if (filingMethod == "0")
            {
                WhereFilingMethod = " and frm.IsEFile = 1 ";
            }
            else if (filingMethod == "1")
            {
                WhereFilingMethod = " and frm.IsEFile = 0 ";
            }

            string result = qryTotals + WhereFilingMethod;

            return result;
        }

        /// <summary>
        /// Create view to get totals for 5498
        /// </summary>
        public static string ModifyView5498Totals()
        {
            // Thirteen money sums, each passed through Printf, so every one is text with two
            // decimals. Grouping and the IsFinished = 1 filter match the other views, so a filer
            // whose 5498 forms are all unfinished has no row here.
            string query = @"BEGIN TRANSACTION;
				DROP VIEW IrsForm5498Totals;
                CREATE VIEW IrsForm5498Totals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, f5498.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                         FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtIraContributions)) AS IraContributions, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtRollover)) AS Rollover, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtRothIraConversion)) AS RothIraConversion, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtRecharacterized)) AS Recharacterized, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtFairMarket)) AS FairMarket, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtLifeInsurance)) AS LifeInsurance, Printf(" + DecimalString + @", SUM(f5498.AmtSEP)) AS SEP, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtSIMPLE)) AS AmtSIMPLE, Printf(" + DecimalString + @", SUM(f5498.AmtRothIRA)) AS RothIRA, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtRMD)) AS AmtRMD, Printf(" + DecimalString + @", SUM(f5498.AmtPostponed)) AS Postponed, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtRepayments)) AS Repayments, 
                        Printf(" + DecimalString + @", SUM(f5498.AmtAssetFairMarket)) AS AssetFairMarket, COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData5498 AS f5498 ON Recipient.Id = f5498.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, f5498.IsFinished, Filer.Id
                HAVING f5498.IsFinished = 1;
                COMMIT;";

            return query;
        }
        #endregion

        #region Forms 5498 ESA

        /// <summary>
        /// Recreate the 5498 ESA table in the data base, keeping its rows
        /// </summary>
        public static string ModifyTable5498Esa()
        {
            // Copies every row into a scratch table (CREATE TABLE AS SELECT keeps the data but no
            // keys or constraints), then drops the table and recreates it with the schema below.
            // The fourteen listed columns, Id included, are copied back, so row ids and
            // RecipientId links survive, and AUTOINCREMENT continues above the largest copied Id.
            // A scratch table left by an earlier run is dropped first. The old table must have all
            // fourteen columns, and old rows with NULL in a NOT NULL column make the INSERT fail.
            string query = @"BEGIN TRANSACTION;
				DROP TABLE IF EXISTS sqlitestudio_temp_table;
				PRAGMA foreign_keys = 0;
                CREATE TABLE sqlitestudio_temp_table AS SELECT * FROM IrsFormData5498Esa;

                DROP TABLE IrsFormData5498Esa;

                CREATE TABLE IrsFormData5498Esa (
                    Id                     INTEGER         PRIMARY KEY AUTOINCREMENT
                                                           NOT NULL,
                    RecipientId            INTEGER         NOT NULL,
                    RecipientIrsFormDataId INT,
                    IrsForm1096Id          INT,
                    AccountNumber          VARCHAR (20)    COLLATE NOCASE,
                    AmtESA                 DECIMAL (13, 2),
                    AmtRollover            DECIMAL (13, 2),
                    IsVoid                 BOOLEAN         NOT NULL,
                    IsCorrected            BOOLEAN         NOT NULL,
                    TaxYear                INT             NOT NULL,
                    IsPrinted              BOOLEAN         NOT NULL,
                    ClientId               VARCHAR (2)     NOT NULL COLLATE NOCASE,
                    IsEFile                BOOLEAN         NOT NULL,
                    IsFinished             BOOLEAN         NOT NULL,
                    CONSTRAINT FK_IrsFormData5498EsaRecipient FOREIGN KEY (RecipientId)
                    REFERENCES Recipient (Id) ON DELETE NO ACTION
                                              ON UPDATE NO ACTION);

                    INSERT INTO IrsFormData5498Esa (
                                   Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AccountNumber,
                                   AmtESA, AmtRollover, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished)
                               SELECT Id, RecipientId, RecipientIrsFormDataId, IrsForm1096Id, AccountNumber, AmtESA,
                                      AmtRollover, IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId, IsEFile, IsFinished
                                 FROM sqlitestudio_temp_table;

                    DROP TABLE sqlitestudio_temp_table;
                    PRAGMA foreign_keys = 1;
		            COMMIT;";

            // Returns the whole rebuild as one script; its statements are meant to run in the
            // order written, within the single transaction.
            return query;
        }

        /// <summary>
        /// qry to get totals
        /// </summary>
        public static string Get5498EsaDataForAll(ref string filingMethod)
        {
            string WhereFilingMethod = string.Empty;

            // TotalAmount is the NULL-safe sum of AmtESA plus that of AmtRollover; ESA 500 and
            // rollover NULL gives 500.
            string qryTotals = @"SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtESA, 0)) +
                                            SUM(IfNull(frm.AmtRollover, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498ESA frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId ";

            // "0" keeps only rows with IsEFile = 1 and "1" only rows with IsEFile = 0; other
            // values leave both.
            if (filingMethod == "0")
            {
                WhereFilingMethod = " and frm.IsEFile = 1 ";
            }
            else if (filingMethod == "1")
            {
                WhereFilingMethod = " and frm.IsEFile = 0 ";
            }

            string result = qryTotals + WhereFilingMethod;

            return result;
        }
        #endregion

        #region Forms 5498 SA

        /// <summary>
        /// qry to get totals
        /// </summary>
        public static string Get5498SaDataForAll(ref string filingMethod)
        {
            string WhereFilingMethod = string.Empty;

            // Unlike the 5498 SA view, TotalAmount here is AmtTotalContributions alone. The
            // current-year, next-year, rollover and fair market sums are left out.
            string qryTotals = @"SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(0, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtTotalContributions, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormData5498SA frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId ";

            // The filing-method filter works as in the other totals queries.
            if (filingMethod == "0")
            {
                WhereFilingMethod = " and frm.IsEFile = 1 ";
            }
            else if (filingMethod == "1")
            {
                WhereFilingMethod = " and frm.IsEFile = 0 ";
            }

            string result = qryTotals + WhereFilingMethod;

            return result;
        }

        /// <summary>
        /// Create view to get totals for 5498 SA
        /// </summary>
        public static string ModifyView5498SaTotals()
        {
            // Five two-decimal sums per finished group. The view must already exist for the DROP
            // to succeed, and drop and create are committed together.
            string query = @"BEGIN TRANSACTION;
				DROP VIEW IrsForm5498SaTotals;
                CREATE VIEW IrsForm5498SaTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, sa98.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                        FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + @", SUM(sa98.AmtTotalContributions)) AS TotalContributions, 
                        Printf(" + DecimalString + @", SUM(sa98.AmtContributionCurrentYear)) AS ContributionCurrentYear, 
                        Printf(" + DecimalString + @", SUM(sa98.AmtContributionNextYear)) AS ContributionNextYear, 
                        Printf(" + DecimalString + @", SUM(sa98.AmtRollover)) AS Rollover, Printf(" + DecimalString + @", SUM(sa98.AmtFairMarket)) AS FairMarket, 
                        COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormData5498Sa AS sa98 ON Recipient.Id = sa98.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, sa98.IsFinished, Filer.Id
                HAVING sa98.IsFinished = 1;
                COMMIT;";

            // The returned text has no parameters, so it can run without binding anything.
            return query;
        }
        #endregion

        #region Forms W2G

        /// <summary>
        /// qry to get totals
        /// </summary>
        public static string GetW2GDataForAll(ref string filingMethod)
        {
            string WhereFilingMethod = string.Empty;

            // Here FederalIncomeTaxWithheld sums AmtFederalTax instead of the constant 0 used by
            // the other totals queries, and TotalAmount is AmtReportWinnings alone. Two W-2G forms
            // with tax 24 and NULL give 24.
            string qryTotals = @"SELECT f.Id As Id, COUNT(1) AS totalForms,
                                            SUM(IfNull(frm.AmtFederalTax, 0)) AS FederalIncomeTaxWithheld,
                                            SUM(IfNull(frm.AmtReportWinnings, 0)) AS TotalAmount,
                                            0 AS WithNEC
                                            FROM Filer f 
                                            INNER JOIN Recipient r ON f.Id = r.FilerId 
                                            INNER JOIN IrsFormDataW2G frm ON r.Id = frm.RecipientId
                                            WHERE f.Id = @FilerId ";

            // "0" keeps rows with IsEFile = 1 and "1" rows with IsEFile = 0.
            if (filingMethod == "0")
            {
                WhereFilingMethod = " and frm.IsEFile = 1 ";
            }
            else if (filingMethod == "1")
            {
                WhereFilingMethod = " and frm.IsEFile = 0 ";
            }

            string result = qryTotals + WhereFilingMethod;

            return result;
        }

        /// <summary>
        /// Create view to get totals for W2G
        /// </summary>
        public static string ModifyViewW2GTotals()
        {
            // All seven sums are two-decimal text. StateWinnings, StateTaxWithheld, LocalWinnings
            // and LocalTaxWithheld are read without an Amt prefix from IrsFormDataW2g. Only groups
            // with IsFinished = 1 are kept.
            string query = @"BEGIN TRANSACTION;
				DROP VIEW IrsFormW2gTotals;
                CREATE VIEW IrsFormW2gTotals AS
                SELECT Filer.Id, FilerEntity.EntityName1 AS P_NAME, w2g.IsFinished AS FINISHED, FilerEntity.EntityName2 AS P_NAME2, 
                        FilerEntity.CompOfficeCode AS Location, FilerEntity.TaxId AS FEDERALID, 
                        Printf(" + DecimalString + @", SUM(w2g.AmtReportWinnings)) AS ReportWinnings, 
                        Printf(" + DecimalString + @", SUM(w2g.AmtFederalTax)) AS FederalTax, 
                        Printf(" + DecimalString + @", SUM(w2g.AmtWagerWinnings)) AS WagerWinnings, 
                        Printf(" + DecimalString + @", SUM(w2g.StateWinnings)) AS StateWinnings, 
                        Printf(" + DecimalString + @", SUM(w2g.StateTaxWithheld)) AS StateTaxWithheld, 
                        Printf(" + DecimalString + @", SUM(w2g.LocalWinnings)) AS LocalWinnings, 
                        Printf(" + DecimalString + @", SUM(w2g.LocalTaxWithheld)) AS LocalTaxWithheld, 
                        COUNT(FilerEntity.Phone) AS CountOfCOMPFEDID
                FROM Filer INNER JOIN
                         Recipient ON Filer.Id = Recipient.FilerId INNER JOIN
                         BusinessEntity AS FilerEntity ON Filer.FilerEntityId = FilerEntity.Id LEFT OUTER JOIN
                         IrsFormDataW2g AS w2g ON Recipient.Id = w2g.RecipientId
                GROUP BY FilerEntity.EntityName1, FilerEntity.EntityName2, FilerEntity.CompOfficeCode, FilerEntity.TaxId, w2g.IsFinished, Filer.Id
                HAVING w2g.IsFinished = 1;
                COMMIT;";

            // Like the other ModifyView methods, this only returns the script; the view changes
            // when the caller executes it.
            return query;
        }
        #endregion
    }
}
