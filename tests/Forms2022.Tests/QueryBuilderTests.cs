/*
 * Builds a fresh SQLite database for each test, seeds payers, recipients and forms, and runs the
 * SQL that QueryBuilder methods return, found by name through reflection. It then checks the
 * per-payer form counts, amount totals, totals views and a table rebuild.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.IO;
using System.Linq;
using LanraNix.TaxSoftware.View;
using LanraNix.Utilities;
using Microsoft.Data.Sqlite;
using Xunit;

namespace Forms2022.Tests
{
	/// <summary>
	/// The filing totals on a new database of the program, with two payers: payer 1 has two
	/// recipients whose forms are e-filed and one on paper, payer 2 one recipient on paper.
	/// </summary>
	public class QueryBuilderTests
	{
		const string Connection = "Data Source=|DataDirectory|LanraNixTaxSoftware.db";

		public QueryBuilderTests()
		{
			// xUnit makes a new instance for each test, so each test gets its own folder; the
			// trailing separator lets the database file name follow directly.
			string folder = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString()) + Path.DirectorySeparatorChar;
			Directory.CreateDirectory(folder);
			// Sets the DataDirectory value that the |DataDirectory| part of Connection stands for.
			AppDomain.CurrentDomain.SetData("DataDirectory", folder);
			// The connection string is the same in every test, so pooled connections are cleared
			// to avoid reusing one opened on an earlier test's file.
			SqliteConnection.ClearAllPools();
			Program.OpenDatabase();
			// Payer 1 (Northwind) gets recipients 1 to 3 and payer 2 (Fabrikam) gets recipient 4.
			Run(@"INSERT INTO BusinessEntity (Id, EntityName1, TaxId, Phone) VALUES (1, 'Northwind', '12-3456789', '5550100'), (2, 'Fabrikam', '98-7654321', '5550199');
				INSERT INTO Filer (Id, FilerEntityId) VALUES (1, 1), (2, 2);
				INSERT INTO Recipient (Id, FilerId) VALUES (1, 1), (2, 1), (3, 1), (4, 2);");
		}

		static DataSet Run(string sql, Dictionary<string, object> parameters = null) => DbUtils.ExecuteSqLiteDataset(Connection, sql, parameters);

		/// <summary>
		/// One form a recipient, with each of the columns set to its amount.
		/// </summary>
		static void Seed(string table, string[] columns, params (int recipient, bool efile, bool finished, decimal amount)[] forms)
		{
			// Rows of IrsFormData5498Esa also set these five columns to fixed values.
			string extra = table == "IrsFormData5498Esa" ? ", IsVoid, IsCorrected, TaxYear, IsPrinted, ClientId" : "";
			string extraValues = table == "IrsFormData5498Esa" ? ", 0, 0, 2022, 0, '01'" : "";
			foreach (var form in forms)
			{
				// Table and column names are spliced into the SQL text. Every listed column takes
				// the same @amount value, so a form with three columns counts its amount three
				// times.
				Run($"INSERT INTO {table} (RecipientId, IsEFile, IsFinished, {string.Join(", ", columns)}{extra}) VALUES (@recipient, @efile, @finished, {string.Join(", ", columns.Select(c => "@amount"))}{extraValues});",
					new Dictionary<string, object> { { "@recipient", form.recipient }, { "@efile", form.efile }, { "@finished", form.finished }, { "@amount", form.amount } });
			}
		}

		[Theory]
		[InlineData("IrsFormData3921", nameof(QueryBuilder.Get3921DataForAll), "AmtExercisePrice,AmtFairMarket", null)]
		[InlineData("IrsFormData3922", nameof(QueryBuilder.Get3922DataForAll), "AmtFMVGrant,AmtFMVExercise,AmtExercisePrice", null)]
		[InlineData("IrsFormData5498", nameof(QueryBuilder.Get5498DataForAll), "AmtIraContributions,AmtRollover,AmtRothIraConversion,AmtRecharacterized,AmtFairMarket,AmtSEP,AmtSIMPLE,AmtRothIRA,AmtRMD,AmtPostponed,AmtRepayments", null)]
		[InlineData("IrsFormData5498Esa", nameof(QueryBuilder.Get5498EsaDataForAll), "AmtESA,AmtRollover", null)]
		[InlineData("IrsFormData5498Sa", nameof(QueryBuilder.Get5498SaDataForAll), "AmtTotalContributions", null)]
		[InlineData("IrsFormDataW2g", nameof(QueryBuilder.GetW2GDataForAll), "AmtReportWinnings", "AmtFederalTax")]
		public void PayerTotalsByFilingMethod(string table, string query, string amounts, string withheld)
		{
			string[] columns = amounts.Split(',');
			// When a withheld column is given, it is seeded with the same amount as the others.
			Seed(table, withheld == null ? columns : columns.Concat(new[] { withheld }).ToArray(),
				(1, true, true, 10m), (2, true, false, 20m), (3, false, true, 5m), (4, false, true, 100m));

			// "0" e-filed, "1" on paper, anything else both.
			foreach (var (method, forms, sum) in new[] { ("0", 2, 30m), ("1", 1, 5m), ("2", 3, 35m) })
			{
				// Payer 1 has 10 e-filed and finished, 20 e-filed but unfinished, and 5 on paper.
				// Method 0 counts 2 forms for 30, 1 counts 1 for 5, and 2 counts 3 for 35, so
				// unfinished forms are included.
				object[] arguments = { method };
				string sql = (string)typeof(QueryBuilder).GetMethod(query).Invoke(null, arguments);
				DataRow row = Run(sql, new Dictionary<string, object> { { "@FilerId", 1 } }).Tables[0].Rows[0];
				Assert.Equal(forms, Convert.ToInt32(row["totalForms"]));
				// Every column holds the amount, so for example the three 3922 columns under
				// method 0 total 30 × 3 = 90.
				Assert.Equal(sum * columns.Length, Convert.ToDecimal(row["TotalAmount"]));
				Assert.Equal(withheld == null ? 0m : sum, Convert.ToDecimal(row["FederalIncomeTaxWithheld"]));
			}

			// Payer 2 e-filed nothing: the totals still come back as their row, with no forms.
			string none = (string)typeof(QueryBuilder).GetMethod(query).Invoke(null, new object[] { "0" });
			// The count is read back as a long, hence 0L.
			Assert.Equal(0L, Run(none, new Dictionary<string, object> { { "@FilerId", 2 } }).Tables[0].Rows[0]["totalForms"]);
		}

		[Theory]
		[InlineData(nameof(QueryBuilder.ModifyView1099SaTotals), "IrsFormData1099Sa", "IrsForm1099SaTotals", "AmtFairMarket", "FairMaket")]
		[InlineData(nameof(QueryBuilder.ModifyView3921Totals), "IrsFormData3921", "IrsForm3921Totals", "AmtExercisePrice", "ExercisePrice")]
		[InlineData(nameof(QueryBuilder.ModifyView3922Totals), "IrsFormData3922", "IrsForm3922Totals", "AmtDeterminedOption", "DeterminedOption")]
		[InlineData(nameof(QueryBuilder.ModifyView5498Totals), "IrsFormData5498", "IrsForm5498Totals", "AmtAssetFairMarket", "AssetFairMarket")]
		[InlineData(nameof(QueryBuilder.ModifyView5498SaTotals), "IrsFormData5498Sa", "IrsForm5498SaTotals", "AmtTotalContributions", "TotalContributions")]
		[InlineData(nameof(QueryBuilder.ModifyViewW2GTotals), "IrsFormDataW2g", "IrsFormW2gTotals", "LocalTaxWithheld", "LocalTaxWithheld")]
		public void TotalsViewsSumTheFinishedFormsOfEachPayerToTwoDecimals(string modify, string table, string view, string amount, string total)
		{
			// Here the unfinished form is the 5 on recipient 3. Payer 1 therefore sums 10.5 + 20 =
			// 30.50 over 2 forms, whatever the filing method, and payer 2 has 100.00 over 1.
			Seed(table, new[] { amount }, (1, true, true, 10.5m), (2, false, true, 20m), (3, true, false, 5m), (4, false, true, 100m));

			Run((string)typeof(QueryBuilder).GetMethod(modify).Invoke(null, null));

			DataRowCollection rows = Run($"SELECT Id, P_NAME, {total}, CountOfCOMPFEDID FROM {view} ORDER BY Id;").Tables[0].Rows;
			Assert.Equal(2, rows.Count);
			// Ids and counts come back as longs, and the total comes back as text formatted to two
			// decimals.
			Assert.Equal(new object[] { 1L, "Northwind", "30.50", 2L }, rows[0].ItemArray);
			Assert.Equal(new object[] { 2L, "Fabrikam", "100.00", 1L }, rows[1].ItemArray);
		}

		[Fact]
		public void RebuildingThe5498EsaTableKeepsItsRows()
		{
			Seed("IrsFormData5498Esa", new[] { "AmtESA" }, (1, true, true, 10m), (4, false, true, 100m));

			Run(QueryBuilder.ModifyTable5498Esa());

			// Each row shows RecipientId, AmtESA and IsEFile, with true stored as 1; the rebuild
			// must keep both rows and these values.
			Assert.Equal("1:10:1,4:100:0", string.Join(",", Run("SELECT RecipientId, AmtESA, IsEFile FROM IrsFormData5498Esa ORDER BY Id;").Tables[0].Rows
				.Cast<DataRow>().Select(r => string.Join(":", r.ItemArray))));
		}
	}
}
