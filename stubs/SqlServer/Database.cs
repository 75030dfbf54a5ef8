// Stand-in for the company's SQL Server: the SQLite database behind it, made from schema.sql on first start.
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public class ResultSet
{
    public string[] Names;
    public string[] DeclaredTypes;
    public List<object[]> Rows = new List<object[]>();
}

public class Database
{
    private readonly SqliteConnection connection;

    public Database(string path)
    {
        var isNew = !File.Exists(path);
        connection = new SqliteConnection("Data Source=" + path);
        connection.Open();
        TSql.AddFunctions(connection);
        if (isNew) Create();
    }

    // Decimal and money columns get REAL storage, so that arithmetic on them divides as SQL Server's decimals do;
    // text columns compare with NOCASE, as the case-insensitive collation that the stand-in announces;
    // each date column gets triggers that store its values in the one text form that compares and sorts as dates.
    private void Create()
    {
        var schema = File.ReadAllText(Path.Combine(AppContext.BaseDirectory, "schema.sql"));
        schema = Regex.Replace(schema, @"\bN?VARCHAR\s*\(\s*\d+\s*\)", "$0 COLLATE NOCASE", RegexOptions.IgnoreCase);
        Run(Regex.Replace(schema, @"\b(DECIMAL|NUMERIC)\s*\(\s*\d+\s*,\s*\d+\s*\)|\bMONEY\b", "REAL", RegexOptions.IgnoreCase));
        var tables = new List<string>();
        using (var cmd = new SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table'", connection))
        using (var reader = cmd.ExecuteReader())
            while (reader.Read()) tables.Add(reader.GetString(0));
        foreach (var table in tables)
        {
            var dateColumns = new List<string>();
            using (var cmd = new SqliteCommand($"SELECT name FROM pragma_table_info('{table}') WHERE type LIKE '%DATE%'", connection))
            using (var reader = cmd.ExecuteReader())
                while (reader.Read()) dateColumns.Add(reader.GetString(0));
            foreach (var column in dateColumns)
                foreach (var change in new[] { "INSERT", "UPDATE OF " + column })
                    Run($"CREATE TRIGGER [{table}_{column}_{change.Split(' ')[0]}] AFTER {change} ON [{table}] BEGIN " +
                        $"UPDATE [{table}] SET [{column}] = {TSql.DateSql($"[{column}]")} WHERE rowid = NEW.rowid; END");
        }
    }

    private void Run(string sql)
    {
        using var cmd = new SqliteCommand(sql, connection);
        cmd.ExecuteNonQuery();
    }

    // Runs a T-SQL batch, or a stored procedure's stand-in body (procedure.sql beside the program), with its parameters.
    public List<ResultSet> Execute(string tsql, IDictionary<string, object> parameters, out int recordsAffected)
    {
        lock (connection)
        {
            using var cmd = new SqliteCommand(TSql.ToSqlite(tsql), connection);
            foreach (var p in parameters) cmd.Parameters.AddWithValue(p.Key, p.Value ?? DBNull.Value);
            using var reader = cmd.ExecuteReader();
            var sets = new List<ResultSet>();
            do
            {
                if (reader.FieldCount == 0) continue;
                var set = new ResultSet { Names = new string[reader.FieldCount], DeclaredTypes = new string[reader.FieldCount] };
                for (var i = 0; i < reader.FieldCount; i++)
                {
                    set.Names[i] = reader.GetName(i);
                    set.DeclaredTypes[i] = reader.GetDataTypeName(i);
                }
                while (reader.Read())
                {
                    var row = new object[reader.FieldCount];
                    reader.GetValues(row);
                    set.Rows.Add(row);
                }
                sets.Add(set);
            } while (reader.NextResult());
            recordsAffected = reader.RecordsAffected;
            return sets;
        }
    }

    public static string ProcedureBody(string name)
    {
        var path = Path.Combine(AppContext.BaseDirectory, name.Replace("[", "").Replace("]", "") + ".sql");
        if (!File.Exists(path)) throw new InvalidOperationException($"Could not find stored procedure '{name}'.");
        return File.ReadAllText(path);
    }
}
