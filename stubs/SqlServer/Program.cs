// Stand-in for Microsoft SQL Server: listens on 127.0.0.1:1433 (TDS 7.4) and hands every statement
// on to PostgreSQL. Usage: SqlServerStandIn [--port 1433] [--pg "Host=..."] [--db path/to/db]
using System.Net;
using System.Net.Sockets;
using Npgsql;
using SqlServerStandIn;

int port = 1433;
string pg = Environment.GetEnvironmentVariable("STANDIN_PG")
    ?? "Host=127.0.0.1;Port=5432;Username=telvizo;Password=telvizo;Database=telvizo;Maximum Pool Size=280;Include Error Detail=true";
string db = null;
for (int i = 0; i + 1 < args.Length; i += 2)
{
    if (args[i] == "--port") port = int.Parse(args[i + 1]);
    else if (args[i] == "--pg") pg = args[i + 1];
    else if (args[i] == "--db") db = args[i + 1];
}
if (db != null) CaseMap.Load(db);
var source = NpgsqlDataSource.Create(pg);
CaseMap.Source = source;
var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}, PostgreSQL: {new NpgsqlConnectionStringBuilder(pg) { Password = null }}");
while (true)
{
    var client = listener.AcceptTcpClient();
    client.NoDelay = true;
    new Thread(new Session(client, source).Run) { IsBackground = true }.Start();
}
