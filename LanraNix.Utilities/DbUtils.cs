using System.Collections.Generic;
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
        /// gives rows; statements without rows give none. The values of parameters are bound to
        /// the names they are keyed by. The rows come as the query gives them, without the
        /// constraints of the tables they are read from.
        /// </summary>
        public static DataSet ExecuteSqLiteDataset(string connectionString, string sql, IDictionary<string, object> parameters = null)
        {
            DataSet dataSet = new DataSet { EnforceConstraints = false };
            using (SqliteConnection connection = new SqliteConnection(connectionString))
            {
                connection.Open();
                using (SqliteCommand command = connection.CreateCommand())
                {
                    command.CommandText = sql;
                    foreach (KeyValuePair<string, object> parameter in parameters ?? new Dictionary<string, object>())
                    {
                        command.Parameters.AddWithValue(parameter.Key, parameter.Value);
                    }
                    using (SqliteDataReader reader = command.ExecuteReader())
                    {
                        while (!reader.IsClosed && reader.FieldCount > 0)
                        {
                            DataTable table = dataSet.Tables.Add();
                            table.Load(reader);
                        }
                    }
                }
            }
            return dataSet;
        }
    }
}
