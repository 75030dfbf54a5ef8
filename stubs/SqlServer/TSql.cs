// Stand-in for the company's SQL Server: maps the T-SQL forms that the program's SQL uses onto SQLite.
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public static class TSql
{
    // The one form dates are stored, bound and computed in, so that text comparison orders them as dates.
    public const string DateFormat = "yyyy-MM-dd HH:mm:ss.fff";

    public static string DateSql(string expression) => $"strftime('%Y-%m-%d %H:%M:%f', {expression})";

    public static string DateText(DateTime value) => value.ToString(DateFormat, CultureInfo.InvariantCulture);

    private static readonly Regex Token = new Regex(@"N?'(?:[^']|'')*'|/\*[\s\S]*?\*/|--[^\n]*|\[[^\]]*\]|@?\w+|\s+|.");

    private static readonly HashSet<string> UnitFunctions = new HashSet<string> { "DATEPART", "DATEADD", "DATEDIFF", "CONVERT" };

    // ISNULL becomes IFNULL, N'...' a plain literal, TOP n a LIMIT, + beside a string literal ||, { FN f(...) } f(...),
    // and the unit or type word that opens DATEPART, DATEADD, DATEDIFF and CONVERT a string for the functions below.
    public static string ToSqlite(string sql)
    {
        var tokens = Token.Matches(sql).Select(m => m.Value).ToList();
        var output = new StringBuilder();
        string limit = null;
        var quoteWord = false;
        for (var i = 0; i < tokens.Count; i++)
        {
            var token = tokens[i];
            var word = token.ToUpperInvariant();
            if (token.StartsWith("N'")) token = token.Substring(1);
            else if (word == "ISNULL" && Next(tokens, i) == "(") token = "IFNULL";
            else if (UnitFunctions.Contains(word) && Next(tokens, i) == "(") quoteWord = true;
            else if (quoteWord && char.IsLetter(token[0])) { token = "'" + token + "'"; quoteWord = false; }
            else if (word == "TOP" && int.TryParse(Next(tokens, i), out _))
            {
                limit = Next(tokens, i);
                i = tokens.IndexOf(limit, i);
                continue;
            }
            else if (token == "{" || token == "}" || (word == "FN" && Previous(tokens, i) == "{")) continue;
            else if (token == "+" && (IsString(Previous(tokens, i)) || IsString(Next(tokens, i)))) token = "||";
            output.Append(token);
        }
        if (limit != null) output.Append(" LIMIT " + limit);
        return output.ToString();
    }

    private static bool IsString(string token) => token.StartsWith("'") || token.StartsWith("N'");

    private static string Next(List<string> tokens, int i) => Neighbour(tokens, i, 1);

    private static string Previous(List<string> tokens, int i) => Neighbour(tokens, i, -1);

    private static string Neighbour(List<string> tokens, int i, int step)
    {
        for (i += step; i >= 0 && i < tokens.Count; i += step)
            if (!string.IsNullOrWhiteSpace(tokens[i]) && !tokens[i].StartsWith("/*") && !tokens[i].StartsWith("--")) return tokens[i];
        return "";
    }

    public static void AddFunctions(SqliteConnection connection)
    {
        connection.CreateFunction("DATEPART", (string unit, string date) => date == null ? null : (object)(long)(Unit(unit) switch
        {
            "YEAR" => Parse(date).Year,
            "MONTH" => Parse(date).Month,
            "DAYOFYEAR" => Parse(date).DayOfYear,
            _ => Parse(date).Day,
        }), true);
        connection.CreateFunction("DATEADD", (string unit, long number, string date) => date == null ? null : DateText(Unit(unit) switch
        {
            "YEAR" => Parse(date).AddYears((int)number),
            "MONTH" => Parse(date).AddMonths((int)number),
            _ => Parse(date).AddDays(number),
        }), true);
        connection.CreateFunction("DATEDIFF", (string unit, string start, string end) => start == null || end == null ? null : (object)(long)(Unit(unit) switch
        {
            "YEAR" => Parse(end).Year - Parse(start).Year,
            "MONTH" => (Parse(end).Year - Parse(start).Year) * 12 + Parse(end).Month - Parse(start).Month,
            _ => (Parse(end).Date - Parse(start).Date).Days,
        }), true);
        connection.CreateFunction("CONVERT", (string type, string value, long style) =>
            type.ToUpperInvariant() != "DATETIME" ? throw new ArgumentException("CONVERT to " + type + " is not supported")
            : value == null ? null : DateText(Parse(value)), true);
        // ODBC's { FN WEEK(date) }: the week of the year, weeks starting on Sunday, 1 January in week 1.
        connection.CreateFunction("WEEK", (string date) => date == null ? null
            : (object)(long)((Parse(date).DayOfYear - 1 + (int)new DateTime(Parse(date).Year, 1, 1).DayOfWeek) / 7 + 1), true);
    }

    // The unit words that the program's SQL uses.
    private static string Unit(string unit) => unit.ToUpperInvariant() switch
    {
        "YEAR" or "MONTH" or "DAYOFYEAR" => unit.ToUpperInvariant(),
        "DAY" or "DD" => "DAY",
        _ => throw new ArgumentException("date unit " + unit + " is not supported"),
    };

    private static DateTime Parse(string date) => DateTime.Parse(date, CultureInfo.InvariantCulture);
}
