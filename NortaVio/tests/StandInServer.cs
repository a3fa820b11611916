/*
 * Gives the tests a running server process, its connection string and a parameterised query
 * helper, and kills the process once the class's tests end.
 */
using System;
using System.Collections.Generic;
using System.Data.SqlClient;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;

/// <summary>
/// Starts the SQL Server stand-in (stubs/SqlServer) with the project's schema on a free port of
/// this machine, for all tests of a class.
/// </summary>
public sealed class StandInServer : IDisposable
{
    readonly Process server;
    public readonly SqlConnectionStringBuilder Connection;

    public StandInServer()
    {
        int port = FreePort();
        // The schema is taken from sql/NortaVio.sql, four directories above the test binaries.
        string schema = Path.GetFullPath(Path.Combine(AppContext.BaseDirectory, "..", "..", "..", "..", "sql", "NortaVio.sql"));
        server = Process.Start(new ProcessStartInfo("dotnet", $"\"{Path.Combine(AppContext.BaseDirectory, "SqlServer.dll")}\" {port} \"{schema}\"")
        {
            RedirectStandardOutput = true, RedirectStandardError = true, UseShellExecute = false
        });
        // Polls until the port accepts a connection, up to 200 tries 100 ms apart (about 20
        // seconds), and carries on after that either way.
        for (int i = 0; i < 200; i++)
        {
            try { using (new TcpClient("127.0.0.1", port)) break; }
            catch (SocketException) { Thread.Sleep(100); }
        }
        Connection = NortaVioExample.ConnectionString("127.0.0.1," + port);
    }

    public static int FreePort()
    {
        // Port 0 lets the system pick an unused port. The listener is stopped so the port is free
        // again when it is returned.
        var listener = new TcpListener(IPAddress.Loopback, 0);
        listener.Start();
        int port = ((IPEndPoint)listener.LocalEndpoint).Port;
        listener.Stop();
        return port;
    }

    /// <summary>The rows a query gives, with its parameters named @p0, @p1 ...</summary>
    public List<object[]> Query(string sql, params object[] values)
    {
        using var conn = new SqlConnection(Connection.ConnectionString);
        conn.Open();
        var cmd = new SqlCommand(sql, conn);
        for (int i = 0; i < values.Length; i++) cmd.Parameters.AddWithValue("@p" + i, values[i]);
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

    public void Dispose()
    {
        // No database file is passed to the process, so killing it discards all the data the tests
        // wrote.
        server.Kill();
        server.WaitForExit();
    }
}
