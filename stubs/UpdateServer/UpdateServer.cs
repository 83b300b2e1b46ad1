// Update-server stand-in for ValteNor's update check (mdlCheckForUpdates, FrmCheckforUpdates),
// whose server is not to be had here. It is reached as an HTTP proxy: start it, then point the
// programs' unchanged addresses at it with http_proxy=http://127.0.0.1:PORT.
//   mono UpdateServer.exe PORT CHANGELOG
// A request for a .php script answers "Kein Update vorhanden" unless the change log names a
// version (V:nnnn) above the query's prgversion; any other request gets the change log itself.
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;

static class UpdateServer
{
    static void Main(string[] args)
    {
        var listener = new TcpListener(IPAddress.Loopback, int.Parse(args[0]));
        listener.Start();
        Console.WriteLine("Update-Server auf 127.0.0.1:" + args[0] + " mit " + args[1]);
        while (true)
        {
            using (var client = listener.AcceptTcpClient())
            using (var stream = client.GetStream())
            {
                var request = new StreamReader(stream, Encoding.ASCII).ReadLine();
                if (request == null) continue;      // a connection that asked nothing
                var body = Encoding.UTF8.GetBytes(Answer(request.Split(' ').ElementAtOrDefault(1) ?? "", File.ReadAllText(args[1])));
                var head = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK\r\nContent-Type: text/plain; charset=utf-8\r\nContent-Length: " + body.Length + "\r\nConnection: close\r\n\r\n");
                stream.Write(head, 0, head.Length);
                stream.Write(body, 0, body.Length);
            }
        }
    }

    static string Answer(string url, string changeLog)
    {
        var path = url.Split('?')[0];
        if (!path.EndsWith(".php", StringComparison.OrdinalIgnoreCase)) return changeLog;
        var asked = Regex.Match(url, @"[?&]prgversion=(\d+)");
        var current = asked.Success ? int.Parse(asked.Groups[1].Value) : 0;
        var newest = Regex.Matches(changeLog, @"V:(\d+)").Cast<Match>().Select(m => int.Parse(m.Groups[1].Value)).DefaultIfEmpty(0).Max();
        return newest > current ? "Update vorhanden: V:" + newest : "Kein Update vorhanden";
    }
}
