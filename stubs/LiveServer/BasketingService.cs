// Stands in for the live basketing web service (GET .../api/calculators/v2/?token=..&format=winspeed
// &date_from=yyyy-MM-dd&date_to=yyyy-MM-dd&loft_id=..), which Form1.Do_WebRequestBasketing calls.
// It listens on http://127.0.0.1:<port>/ and answers from basketing files in a folder:
//   <folder>/<loft_id>/token               the loft's token (first line)
//   <folder>/<loft_id>/<yyyy-MM-dd>*.txt   basketing files, dated by the start of their name
// A good request gets {"error":0,"files":[{"name":..,"content":..},..]} with the files dated from
// date_from to date_to (no "files" when none is); a bad one gets {"error":N,"message":..}, so the
// answer's tenth character is "0" only when it holds data.
// Run: mono LiveServer.exe <port> <folder>
using System;
using System.Collections.Generic;
using System.Collections.Specialized;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Net;
using System.Text;
using System.Threading;
using System.Web.Script.Serialization;

namespace LiveServer
{
    public sealed class BasketingService : IDisposable
    {
        private readonly HttpListener listener = new HttpListener();
        private readonly string folder;

        public BasketingService(int port, string folder)
        {
            this.folder = folder;
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            listener.BeginGetContext(OnRequest, null);
        }

        public static void Main(string[] args)
        {
            if (args.Length != 2)
            {
                Console.Error.WriteLine("usage: mono LiveServer.exe <port> <folder>");
                Environment.Exit(2);
            }
            new BasketingService(int.Parse(args[0]), args[1]);
            Console.WriteLine("Serving basketing files of " + args[1] + " on http://127.0.0.1:" + args[0] + "/");
            Thread.Sleep(Timeout.Infinite);
        }

        private void OnRequest(IAsyncResult result)
        {
            HttpListenerContext context;
            try
            {
                context = listener.EndGetContext(result);
            }
            catch (Exception ex) when (ex is ObjectDisposedException || ex is HttpListenerException)
            {
                return; // stopped
            }
            listener.BeginGetContext(OnRequest, null);
            byte[] body = Encoding.UTF8.GetBytes(Answer(context.Request.Url.AbsolutePath, context.Request.QueryString));
            context.Response.ContentType = "application/json; charset=utf-8";
            context.Response.ContentLength64 = body.Length;
            context.Response.OutputStream.Write(body, 0, body.Length);
            context.Response.Close();
        }

        private string Answer(string path, NameValueCollection query)
        {
            if (path.TrimEnd('/') != "/api/calculators/v2") return Error(4, "Unknown request " + path);
            string loft = query["loft_id"] ?? "";
            string loftFolder = Path.Combine(folder, loft);
            if (loft == "" || loft.IndexOfAny(new[] { '/', '\\', '.' }) >= 0 || !Directory.Exists(loftFolder))
                return Error(2, "Unknown loft " + loft);
            string tokenFile = Path.Combine(loftFolder, "token");
            if (!File.Exists(tokenFile) || File.ReadLines(tokenFile).FirstOrDefault()?.Trim() != query["token"])
                return Error(1, "Invalid token");
            if (!IsDate(query["date_from"]) || !IsDate(query["date_to"]))
                return Error(3, "date_from and date_to must be yyyy-MM-dd");

            var files = Directory.GetFiles(loftFolder, "*.txt").Select(Path.GetFileName).OrderBy(name => name, StringComparer.Ordinal)
                .Where(name => name.Length >= 10 && IsDate(name.Substring(0, 10))
                               && string.CompareOrdinal(name.Substring(0, 10), query["date_from"]) >= 0
                               && string.CompareOrdinal(name.Substring(0, 10), query["date_to"]) <= 0)
                .Select(name => new Dictionary<string, object> { { "name", name }, { "content", File.ReadAllText(Path.Combine(loftFolder, name)) } })
                .ToList();
            var answer = new Dictionary<string, object> { { "error", 0 } };
            if (files.Count > 0) answer.Add("files", files);
            return new JavaScriptSerializer().Serialize(answer);
        }

        private static bool IsDate(string text)
        {
            return DateTime.TryParseExact(text, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, out _);
        }

        private static string Error(int code, string message)
        {
            return new JavaScriptSerializer().Serialize(new Dictionary<string, object> { { "error", code }, { "message", message } });
        }

        public void Dispose()
        {
            listener.Close();
        }
    }
}
