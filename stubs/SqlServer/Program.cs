// Stand-in for the company's SQL Server, which no registry serves: a small TDS server on 127.0.0.1 that takes the
// program's T-SQL, maps it onto SQLite (TSql.cs) and runs it on a database file. It is not the real server.
// Usage: dotnet SqlServer.dll <port> <database file>
using System.Net;
using System.Net.Sockets;

namespace SqlServerStandIn;

public static class Program
{
    public static void Main(string[] args)
    {
        var database = new Database(args[1]);
        var listener = new TcpListener(IPAddress.Loopback, int.Parse(args[0]));
        listener.Start();
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{args[0]}, database {args[1]}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            new Thread(() => new TdsSession(client, database).Run()) { IsBackground = true }.Start();
        }
    }
}
