// Stands in for SQL Server: one client connection speaking TDS 7.x (pre-login, login, SQL batch,
// RPC, transaction manager requests, attention).
using System;
using System.Collections.Generic;
using System.IO;
using System.Net.Sockets;
using System.Text;
using Microsoft.Data.Sqlite;

namespace SqlServerStandin
{
    class SqlError : Exception
    {
        public int Number; public byte Class;
        public SqlError(int number, string message, byte cls = 16) : base(message) { Number = number; Class = cls; }
    }

    class Attention : Exception { }

    partial class Session
    {
        const byte DONE = 0xFD, DONEPROC = 0xFE, DONEINPROC = 0xFF;
        const ushort MORE = 0x1, ERR = 0x2, COUNT = 0x10, ATTN = 0x20;

        readonly TcpClient client; readonly Stream net; readonly int spid;
        int packetSize = 4096; byte packetId;
        bool y72 = true; // TDS 7.2 or newer: ALL_HEADERS, 8-byte row counts, 4-byte user types
        SqliteConnection db;
        long tranId, lastTranId;
        MemoryStream outBuf = new MemoryStream();
        BinaryWriter w;
        string procName = "";

        public Session(TcpClient c, int spid)
        {
            client = c; net = c.GetStream(); this.spid = spid;
            w = new BinaryWriter(outBuf, Encoding.Unicode);
        }

        public void Run()
        {
            try
            {
                while (true)
                {
                    byte type; bool reset;
                    byte[] msg = ReadMessage(out type, out reset);
                    if (msg == null) break;
                    outBuf.SetLength(0);
                    // A reset only rolls back an open transaction; SQL Server's connection reset
                    // also clears other session state such as temporary tables and SET options.
                    if (reset && tranId != 0) { tranId = 0; if (SQLitePCL.raw.sqlite3_get_autocommit(db.Handle) == 0) Sql("ROLLBACK"); }
                    bool close = false;
                    try
                    {
                        switch (type)
                        {
                            case 0x12: PreLogin(); break;
                            case 0x10: close = !Login(msg); break;
                            case 0x01: Batch(msg); break;
                            case 0x03: Rpc(msg); break;
                            case 0x0E: TransactionRequest(msg); break;
                            case 0x06: Done(DONE, ATTN, 0, 0); break;
                            default: throw new SqlError(0, "Unsupported TDS message type " + type);
                        }
                    }
                    catch (Attention)
                    {
                        outBuf.SetLength(0);
                        Done(DONE, ATTN, 0, 0);
                    }
                    catch (Exception e)
                    {
                        Console.Error.WriteLine("spid " + spid + ": " + e.Message);
                        outBuf.SetLength(0);
                        Error(e);
                        Done(DONE, ERR, 0, 0);
                    }
                    Send();
                    if (close) break;
                }
            }
            catch (Exception e) when (e is IOException || e is SocketException || e is ObjectDisposedException) { }
            finally
            {
                try { if (tranId != 0) Sql("ROLLBACK"); } catch { }
                db?.Dispose();
                client.Close();
            }
        }

        // ---- packets ----
        void ReadFull(byte[] b, int n)
        {
            for (int got = 0; got < n;)
            {
                int k = net.Read(b, got, n - got);
                if (k <= 0) throw new IOException("closed");
                got += k;
            }
        }

        byte[] ReadMessage(out byte type, out bool reset)
        {
            var ms = new MemoryStream(); var h = new byte[8];
            type = 0; reset = false;
            while (true)
            {
                try { ReadFull(h, 8); } catch (IOException) { return null; }
                if (ms.Length == 0) { type = h[0]; reset = (h[1] & 0x08) != 0; }
                int len = h[2] << 8 | h[3];
                var body = new byte[len - 8];
                ReadFull(body, body.Length);
                ms.Write(body, 0, body.Length);
                if ((h[1] & 0x01) != 0) return ms.ToArray();
            }
        }

        // Between statements: a client that sent ATTENTION gets no more results.
        void CheckAttention()
        {
            // Attention is noticed only here, between statements, so a long statement runs to its
            // end; any other message read here instead of an attention is dropped.
            if (!((NetworkStream)net).DataAvailable) return;
            byte type; bool reset;
            if (ReadMessage(out type, out reset) != null && type == 0x06) throw new Attention();
        }

