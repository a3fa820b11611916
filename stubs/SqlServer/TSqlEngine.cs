// Part of the SQL Server stand-in (see Program.cs): runs the T-SQL that DbHelper and the schema
// file send on SQLite. It translates only the forms those use: IF [NOT] EXISTS ... [BEGIN ... END]
// [ELSE ...], DECLARE/SET variables, TOP, scope_identity(), N'' strings, [names], db.dbo.table
// names, TRUNCATE TABLE, CREATE DATABASE/TABLE/PROCEDURE, EXEC of stored procedures, and the
// queries SqlBulkCopy makes. Storage and expression evaluation are SQLite's.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    /// <summary>A column of a result: its name and its SQL Server type.</summary>
    public sealed class Column
    {
        public string Name;
        public string Type;   // int, bigint, smallint, tinyint, bit, real, float, datetime, datetime2, nvarchar, varbinary, uniqueidentifier
        public int Length;    // bytes, for nvarchar and varbinary
        public bool Nullable = true;
    }

    /// <summary>What one statement gives back: rows (a query) or a count of rows changed.</summary>
    public sealed class StatementResult
    {
        public List<Column> Columns;                  // null: no result set
        public List<object[]> Rows = new List<object[]>();
        public long RowCount;
        public bool HasCount = true;
    }

    /// <summary>An error to report to the client as a SQL Server error.</summary>
    public sealed class SqlError : Exception
    {
        public int Number;
        public SqlError(int number, string message) : base(message) { Number = number; }
    }

    public sealed class TSqlEngine
    {
        readonly SqliteConnection db;
        readonly string dbFile;
        public readonly object Lock = new object();

        public TSqlEngine(SqliteConnection connection, string databaseFile)
        {
            db = connection;
            dbFile = databaseFile;
            Run("CREATE TABLE IF NOT EXISTS stand_in_procedures (name TEXT PRIMARY KEY, body TEXT)");
            Run("CREATE TABLE IF NOT EXISTS stand_in_databases (name TEXT PRIMARY KEY)");
            foreach (var name in Query("SELECT name FROM stand_in_databases"))
                Attach((string)name[0]);
        }

        public bool IsEmpty => Query("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'stand_in_%'").Count == 0;

        /// <summary>Runs a script whose batches are separated by GO lines.</summary>
        public void RunScript(string script)
        {
            var batch = new StringBuilder();
            foreach (var line in script.Split('\n'))
            {
                if (line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase))
                {
                    Execute(batch.ToString(), new Dictionary<string, object>(), _ => { });
                    batch.Clear();
                }
                else batch.AppendLine(line);
            }
            if (batch.ToString().Trim().Length > 0)
                Execute(batch.ToString(), new Dictionary<string, object>(), _ => { });
        }

        // ------------------------------------------------------------------ session state

        /// <summary>Per connection: SET FMTONLY / NOCOUNT and a pending "insert bulk".</summary>
        public sealed class Session
        {
            public bool FmtOnly, NoCount;
            public string BulkTable;
        }

        public Session Current = new Session();

        // ------------------------------------------------------------------ lexer

        enum Kind { Word, String, Number, Variable, Symbol }

        sealed class Token
        {
            public Kind Kind;
            public string Text;   // words as written; strings without quotes
            public int Start, End;
            public bool Is(string word) => Kind == Kind.Word && Text.Equals(word, StringComparison.OrdinalIgnoreCase);
        }

        static List<Token> Lex(string sql)
        {
            var tokens = new List<Token>();
            int i = 0;
            while (i < sql.Length)
            {
                char c = sql[i];
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < sql.Length && sql[i + 1] == '-') { while (i < sql.Length && sql[i] != '\n') i++; continue; }
                if (c == '/' && i + 1 < sql.Length && sql[i + 1] == '*') { int e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal); i = e < 0 ? sql.Length : e + 2; continue; }
                int start = i;
                if (c == '\'' || ((c == 'N' || c == 'n') && i + 1 < sql.Length && sql[i + 1] == '\''))
                {
                    if (c != '\'') i++;
                    var sb = new StringBuilder();
                    i++;
                    while (i < sql.Length)
                    {
                        if (sql[i] == '\'') { if (i + 1 < sql.Length && sql[i + 1] == '\'') { sb.Append('\''); i += 2; continue; } i++; break; }
                        sb.Append(sql[i++]);
                    }
                    tokens.Add(new Token { Kind = Kind.String, Text = sb.ToString(), Start = start, End = i });
                }
                else if (c == '[' || c == '"')
                {
                    char close = c == '[' ? ']' : '"';
                    int e = sql.IndexOf(close, i + 1);
                    if (e < 0) e = sql.Length - 1;
                    tokens.Add(new Token { Kind = Kind.Word, Text = sql.Substring(i + 1, e - i - 1), Start = start, End = e + 1 });
                    i = e + 1;
                }
                else if (c == '@')
                {
                    i++;
                    if (i < sql.Length && sql[i] == '@') i++;
                    while (i < sql.Length && (char.IsLetterOrDigit(sql[i]) || sql[i] == '_')) i++;
                    tokens.Add(new Token { Kind = Kind.Variable, Text = sql.Substring(start, i - start), Start = start, End = i });
                }
                else if (char.IsLetter(c) || c == '_' || c == '#')
                {
                    while (i < sql.Length && (char.IsLetterOrDigit(sql[i]) || sql[i] == '_' || sql[i] == '#' || sql[i] == '$')) i++;
                    tokens.Add(new Token { Kind = Kind.Word, Text = sql.Substring(start, i - start), Start = start, End = i });
                }
                else if (char.IsDigit(c))
                {
                    while (i < sql.Length && (char.IsDigit(sql[i]) || sql[i] == '.' || sql[i] == 'e' || sql[i] == 'E')) i++;
                    tokens.Add(new Token { Kind = Kind.Number, Text = sql.Substring(start, i - start), Start = start, End = i });
                }
                else
                {
                    string two = i + 1 < sql.Length ? sql.Substring(i, 2) : "";
                    int len = two == "<>" || two == "<=" || two == ">=" || two == "!=" ? 2 : 1;
                    tokens.Add(new Token { Kind = Kind.Symbol, Text = sql.Substring(i, len), Start = start, End = i + len });
                    i += len;
                }
            }
            return tokens;
        }

        // ------------------------------------------------------------------ statements

        static readonly HashSet<string> StatementWords = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        { "INSERT", "UPDATE", "DELETE", "SELECT", "IF", "BEGIN", "END", "ELSE", "TRUNCATE", "DECLARE", "SET", "EXEC", "EXECUTE", "CREATE", "RETURN", "USE" };

        /// <summary>
        /// Splits tokens into statements at ';' and at statement words outside parentheses and CASE
        /// expressions, so BEGIN, END, ELSE and an IF with its condition stand alone. A SELECT after
        /// INSERT or UNION ALL and the SET of an UPDATE stay in their statement; a CREATE PROCEDURE
        /// keeps the rest of its batch as its body.
        /// </summary>
        static List<List<Token>> Split(List<Token> tokens)
        {
            var statements = new List<List<Token>>();
            var current = new List<Token>();
            int depth = 0, cases = 0;
            foreach (var t in tokens)
            {
                bool procedure = current.Count > 1 && current[0].Is("CREATE") && (current[1].Is("PROCEDURE") || current[1].Is("PROC"));
                if (!procedure)
                {
                    if (t.Text == "(" && t.Kind == Kind.Symbol) depth++;
                    if (t.Text == ")" && t.Kind == Kind.Symbol) depth--;
                    if (t.Is("CASE")) cases++;
                    bool inCase = cases > 0 && (t.Is("ELSE") || t.Is("END"));
                    if (inCase && t.Is("END")) cases--;
                    if (t.Kind == Kind.Symbol && t.Text == ";" && depth == 0)
                    {
                        if (current.Count > 0) statements.Add(current);
                        current = new List<Token>();
                        continue;
                    }
                    if (depth == 0 && !inCase && t.Kind == Kind.Word && StatementWords.Contains(t.Text) && current.Count > 0 && !Continues(current, t))
                    {
                        statements.Add(current);
                        current = new List<Token>();
                    }
                }
                current.Add(t);
            }
            if (current.Count > 0) statements.Add(current);
            return statements;
        }

        static bool Continues(List<Token> current, Token t)
        {
            var first = current[0];
            var last = current[current.Count - 1];
            if (first.Is("BEGIN") || first.Is("END") || first.Is("ELSE") || first.Is("IF")) return false;
            if (t.Is("SELECT") && (first.Is("INSERT") || last.Is("ALL") || last.Is("UNION"))) return true;
            return t.Is("SET") && first.Is("UPDATE");
        }

        /// <summary>Runs a batch; each statement's result goes to emit as it is made.</summary>
        public void Execute(string sql, Dictionary<string, object> variables, Action<StatementResult> emit)
        {
            var statements = Split(Lex(sql));
            int position = 0;
            while (position < statements.Count)
                RunStatement(statements, ref position, sql, variables, emit);
        }

        void RunStatement(List<List<Token>> statements, ref int position, string sql, Dictionary<string, object> variables, Action<StatementResult> emit)
        {
            var tokens = statements[position++];
            if (tokens[0].Is("BEGIN"))
            {
                while (position < statements.Count && !statements[position][0].Is("END"))
                    RunStatement(statements, ref position, sql, variables, emit);
                position++;
            }
            else if (tokens[0].Is("IF"))
            {
                bool truth = Convert.ToInt64(Scalar("SELECT CASE WHEN " + Translate(tokens.Skip(1).ToList(), sql) + " THEN 1 ELSE 0 END", variables)) == 1;
                if (truth) RunStatement(statements, ref position, sql, variables, emit); else Skip(statements, ref position);
                if (position < statements.Count && statements[position][0].Is("ELSE"))
                {
                    position++;
                    if (truth) Skip(statements, ref position); else RunStatement(statements, ref position, sql, variables, emit);
                }
            }
            else if (!tokens[0].Is("END") && !tokens[0].Is("ELSE"))
                RunSimple(tokens, sql, variables, emit);
        }

        /// <summary>Steps over one statement: a BEGIN ... END block, or an IF with its branches.</summary>
        static void Skip(List<List<Token>> statements, ref int position)
        {
            var tokens = statements[position++];
            if (tokens[0].Is("BEGIN"))
            {
                while (position < statements.Count && !statements[position][0].Is("END")) Skip(statements, ref position);
                position++;
            }
            else if (tokens[0].Is("IF"))
            {
                Skip(statements, ref position);
                if (position < statements.Count && statements[position][0].Is("ELSE")) { position++; Skip(statements, ref position); }
            }
        }

        void RunSimple(List<Token> tokens, string sql, Dictionary<string, object> variables, Action<StatementResult> emit)
        {
            var first = tokens[0];
            string text = sql.Substring(first.Start, tokens[tokens.Count - 1].End - first.Start);

            if (first.Is("SET"))
            {
                if (tokens.Count >= 3 && tokens[1].Is("FMTONLY")) { Current.FmtOnly = tokens[2].Is("ON"); return; }
                if (tokens.Count >= 3 && tokens[1].Is("NOCOUNT")) { Current.NoCount = tokens[2].Is("ON"); return; }
                if (tokens.Count >= 3 && tokens[1].Kind == Kind.Variable && tokens[2].Text == "=")
                {
                    variables[tokens[1].Text] = Scalar("SELECT " + Translate(tokens.Skip(3).ToList(), sql), variables);
                    return;
                }
                return; // other SET options change nothing here
            }
            if (first.Is("DECLARE"))
            {
                variables[tokens[1].Text] = null;
                int eq = tokens.FindIndex(t => t.Text == "=");
                if (eq > 0) variables[tokens[1].Text] = Scalar("SELECT " + Translate(tokens.Skip(eq + 1).ToList(), sql), variables);
                return;
            }
            // USE switches to no other database here, and RETURN does not leave the batch or
            // procedure, so the statements after it still run, unlike SQL Server.
            if (first.Is("USE") || first.Is("RETURN")) return;
            if (first.Is("EXEC") || first.Is("EXECUTE"))
            {
                string name = tokens[1].Text;
                int k = 2;
                while (k < tokens.Count && (tokens[k].Text == "." || tokens[k].Kind == Kind.Word && k + 1 < tokens.Count && tokens[k + 1].Text == ".")) k++;
                if (k < tokens.Count && tokens[k].Kind == Kind.Word && tokens[k - 1].Text == ".") name = tokens[k++].Text;
                if (name.StartsWith("sp_tablecollations", StringComparison.OrdinalIgnoreCase))
                {
                    emit(TableCollations(tokens[tokens.Count - 1].Text));
                    return;
                }
                // Any arguments after the procedure name are ignored: the body runs with a new,
                // empty set of variables, whereas SQL Server would bind them to the procedure's
                // parameters.
                CallProcedure(name, emit);
                return;
            }
            if (first.Is("CREATE") && tokens[1].Is("DATABASE"))
            {
                string name = tokens[2].Text;
                Attach(name);
                Run("INSERT OR IGNORE INTO stand_in_databases (name) VALUES ($n)", ("$n", name));
                return;
            }
            if (first.Is("CREATE") && (tokens[1].Is("PROCEDURE") || tokens[1].Is("PROC")))
            {
                int bodyStart = tokens.FindIndex(t => t.Is("AS")) + 1;
                string body = sql.Substring(tokens[bodyStart].Start, tokens[tokens.Count - 1].End - tokens[bodyStart].Start);
                Run("INSERT OR REPLACE INTO stand_in_procedures (name, body) VALUES ($n, $b)", ("$n", Name(tokens, 2)), ("$b", body));
                return;
            }
            if (first.Is("INSERT") && tokens.Count > 1 && tokens[1].Is("BULK"))
            {
                Current.BulkTable = Name(tokens, 2);
                emit(new StatementResult { HasCount = false });
                return;
            }

            string translated = Translate(tokens, sql);
            bool query = first.Is("SELECT") || first.Is("WITH");
            var result = new StatementResult { HasCount = !Current.NoCount };
            try
            {
                using var cmd = db.CreateCommand();
                cmd.CommandText = translated;
                Bind(cmd, translated, variables);
                if (query)
                {
                    using var reader = cmd.ExecuteReader();
                    result.Columns = Describe(reader);
                    if (!Current.FmtOnly)
                    {
                        while (reader.Read())
                        {
                            var row = new object[reader.FieldCount];
                            for (int c = 0; c < row.Length; c++) row[c] = reader.IsDBNull(c) ? null : reader.GetValue(c);
                            result.Rows.Add(row);
                        }
                    }
                    // A column with no declared type takes the type of its values.
                    for (int c = 0; c < result.Columns.Count; c++)
                        if (result.Columns[c].Type == null) result.Columns[c] = Infer(result.Columns[c].Name, result.Rows.Select(r => r[c]));
                    result.RowCount = result.Rows.Count;
                }
                else if (!Current.FmtOnly)
                {
                    result.RowCount = cmd.ExecuteNonQuery();
                }
            }
            catch (SqliteException ex)
            {
                // SQLite's code 19 covers every kind of constraint failure, so NOT NULL, CHECK and
                // foreign key failures also come out as 2627 here, where SQL Server reports 515 or
                // 547 for them; every other SQLite error becomes 50000.
                throw new SqlError(ex.SqliteErrorCode == 19 ? 2627 : 50000, ex.Message + " (" + text + ")");
            }
            emit(result);
        }

        public void CallProcedure(string name, Action<StatementResult> emit)
        {
            var body = Query("SELECT body FROM stand_in_procedures WHERE name = $n COLLATE NOCASE", ("$n", name));
            if (body.Count == 0) throw new SqlError(2812, "Could not find stored procedure '" + name + "'.");
            var saved = Current.NoCount;
            try { Execute((string)body[0][0], new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase), emit); }
            finally { Current.NoCount = saved; }
        }

        /// <summary>sp_tablecollations: colid, name, tds_collation, collation_name for each column.</summary>
        StatementResult TableCollations(string table)
        {
            string name = table.Split('.').Last().Trim('[', ']');
            var result = new StatementResult
            {
                Columns = new List<Column>
                {
                    new Column { Name = "colid", Type = "int" },
                    new Column { Name = "name", Type = "nvarchar", Length = 256 },
                    new Column { Name = "tds_collation", Type = "varbinary", Length = 5 },
                    new Column { Name = "collation_name", Type = "nvarchar", Length = 256 },
                }
            };
            foreach (var col in TableColumns(name))
                result.Rows.Add(new object[] { (long)(result.Rows.Count + 1), col.Name, null, null });
            result.RowCount = result.Rows.Count;
            return result;
        }

        /// <summary>The columns of a table, as its CREATE TABLE declared them.</summary>
        public List<Column> TableColumns(string table)
        {
            var (schema, name) = SplitName(table);
            var rows = Query("SELECT name, type, \"notnull\" FROM " + schema + ".pragma_table_info($t)", ("$t", name));
            if (rows.Count == 0) throw new SqlError(208, "Invalid object name '" + table + "'.");
            return rows.Select(r => Declared((string)r[0], (string)r[1], Convert.ToInt64(r[2]) == 0)).ToList();
        }

        /// <summary>Inserts rows a bulk load sent into the pending "insert bulk" table.</summary>
        public long BulkInsert(List<string> columns, List<object[]> rows)
        {
            string table = Current.BulkTable;
            Current.BulkTable = null;
            var (schema, name) = SplitName(table);
            string sql = "INSERT INTO " + schema + ".\"" + name + "\" (" + string.Join(", ", columns.Select(c => "\"" + c + "\"")) + ") VALUES (" +
                         string.Join(", ", columns.Select((c, k) => "$p" + k)) + ")";
            using var tx = db.BeginTransaction();
            using var cmd = db.CreateCommand();
            cmd.CommandText = sql;
            cmd.Transaction = tx;
            var parameters = columns.Select((c, k) => cmd.Parameters.Add(new SqliteParameter("$p" + k, DBNull.Value))).ToArray();
            foreach (var row in rows)
            {
                for (int k = 0; k < parameters.Length; k++) parameters[k].Value = Store(row[k]);
                cmd.ExecuteNonQuery();
            }
            tx.Commit();
            return rows.Count;
        }

        // ------------------------------------------------------------------ translation

        /// <summary>T-SQL tokens as SQLite text.</summary>
        string Translate(List<Token> tokens, string sql)
        {
            var sb = new StringBuilder();
            for (int k = 0; k < tokens.Count; k++)
            {
                var t = tokens[k];
                string piece;
                // @@TRANCOUNT reads as 0 even inside an open transaction, and @@ROWCOUNT turns
                // into SQLite's changes(), which counts only rows changed by the last INSERT,
                // UPDATE or DELETE and not rows a SELECT returned, unlike SQL Server.
                if (t.Kind == Kind.String) piece = "'" + t.Text.Replace("'", "''") + "'";
                else if (t.Kind == Kind.Variable) piece = t.Text.Equals("@@trancount", StringComparison.OrdinalIgnoreCase) || t.Text.Equals("@@rowcount", StringComparison.OrdinalIgnoreCase) ? (t.Text.Equals("@@rowcount", StringComparison.OrdinalIgnoreCase) ? "changes()" : "0") : t.Text;
                else if (t.Is("TOP"))
                {
                    // TOP n / TOP (n): the queries here use it only inside EXISTS, where it changes nothing.
                    if (k + 1 < tokens.Count && tokens[k + 1].Text == "(") k += 3; else k += 1;
                    continue;
                }
                else if (t.Is("dbo") && k + 1 < tokens.Count && tokens[k + 1].Text == ".")
                {
                    k++;
                    continue;
                }
                else if (t.Is("scope_identity")) piece = "last_insert_rowid";
                else if (t.Is("TRUNCATE") && k + 1 < tokens.Count && tokens[k + 1].Is("TABLE")) { piece = "DELETE FROM"; k++; }
                else if (t.Is("DB_ID") && k + 3 < tokens.Count)
                {
                    piece = "(SELECT 1 FROM pragma_database_list WHERE name = '" + tokens[k + 2].Text.Replace("'", "''") + "')";
                    k += 3;
                }
                else if (t.Is("IDENTITY") && k + 1 < tokens.Count && tokens[k + 1].Text == "(")
                {
                    // "int IDENTITY(1,1) ... PRIMARY KEY": SQLite numbers an INTEGER PRIMARY KEY itself.
                    sb.Length = sb.ToString().TrimEnd().Length;
                    if (sb.ToString().EndsWith("int", StringComparison.OrdinalIgnoreCase)) { sb.Length -= 3; sb.Append("INTEGER"); }
                    k += 5;
                    continue;
                }
                else if (t.Kind == Kind.Word && sql[t.Start] is '[' or '"') piece = "\"" + t.Text + "\"";
                else piece = t.Text;

                if (sb.Length > 0 && NeedsSpace(sb[sb.Length - 1], piece)) sb.Append(' ');
                sb.Append(piece);
            }
            return sb.ToString();
        }

        static bool NeedsSpace(char last, string next)
        {
            if (last == '.' || next.StartsWith(".") || next == "," || next == ")" || last == '(') return false;
            return true;
        }

        static string Name(List<Token> tokens, int k)
        {
            var parts = new List<string>();
            while (k < tokens.Count && (tokens[k].Kind == Kind.Word || tokens[k].Text == "."))
            {
                if (tokens[k].Kind == Kind.Word) parts.Add(tokens[k].Text);
                if (k + 1 < tokens.Count && tokens[k + 1].Text != "." && tokens[k].Kind == Kind.Word) break;
                k++;
            }
            return string.Join(".", parts.Where(p => !p.Equals("dbo", StringComparison.OrdinalIgnoreCase)));
        }

        static (string schema, string name) SplitName(string table)
        {
            var parts = table.Split('.').Select(p => p.Trim('[', ']', '"')).Where(p => p.Length > 0 && !p.Equals("dbo", StringComparison.OrdinalIgnoreCase)).ToArray();
            return parts.Length > 1 ? (parts[0], parts[^1]) : ("main", parts[0]);
        }

        void Attach(string name)
        {
            string file = dbFile == ":memory:" ? ":memory:" : dbFile + "-" + name;
            if (Query("SELECT 1 FROM pragma_database_list WHERE name = $n", ("$n", name)).Count == 0)
                Run("ATTACH DATABASE $f AS \"" + name + "\"", ("$f", file));
        }

        // ------------------------------------------------------------------ values and types

        /// <summary>A value as SQLite keeps it: times as sortable text, flags and whole numbers as integers.</summary>
        public static object Store(object value) => value switch
        {
            null => DBNull.Value,
            DBNull => DBNull.Value,
            DateTime d => d.ToString("yyyy-MM-dd HH:mm:ss.fffffff", CultureInfo.InvariantCulture),
            bool b => b ? 1L : 0L,
            Guid g => g.ToString(),
            byte or short or int or long or sbyte or ushort or uint => Convert.ToInt64(value),
            float f => (double)f,
            decimal m => (double)m,
            _ => value
        };

        void Bind(SqliteCommand cmd, string text, Dictionary<string, object> variables)
        {
            foreach (var v in variables)
                if (text.IndexOf(v.Key, StringComparison.OrdinalIgnoreCase) >= 0)
                    cmd.Parameters.AddWithValue(v.Key, Store(v.Value));
        }

        static List<Column> Describe(SqliteDataReader reader)
        {
            var columns = new List<Column>();
            for (int c = 0; c < reader.FieldCount; c++)
            {
                string declared = null;
                try { declared = reader.GetDataTypeName(c); } catch (InvalidOperationException) { }
                string name = reader.GetName(c);
                // Without a declared type SQLite names the storage class of the value (upper case);
                // the schema writes its types in lower case.
                columns.Add(declared switch
                {
                    null or "" or "BLOB" or "TEXT" => new Column { Name = name },
                    "REAL" => new Column { Name = name, Type = "float" },
                    _ => Declared(name, declared, true),
                });
            }
            return columns;
        }

        /// <summary>A column of a declared T-SQL type.</summary>
        static Column Declared(string name, string declared, bool nullable)
        {
            string t = declared.ToLowerInvariant();
            int open = t.IndexOf('(');
            string baseType = open < 0 ? t.Trim() : t.Substring(0, open).Trim();
            int size = 0;
            if (open >= 0) int.TryParse(t.Substring(open + 1).TrimEnd(')').Trim(), out size);
            var col = new Column { Name = name, Nullable = nullable };
            switch (baseType)
            {
                case "integer": case "int": col.Type = "int"; break;
                case "bigint": case "smallint": case "tinyint": case "bit": case "real": case "float": case "datetime": case "datetime2": case "uniqueidentifier":
                    col.Type = baseType; break;
                case "varbinary": case "binary": col.Type = "varbinary"; col.Length = size > 0 ? size : 8000; break;
                // A size of max does not parse, so nvarchar(max) and varbinary(max) columns are
                // given length 8000 rather than the max marker SQL Server sends, and their values
                // then go out with a two-byte length.
                default: col.Type = "nvarchar"; col.Length = size > 0 ? Math.Min(size * 2, 8000) : 8000; break;
            }
            return col;
        }

        static Column Infer(string name, IEnumerable<object> values)
        {
            var v = values.FirstOrDefault(x => x != null);
            return v switch
            {
                long l when values.All(x => x == null || x is long n && n >= int.MinValue && n <= int.MaxValue) => new Column { Name = name, Type = "int" },
                long => new Column { Name = name, Type = "bigint" },
                double => new Column { Name = name, Type = "float" },
                byte[] => new Column { Name = name, Type = "varbinary", Length = 8000 },
                null => new Column { Name = name, Type = "int" },
                _ => new Column { Name = name, Type = "nvarchar", Length = 8000 },
            };
        }

        // ------------------------------------------------------------------ SQLite helpers

        object Scalar(string sql, Dictionary<string, object> variables)
        {
            try
            {
                using var cmd = db.CreateCommand();
                cmd.CommandText = sql;
                Bind(cmd, sql, variables);
                var v = cmd.ExecuteScalar();
                return v is DBNull ? null : v;
            }
            catch (SqliteException ex) { throw new SqlError(50000, ex.Message + " (" + sql + ")"); }
        }

        void Run(string sql, params (string, object)[] parameters)
        {
            using var cmd = db.CreateCommand();
            cmd.CommandText = sql;
            foreach (var (n, v) in parameters) cmd.Parameters.AddWithValue(n, v);
            cmd.ExecuteNonQuery();
        }

        List<object[]> Query(string sql, params (string, object)[] parameters)
        {
            using var cmd = db.CreateCommand();
            cmd.CommandText = sql;
            foreach (var (n, v) in parameters) cmd.Parameters.AddWithValue(n, v);
            using var reader = cmd.ExecuteReader();
            var rows = new List<object[]>();
            while (reader.Read())
            {
                var row = new object[reader.FieldCount];
                reader.GetValues(row);
                rows.Add(row);
            }
            return rows;
        }
    }
}
