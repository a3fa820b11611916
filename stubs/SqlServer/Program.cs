// Stand-in for Microsoft SQL Server, for NortaVio's DbHelper: SQL Server does not run on this
// machine. A small TDS server on 127.0.0.1 that speaks the part of the protocol System.Data.SqlClient
// uses (pre-login without encryption, login, SQL batches, RPC calls of sp_executesql and stored
// procedures, SqlBulkCopy) and keeps its data in SQLite. On an empty database it first runs the
// schema file it is given.
//
// Usage: SqlServer <port> <schema.sql> [database file; default: in memory]
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    static class Program
    {
        static int Main(string[] args)
        {
            if (args.Length < 2)
            {
                Console.Error.WriteLine("usage: SqlServer <port> <schema.sql> [database file]");
                return 2;
            }
            int port = int.Parse(args[0]);
            string file = args.Length > 2 ? Path.GetFullPath(args[2]) : ":memory:";
            var connection = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = file }.ToString());
            connection.Open();
            var engine = new TSqlEngine(connection, file);
            if (engine.IsEmpty) engine.RunScript(File.ReadAllText(args[1]));

            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:{0}, data in {1}", port, file);
            while (true)
            {
                var client = listener.AcceptTcpClient();
                new Thread(() => new Session(client, engine).Run()) { IsBackground = true }.Start();
            }
        }
    }

    /// <summary>One client connection.</summary>
    sealed class Session
    {
        const byte PreLogin = 0x12, Login7 = 0x10, SqlBatch = 0x01, Rpc = 0x03, BulkLoad = 0x07, Attention = 0x06, Reply = 0x04;
        readonly TcpClient client;
        readonly TdsConnection tds;
        readonly TSqlEngine engine;
        readonly TSqlEngine.Session state = new TSqlEngine.Session();

        public Session(TcpClient tcpClient, TSqlEngine sqlEngine)
        {
            client = tcpClient;
            tds = new TdsConnection(client.GetStream());
            engine = sqlEngine;
        }

        public void Run()
        {
            try
            {
                for (var message = tds.Read(); message != null; message = tds.Read())
                {
                    var (type, payload) = message.Value;
                    switch (type)
                    {
                        case PreLogin: tds.Write(Reply, PreLoginResponse()); break;
                        case Login7: tds.Write(Reply, LoginResponse()); break;
                        case SqlBatch: tds.Write(Reply, Batch(payload)); break;
                        case Rpc: tds.Write(Reply, RpcCall(payload)); break;
                        case BulkLoad: tds.Write(Reply, Bulk(payload)); break;
                        case Attention:
                            var done = new TokenWriter();
                            done.Done(0xFD, 0x0020, 0);
                            tds.Write(Reply, done.ToArray());
                            break;
                    }
                }
            }
            catch (IOException) { }
            catch (SocketException) { }
            finally { client.Close(); }
        }

        /// <summary>VERSION, ENCRYPTION (not supported, so nothing is encrypted), INSTOPT, THREADID, MARS.</summary>
        static byte[] PreLoginResponse()
        {
            // ENCRYPTION is answered as not supported, so the session stays unencrypted, whereas
            // SQL Server can negotiate TLS at this step.
            var options = new (byte token, byte[] data)[]
            {
                (0x00, new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }),
                (0x01, new byte[] { 0x02 }),
                (0x02, new byte[] { 0x00 }),
                (0x03, new byte[0]),
                (0x04, new byte[] { 0x00 }),
            };
            var ms = new MemoryStream();
            int offset = options.Length * 5 + 1;
            foreach (var (token, data) in options)
            {
                ms.WriteByte(token);
                ms.WriteByte((byte)(offset >> 8)); ms.WriteByte((byte)offset);
                ms.WriteByte((byte)(data.Length >> 8)); ms.WriteByte((byte)data.Length);
                offset += data.Length;
            }
            ms.WriteByte(0xFF);
            foreach (var (_, data) in options) ms.Write(data);
            return ms.ToArray();
        }

        /// <summary>
        /// Every login is accepted without reading the login packet, so user and password are never
        /// checked and the database is always NortaVio. SQL Server checks the credentials and
        /// switches to the requested database, or fails the login.
        /// </summary>
        static byte[] LoginResponse()
        {
            var w = new TokenWriter();
            w.EnvChange(1, "NortaVio", "master");
            w.EnvChangeCollation();
            w.EnvChange(4, TdsConnection.PacketSize.ToString(), TdsConnection.PacketSize.ToString());
            w.LoginAck();
            w.Done(0xFD, 0, 0);
            return w.ToArray();
        }

        byte[] Batch(byte[] payload)
        {
            var r = new TdsReader(payload);
            r.SkipAllHeaders();
            string sql = Encoding.Unicode.GetString(payload, r.Position, payload.Length - r.Position);
            var w = new TokenWriter();
            Run(w, 0xFD, () => engine.Execute(sql, new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase), result => Emit(w, 0xFD, result)));
            w.Done(0xFD, 0, 0);
            return w.ToArray();
        }

        /// <summary>sp_executesql (statement, declarations, then the parameters) or a stored procedure by name.</summary>
        byte[] RpcCall(byte[] payload)
        {
            var r = new TdsReader(payload);
            r.SkipAllHeaders();
            int nameLength = r.UShort();
            string name = nameLength == 0xFFFF ? "#" + r.UShort() : r.Chars(nameLength);
            r.UShort(); // option flags
            var parameters = new List<(string name, object value)>();
            while (!r.AtEnd && r.Position < payload.Length)
            {
                string pname = r.Chars(r.Byte());
                // Parameter status flags are read and dropped, so output parameters never get
                // values back. SQL Server returns them after the call.
                r.Byte(); // status flags
                var type = r.ReadTypeInfo();
                parameters.Add((pname, r.ReadValue(type)));
            }
            var w = new TokenWriter();
            Run(w, 0xFF, () =>
            {
                // Any procedure other than sp_executesql is called by name alone, without its
                // parameters, whereas SQL Server binds them.
                if (name == "#10" || name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
                {
                    var variables = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                    for (int i = 2; i < parameters.Count; i++) variables[parameters[i].name] = parameters[i].value;
                    engine.Execute((string)parameters[0].value, variables, result => Emit(w, 0xFF, result));
                }
                else engine.CallProcedure(name, result => Emit(w, 0xFF, result));
            });
            w.ReturnStatus(0);
            w.Done(0xFE, 0, 0);
            return w.ToArray();
        }

        /// <summary>The rows SqlBulkCopy sends after "insert bulk": COLMETADATA, ROW tokens, DONE.</summary>
        byte[] Bulk(byte[] payload)
        {
            var w = new TokenWriter();
            Run(w, 0xFD, () =>
            {
                var r = new TdsReader(payload);
                var columns = new List<string>();
                var types = new List<TdsReader.TypeInfo>();
                var rows = new List<object[]>();
                while (!r.AtEnd)
                {
                    byte token = r.Byte();
                    if (token == 0x81)
                    {
                        int count = r.UShort();
                        for (int i = 0; i < count; i++)
                        {
                            r.Int(); r.UShort();
                            types.Add(r.ReadTypeInfo());
                            columns.Add(r.Chars(r.Byte()));
                        }
                    }
                    else if (token == 0xD1)
                    {
                        var row = new object[types.Count];
                        for (int i = 0; i < row.Length; i++) row[i] = r.ReadValue(types[i]);
                        rows.Add(row);
                    }
                    else break; // DONE
                }
                lock (engine.Lock)
                {
                    engine.Current = state;
                    long n = engine.BulkInsert(columns, rows);
                    w.Done(0xFD, 0x0010, n);
                }
            });
            return w.ToArray();
        }

        /// <summary>Runs under the engine's lock; an error ends the request with an ERROR token.</summary>
        void Run(TokenWriter w, byte doneToken, Action action)
        {
            try
            {
                // All connections share one lock around the engine, so requests from different
                // clients run one at a time. SQL Server runs sessions concurrently.
                lock (engine.Lock)
                {
                    engine.Current = state;
                    action();
                }
            }
            catch (SqlError e)
            {
                w.Error(e.Number, e.Message);
                w.Done(doneToken, 0x0002 | 0x0001, 0);
            }
        }

        void Emit(TokenWriter w, byte doneToken, StatementResult result)
        {
            if (result.Columns != null)
            {
                w.ColMetadata(result.Columns);
                foreach (var row in result.Rows) w.Row(result.Columns, row);
            }
            w.Done(doneToken, (ushort)(0x0001 | (result.HasCount ? 0x0010 : 0)), result.RowCount);
        }
    }
}