        void Send()
        {
            byte[] data = outBuf.ToArray();
            if (data.Length == 0) return;
            int chunk = packetSize - 8, off = 0;
            do
            {
                int n = Math.Min(chunk, data.Length - off);
                bool last = off + n >= data.Length;
                var p = new byte[n + 8];
                p[0] = 0x04; p[1] = (byte)(last ? 1 : 0);
                p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8);
                p[4] = (byte)(spid >> 8); p[5] = (byte)spid; p[6] = ++packetId;
                Buffer.BlockCopy(data, off, p, 8, n);
                net.Write(p, 0, p.Length);
                off += n;
            } while (off < data.Length);
            net.Flush();
        }

        // ---- tokens ----
        void BVarChar(BinaryWriter b, string s) { s = s ?? ""; b.Write((byte)s.Length); b.Write(Encoding.Unicode.GetBytes(s)); }
        void UsVarChar(BinaryWriter b, string s) { s = s ?? ""; b.Write((ushort)s.Length); b.Write(Encoding.Unicode.GetBytes(s)); }

        void Token(byte token, Action<BinaryWriter> body)
        {
            var ms = new MemoryStream(); var b = new BinaryWriter(ms);
            body(b); b.Flush();
            w.Write(token); w.Write((ushort)ms.Length); w.Write(ms.ToArray());
        }

        void EnvChange(byte type, byte[] newVal, byte[] oldVal) =>
            Token(0xE3, b => { b.Write(type); b.Write((byte)newVal.Length); b.Write(newVal); b.Write((byte)oldVal.Length); b.Write(oldVal); });

        void EnvChange(byte type, string newVal, string oldVal) =>
            Token(0xE3, b => { b.Write(type); BVarChar(b, newVal); BVarChar(b, oldVal); });

        void Done(byte token, ushort status, ushort curCmd, long count)
        {
            w.Write(token); w.Write(status); w.Write(curCmd);
            if (y72) w.Write(count); else w.Write((int)count);
        }

        void Error(Exception e)
        {
            var se = e as SqlError;
            int number = se?.Number ?? 50000; byte cls = se?.Class ?? 16;
            Token(0xAA, b =>
            {
                b.Write(number); b.Write((byte)1); b.Write(cls);
                UsVarChar(b, e.Message); BVarChar(b, "SqlServerStandin"); BVarChar(b, procName);
                if (y72) b.Write(1); else b.Write((ushort)1);
            });
        }

        // ---- messages ----
        void PreLogin()
        {
            // options: VERSION, ENCRYPTION (NOT_SUP), INSTOPT, THREADID, MARS
            byte[][] vals = { new byte[] { 11, 0, 0x08, 0x00, 0, 0 }, new byte[] { 2 }, new byte[] { 0 }, new byte[4], new byte[] { 0 } };
            int off = vals.Length * 5 + 1;
            for (int i = 0; i < vals.Length; i++)
            {
                w.Write((byte)i); w.Write((byte)(off >> 8)); w.Write((byte)off);
                w.Write((byte)0); w.Write((byte)vals[i].Length);
                off += vals[i].Length;
            }
            w.Write((byte)0xFF);
            foreach (var v in vals) w.Write(v);
        }

