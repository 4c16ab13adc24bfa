// Stand-in for Microsoft SQL Server (a test double, not part of the product).
// Program.cs: command line, start-up scripts and the TCP listener.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text.RegularExpressions;
using System.Threading;

namespace SqlServerStandIn
{
    static class Program
    {
        static int Main(string[] args)
        {
            int port = 1433;
            string data = "sqldata";
            string user = Environment.GetEnvironmentVariable("SQLSERVER_USER") ?? "sa";
            string password = Environment.GetEnvironmentVariable("SQLSERVER_PASSWORD") ?? Environment.GetEnvironmentVariable("MSSQL_SA_PASSWORD");
            var inits = new List<string>();
            for (int i = 0; i < args.Length; i++)
            {
                string a = args[i], v = i + 1 < args.Length ? args[i + 1] : null;
                switch (a)
                {
                    case "--port": port = int.Parse(v); i++; break;
                    case "--data": data = v; i++; break;
                    case "--user": user = v; i++; break;
                    case "--password": password = v; i++; break;
                    case "--init": inits.Add(v); i++; break;
                    default:
                        Console.Error.WriteLine("usage: SqlServer [--port N] [--data DIR] [--user NAME] [--password PW] [--init FILE.sql]...");
                        return 2;
                }
            }
            if (string.IsNullOrEmpty(password))
            {
                Console.Error.WriteLine("a password is needed: --password PW (or SQLSERVER_PASSWORD)");
                return 2;
            }
            Server.Init(data, user, password);
            foreach (var f in inits) RunScript(f);

            // Listens only on the loopback address, so other machines cannot connect, whereas SQL
            // Server's TCP listener normally also accepts connections on the machine's other
            // addresses.
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine($"listening on 127.0.0.1:{port}");
            while (true)
            {
                var client = listener.AcceptTcpClient();
                new Thread(() => new TdsConnection(client).Run()) { IsBackground = true }.Start();
            }
        }

        // Runs a script in master, split into batches at lines that are just GO (as sqlcmd -i does).
        static void RunScript(string file)
        {
            var text = File.ReadAllText(file);
            // Only a bare GO (optionally followed by a semicolon) separates batches. A GO with a
            // repeat count, which sqlcmd accepts, stays inside the batch text here.
            var batches = Regex.Split(text, @"^[ \t]*GO[ \t]*;?[ \t]*\r?$", RegexOptions.Multiline | RegexOptions.IgnoreCase);
            using var session = new Session();
            foreach (var b in batches.Where(x => x.Trim().Length > 0))
                foreach (var e in session.ExecBatch(b).OfType<ErrorItem>())
                    Console.Error.WriteLine($"{file}: Msg {e.Number}: {e.Message}");
        }
    }
}
