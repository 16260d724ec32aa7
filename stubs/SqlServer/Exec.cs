// Stands in for SQL Server: runs a stored procedure's SQL file (or a batch) statement by statement
// on SQLite and writes each result set as COLMETADATA + ROW + DONE/DONEINPROC.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text.RegularExpressions;
using SQLitePCL;

namespace SqlServerStandin
{
    partial class Session
    {
        // T-SQL session options have no SQLite meaning: they are dropped.
        static readonly Regex SetOption = new Regex(@"(?im)^\s*SET\s+(NOCOUNT|ANSI_\w+|QUOTED_IDENTIFIER|ARITHABORT|CONCAT_NULL_YIELDS_NULL|NUMERIC_ROUNDABORT|TEXTSIZE|TRANSACTION\s+ISOLATION\s+LEVEL|NO_BROWSETABLE|FMTONLY|XACT_ABORT|IMPLICIT_TRANSACTIONS|LOCK_TIMEOUT|DATEFORMAT|DATEFIRST|LANGUAGE|DEADLOCK_PRIORITY|CURSOR_CLOSE_ON_COMMIT)\b[^;\r\n]*;?");
        static readonly Regex Tran = new Regex(@"(?i)\b(BEGIN|COMMIT|ROLLBACK)\s+TRAN\b");
        static readonly Regex PrecScale = new Regex(@"\(\s*(\d+)\s*(?:,\s*(\d+)\s*)?\)");

        void Execute(string sql, Dictionary<string, object> vars, byte doneToken, ref int ret)
        {
            string rest = Tran.Replace(SetOption.Replace(sql, ""), "$1 TRANSACTION");
            while (rest.Trim().Length > 0)
            {
                string text = null, tail;
                var names = new List<string>(); string[] cols = null, decl = null;
                sqlite3_stmt st;
                // A statement SQLite cannot compile fails as error 50000 with SQLite's own
                // message, not with SQL Server's error number and text.
                if (raw.sqlite3_prepare_v2(db.Handle, rest, out st, out tail) != raw.SQLITE_OK)
                    throw new SqlError(50000, raw.sqlite3_errmsg(db.Handle).utf8_to_string());
                using (st)
                {
                    if (st != null && !st.IsInvalid)
                    {
                        text = raw.sqlite3_sql(st).utf8_to_string();
                        for (int i = 1; i <= raw.sqlite3_bind_parameter_count(st); i++)
                            names.Add(raw.sqlite3_bind_parameter_name(st, i).utf8_to_string());
                        int n = raw.sqlite3_column_count(st);
                        cols = new string[n]; decl = new string[n];
                        for (int i = 0; i < n; i++)
                        {
                            cols[i] = raw.sqlite3_column_name(st, i).utf8_to_string() ?? "";
                            decl[i] = raw.sqlite3_column_decltype(st, i).utf8_to_string() ?? "";
                        }
                    }
                }
                if (tail == rest) break;
                rest = tail ?? "";
                if (text == null) continue;

                var rows = new List<object[]>();
                int affected;
                using (var cmd = db.CreateCommand())
                {
                    cmd.CommandText = text;
                    foreach (string name in names)
                    {
                        object v;
                        vars.TryGetValue(Key(name), out v);
                        cmd.Parameters.AddWithValue(name, ToSqlite(v));
                    }
                    using (var rd = cmd.ExecuteReader())
                    {
                        while (rd.FieldCount > 0 && rd.Read())
                        {
                            var row = new object[rd.FieldCount];
                            rd.GetValues(row);
                            rows.Add(row);
                        }
                        affected = rd.RecordsAffected;
                    }
                }

                CheckAttention();
                if (cols.Length == 0)
                    Done(doneToken, (ushort)(MORE | (affected >= 0 ? COUNT : 0)), 0xC3, Math.Max(affected, 0));
                else if (cols.All(c => c.StartsWith("@")))
                    Assign(cols, rows, vars, ref ret);
                else
                {
                    WriteResult(cols, decl, rows);
                    Done(doneToken, MORE | COUNT, 0xC1, rows.Count);
                }
            }
        }

        // A statement whose columns are all named @Something sets those variables from its first row.
        void Assign(string[] cols, List<object[]> rows, Dictionary<string, object> vars, ref int ret)
        {
            // A procedure sets its return value through a column named @RETURN_VALUE and raises an
            // error through a column named @ERROR, numbered by @ERROR_NUMBER or else 50000, where
            // SQL Server uses RETURN and RAISERROR or THROW; an empty result leaves every variable
            // as it was.
            if (rows.Count == 0) return;
            string error = null; int number = 50000;
            for (int i = 0; i < cols.Length; i++)
            {
                object v = rows[0][i];
                bool nul = v == null || v is DBNull;
                if (cols[i].Equals("@RETURN_VALUE", StringComparison.OrdinalIgnoreCase)) ret = nul ? 0 : Convert.ToInt32(v, CultureInfo.InvariantCulture);
                else if (cols[i].Equals("@ERROR", StringComparison.OrdinalIgnoreCase)) { if (!nul) error = Convert.ToString(v, CultureInfo.InvariantCulture); }
                else if (cols[i].Equals("@ERROR_NUMBER", StringComparison.OrdinalIgnoreCase)) { if (!nul) number = Convert.ToInt32(v, CultureInfo.InvariantCulture); }
                else vars[Key(cols[i])] = v;
            }
            if (error != null) throw new SqlError(number, error);
        }