        bool Login(byte[] d)
        {
            var r = new Reader(d);
            uint version = BitConverter.ToUInt32(d, 4);
            int reqPacket = BitConverter.ToInt32(d, 8);
            y72 = (version >> 24) >= 0x72 || (version >> 24) < 0x70;
            Func<int, string> str = o => Encoding.Unicode.GetString(d, BitConverter.ToUInt16(d, o), BitConverter.ToUInt16(d, o + 2) * 2);
            string user = str(40), appName = str(48), database = str(68);
            var pw = new byte[BitConverter.ToUInt16(d, 46) * 2];
            for (int i = 0; i < pw.Length; i++)
            {
                int x = d[BitConverter.ToUInt16(d, 44) + i] ^ 0xA5;
                pw[i] = (byte)((x << 4 | x >> 4) & 0xFF);
            }
            string password = Encoding.Unicode.GetString(pw);
            var o = Program.Opt;
            // With no user or password given on the command line, any credentials are accepted.
            if ((o.User != null && !string.Equals(o.User, user, StringComparison.OrdinalIgnoreCase)) || (o.Password != null && o.Password != password))
            {
                Error(new SqlError(18456, "Login failed for user '" + user + "'.", 14));
                Done(DONE, ERR, 0, 0);
                return false;
            }
            db = Program.Open();
            db.CreateFunction("APP_NAME", () => appName);
            // Any database name is accepted and every one is served from the same SQLite file; SQL
            // Server refuses a database that does not exist.
            if (database.Length == 0) database = "master";
            EnvChange(1, database, "master");
            EnvChange(7, TypeInfo.Collation, new byte[0]);
            Token(0xAD, b =>
            {
                b.Write((byte)1);
                b.Write((byte)(version >> 24)); b.Write((byte)(version >> 16)); b.Write((byte)(version >> 8)); b.Write((byte)version);
                BVarChar(b, "Microsoft SQL Server");
                b.Write(new byte[] { 11, 0, 0x08, 0x00 });
            });
            int size = reqPacket < 512 ? 4096 : Math.Min(reqPacket, 32767);
            EnvChange(4, size.ToString(), "4096");
            Done(DONE, 0, 0, 0);
            Send();
            outBuf.SetLength(0);
            packetSize = size;
            Console.WriteLine("spid " + spid + ": login " + user + " database " + database);
            return true;
        }

        void SkipAllHeaders(Reader r) { if (y72) r.P += BitConverter.ToInt32(r.D, r.P); }

