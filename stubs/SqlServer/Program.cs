// Stands in for SQL Server: starts the TDS listener and builds the SQLite database it serves.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;
using Microsoft.Data.Sqlite;

namespace SqlServerStandin
{
    class Options
    {
        public int Port = 1433;
        public string Schema, Data, Procs = "procs", Db = "riaa.db", User, Password;
    }

    static class Program
    {
        public static Options Opt = new Options();

        static int Main(string[] args)
        {
            for (int i = 0; i + 1 < args.Length; i += 2)
            {
                string v = args[i + 1];
                switch (args[i].TrimStart('-').ToLowerInvariant())
                {
                    case "port": Opt.Port = int.Parse(v); break;
                    case "schema": Opt.Schema = v; break;
                    case "data": Opt.Data = v; break;
                    case "procs": Opt.Procs = v; break;
                    case "db": Opt.Db = v; break;
                    case "user": Opt.User = v; break;
                    case "password": Opt.Password = v; break;
                    default: Console.Error.WriteLine("unknown option " + args[i]); return 2;
                }
            }
            SQLitePCL.Batteries_V2.Init();

            // The database file is made on the first start, from the schema and then the sample
            // data; later starts serve the file as they find it.
            bool bFirstStart = !File.Exists(Opt.Db);
            using (var db = Open())
            {
                using (var cmd = db.CreateCommand()) { cmd.CommandText = "PRAGMA journal_mode=WAL"; cmd.ExecuteNonQuery(); }
                foreach (string f in new[] { Opt.Schema, Opt.Data })
                {
                    if (!bFirstStart || string.IsNullOrEmpty(f)) continue;
                    using (var cmd = db.CreateCommand())
                    {
                        cmd.CommandText = File.ReadAllText(f);
                        cmd.ExecuteNonQuery();
                    }
                    Console.WriteLine("loaded " + f);
                }
            }

            var listener = new TcpListener(IPAddress.Loopback, Opt.Port);
            listener.Start();
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" + Opt.Port + ", procedures in " + Path.GetFullPath(Opt.Procs));
            // Session ids count up from 51 and are never reused, while SQL Server reuses the ids
            // of closed sessions.
            int spid = 50;
            while (true)
            {
                TcpClient client = listener.AcceptTcpClient();
                var session = new Session(client, ++spid);
                new Thread(session.Run) { IsBackground = true }.Start();
            }
        }

        public static SqliteConnection Open()
        {
            var db = new SqliteConnection("Data Source=" + Opt.Db);
            db.Open();
            using (var cmd = db.CreateCommand()) { cmd.CommandText = "PRAGMA busy_timeout=30000; PRAGMA foreign_keys=ON"; cmd.ExecuteNonQuery(); }
            return db;
        }
    }
}