        void WriteResult(string[] cols, string[] decl, List<object[]> rows)
        {
            var types = new TypeInfo[cols.Length];
            for (int i = 0; i < cols.Length; i++) types[i] = ColumnType(decl[i], rows, i);
            long mark = outBuf.Length;
            try
            {
                w.Write((byte)0x81); w.Write((ushort)cols.Length);
                for (int i = 0; i < cols.Length; i++)
                {
                    if (y72) w.Write(0); else w.Write((ushort)0);
                    w.Write((ushort)0x0001); // nullable
                    types[i].Write(w);
                    BVarChar(w, cols[i]);
                }
                foreach (object[] row in rows)
                {
                    w.Write((byte)0xD1);
                    for (int i = 0; i < cols.Length; i++) types[i].WriteValue(w, row[i]);
                }
            }
            catch (Exception e) when (e is FormatException || e is InvalidCastException || e is OverflowException)
            {
                outBuf.SetLength(mark);
                throw new SqlError(245, "Conversion failed in a result column: " + e.Message);
            }
        }

        // The result column's SQL Server type: from the declared column type, else from the values.
        static TypeInfo ColumnType(string decl, List<object[]> rows, int i)
        {
            string d = decl.ToUpperInvariant();
            var vals = rows.Select(r => r[i]).Where(v => v != null && !(v is DBNull)).ToList();
            bool big = vals.Any(v => v is long l && (l > int.MaxValue || l < int.MinValue));
            var text = new TypeInfo(0xE7, vals.Any(v => Convert.ToString(v, CultureInfo.InvariantCulture).Length > 4000) ? 0xFFFF : 8000);
            var bin = new TypeInfo(0xA5, vals.Any(v => v is byte[] b && b.Length > 8000) ? 0xFFFF : 8000);
            var intType = new TypeInfo(0x26, big ? 8 : 4);
            var flt = new TypeInfo(0x6D, 8);
            if (d.Contains("UNIQUEIDENTIFIER") || d.Contains("GUID")) return new TypeInfo(0x24, 16);
            if (d.Contains("BIGINT")) return new TypeInfo(0x26, 8);
            if (d.Contains("BIT") || d.Contains("BOOL")) return new TypeInfo(0x68, 1);
            if (d.Contains("MONEY")) return new TypeInfo(0x6E, 8);
            if (d.Contains("DEC") || d.Contains("NUMERIC"))
            {
                Match m = PrecScale.Match(d);
                // A DECIMAL or NUMERIC declared without precision becomes decimal(19,4) here,
                // while SQL Server's default for it is decimal(18,0).
                if (!m.Success) return TypeInfo.Dec(0x6A, 19, 4);
                return TypeInfo.Dec(0x6A, byte.Parse(m.Groups[1].Value), m.Groups[2].Success ? byte.Parse(m.Groups[2].Value) : (byte)0);
            }
            if (d.Contains("DATE") || d.Contains("TIME")) return new TypeInfo(0x6F, 8);
            if (d.Contains("INT")) return intType;
            if (d.Contains("REAL") || d.Contains("FLOA") || d.Contains("DOUB")) return flt;
            if (d.Contains("CHAR") || d.Contains("TEXT") || d.Contains("CLOB") || d.Contains("XML")) return text;
            if (d.Contains("BLOB") || d.Contains("BINARY") || d.Contains("IMAGE")) return bin;
            if (vals.Count == 0) return text;
            if (vals.All(v => v is long)) return intType;
            if (vals.All(v => v is long || v is double)) return flt;
            if (vals.All(v => v is byte[])) return bin;
            return text;
        }

        // Parameter values as SQLite stores them: integers, reals, text (dates, GUIDs), blobs.
        static object ToSqlite(object v)
        {
            var inv = CultureInfo.InvariantCulture;
            switch (v)
            {
                case null: return DBNull.Value;
                case bool b: return b ? 1L : 0L;
                case byte _: case short _: case int _: return Convert.ToInt64(v);
                // Decimals are bound as doubles, so digits beyond a double's precision are lost,
                // which SQL Server's decimal type would keep.
                case decimal m: return (double)m;
                case DateTime dt: return dt.ToString("yyyy-MM-dd HH:mm:ss.FFF", inv);
                case DateTimeOffset o: return o.ToString("yyyy-MM-dd HH:mm:ss.FFFzzz", inv);
                case TimeSpan t: return t.ToString("c", inv);
                case Guid g: return g.ToString().ToUpperInvariant();
                default: return v;
            }
        }
    }
}