        void Batch(byte[] d)
        {
            var r = new Reader(d); SkipAllHeaders(r);
            string sql = r.Ucs((d.Length - r.P) / 2);
            procName = "";
            try
            {
                int ret = 0;
                Execute(sql, new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase), DONE, ref ret);
                Done(DONE, 0, 0, 0);
            }
            catch (Exception e) when (e is SqlError || e is SqliteException)
            {
                Console.Error.WriteLine("spid " + spid + ": batch: " + e.Message);
                Error(e); Done(DONE, ERR, 0, 0);
            }
        }

        class Param { public string Name; public bool Output; public TypeInfo Type; public object Value; }

        void Rpc(byte[] d)
        {
            var r = new Reader(d); SkipAllHeaders(r);
            while (r.More)
            {
                ushort nl = r.U16(); int procId = 0; string name;
                if (nl == 0xFFFF) { procId = r.U16(); name = "sp_" + procId; } else name = r.Ucs(nl);
                r.U16(); // option flags
                var ps = new List<Param>();
                while (r.More && r.D[r.P] != 0xFF && r.D[r.P] != 0x80 && r.D[r.P] != 0xFE)
                {
                    var p = new Param { Name = r.BVarChar() };
                    byte status = r.U8();
                    p.Output = (status & 1) != 0;
                    p.Type = TypeInfo.Read(r);
                    p.Value = p.Type.ReadValue(r);
                    if ((status & 2) != 0) p.Value = DBNull.Value;
                    ps.Add(p);
                }
                if (r.More) r.P++;
                RunProc(name, procId, ps, r.More);
            }
        }

        void RunProc(string name, int procId, List<Param> ps, bool more)
        {
            procName = name;
            var vars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            string sql; int first = 0; long mark = -1;
            try
            {
                if (procId == 10 || name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
                {
                    sql = Convert.ToString(ps[0].Value); first = Math.Min(2, ps.Count);
                }
                else if (procId != 0) throw new SqlError(2812, "Could not find stored procedure with id " + procId + ".");
                else sql = File.ReadAllText(ProcFile(name));
                for (int i = first; i < ps.Count; i++) vars[Key(ps[i].Name)] = ps[i].Value;
                int ret = 0;
                Execute(sql, vars, DONEINPROC, ref ret);
                mark = outBuf.Length;
                w.Write((byte)0x79); w.Write(ret);
                for (int i = first; i < ps.Count; i++)
                {
                    if (!ps[i].Output) continue;
                    TypeInfo ti = ps[i].Type.Nullable();
                    w.Write((byte)0xAC); w.Write((ushort)i); BVarChar(w, ps[i].Name); w.Write((byte)1);
                    if (y72) w.Write(0); else w.Write((ushort)0);
                    w.Write((ushort)0x0001);
                    ti.Write(w);
                    ti.WriteValue(w, vars[Key(ps[i].Name)]);
                }
                Done(DONEPROC, (ushort)(more ? MORE : 0), 0, 0);
            }
            catch (Exception e) when (e is SqlError || e is SqliteException || e is IOException || e is FormatException || e is InvalidCastException || e is OverflowException)
            {
                Console.Error.WriteLine("spid " + spid + ": " + name + ": " + e.Message);
                if (mark >= 0) outBuf.SetLength(mark);
                Error(e);
                Done(DONEPROC, (ushort)(ERR | (more ? MORE : 0)), 0, 0);
            }
        }

        static string Key(string name) => "@" + name.TrimStart('@', ':', '$');

        /// <summary>
        /// Procedures are .sql files in the procs folder matched by name without case; only a dbo.
        /// prefix is stripped, so another schema or a database-qualified name is not found.
        /// </summary>
        static string ProcFile(string name)
        {
            name = name.Replace("[", "").Replace("]", "");
            foreach (string n in new[] { name, name.StartsWith("dbo.", StringComparison.OrdinalIgnoreCase) ? name.Substring(4) : null })
            {
                if (n == null || !Directory.Exists(Program.Opt.Procs)) continue;
                foreach (string f in Directory.GetFiles(Program.Opt.Procs, "*.sql"))
                    if (string.Equals(Path.GetFileNameWithoutExtension(f), n, StringComparison.OrdinalIgnoreCase)) return f;
            }
            throw new SqlError(2812, "Could not find stored procedure '" + name + "'.");
        }

        void TransactionRequest(byte[] d)
        {
            var r = new Reader(d); SkipAllHeaders(r);
            ushort req = r.U16();
            procName = "";
            try
            {
                switch (req)
                {
                    case 5: // TM_BEGIN_XACT: READ UNCOMMITTED reads without taking the write lock
                        // Every other isolation level takes SQLite's write lock at the start, so
                        // two such transactions on different connections run one after the other.
                        BeginTran(r.U8() == 1 ? "BEGIN" : "BEGIN IMMEDIATE");
                        break;
                    case 7: // TM_COMMIT_XACT
                    case 8: // TM_ROLLBACK_XACT
                        {
                            string name = r.BVarChar();
                            byte flags = r.More ? r.U8() : (byte)0;
                            if (req == 8 && name.Length > 0 && tranId != 0) { Sql("ROLLBACK TO \"" + name.Replace("\"", "\"\"") + "\""); break; }
                            EndTran(req == 7 ? "COMMIT" : "ROLLBACK", (byte)(req == 7 ? 9 : 10));
                            if ((flags & 1) != 0) BeginTran("BEGIN IMMEDIATE");
                            break;
                        }
                    case 9: // TM_SAVE_XACT
                        Sql("SAVEPOINT \"" + r.BVarChar().Replace("\"", "\"\"") + "\"");
                        break;
                    default:
                        throw new SqlError(0, "Transaction request " + req + " is not supported");
                }
                Done(DONE, 0, 0, 0);
            }
            catch (Exception e) when (e is SqlError || e is SqliteException)
            {
                Error(e); Done(DONE, ERR, 0, 0);
            }
        }

        void BeginTran(string sql)
        {
            if (tranId != 0) throw new SqlError(0, "A transaction is already open on this connection.");
            Sql(sql);
            tranId = ++lastTranId;
            EnvChange(8, BitConverter.GetBytes(tranId), new byte[0]);
        }

        void EndTran(string sql, byte envType)
        {
            if (tranId == 0) throw new SqlError(3902, "The " + sql + " TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            long old = tranId;
            tranId = 0;
            if (SQLitePCL.raw.sqlite3_get_autocommit(db.Handle) == 0) Sql(sql);
            EnvChange(envType, new byte[0], BitConverter.GetBytes(old));
        }

        void Sql(string sql)
        {
            using (var cmd = db.CreateCommand()) { cmd.CommandText = sql; cmd.ExecuteNonQuery(); }
        }
    }
}
