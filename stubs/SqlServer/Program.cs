// Stand-in for Microsoft SQL Server: listens on loopback and serves each TDS connection on its own thread.
// Usage: SqlServer --port N --data DIR --schema NAME=PATH [--schema NAME=PATH ...]
using System.Net;
using System.Net.Sockets;
using SqlServer;

int port = 1433;
for (int i = 0; i + 1 < args.Length; i += 2)
{
    switch (args[i])
    {
        case "--port": port = int.Parse(args[i + 1]); break;
        case "--data": Session.DataDir = Path.GetFullPath(args[i + 1]); break;
        case "--schema":
            var kv = args[i + 1].Split('=', 2);
            Session.Schemas[kv[0]] = Path.GetFullPath(kv[1]);
            break;
        default: Console.Error.WriteLine($"unknown argument {args[i]}"); return 2;
    }
}
Session.DataDir ??= Path.GetFullPath("data");
Directory.CreateDirectory(Session.DataDir);
var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine($"SqlServer stand-in listening on 127.0.0.1:{port}, data in {Session.DataDir}");
while (true)
{
    var client = listener.AcceptTcpClient();
    client.NoDelay = true;
    new Thread(() => new Conn(client).Run()) { IsBackground = true }.Start();
}
