using System.Data;
using Microsoft.Data.Sqlite;

namespace LanraNix.Utilities
{
    /// <summary>
    /// Runs SQL on the program's SQLite database.
    /// </summary>
    public static class DbUtils
    {
        /// <summary>
        /// Runs the statements of sql in order and returns one table for each statement that
        /// gives rows; statements without rows give none.
        /// </summary>
        public static DataSet ExecuteSqLiteDataset(string connectionString, string sql)
        {
            DataSet dataSet = new DataSet();
            using (SqliteConnection connection = new SqliteConnection(connectionString))
            {
                connection.Open();
                using (SqliteCommand command = connection.CreateCommand())
                {
                    command.CommandText = sql;
                    using (SqliteDataReader reader = command.ExecuteReader())
                    {
                        while (!reader.IsClosed && reader.FieldCount > 0)
                        {
                            DataTable table = new DataTable();
                            table.Load(reader);
                            dataSet.Tables.Add(table);
                        }
                    }
                }
            }
            return dataSet;
        }
    }
}
