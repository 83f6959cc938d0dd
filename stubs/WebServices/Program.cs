// Stand-in for the outside web services (vendor page, update file, SMS gateway, mail API), all on one loopback listener.
// Usage: WebServices --port N --data DIR --conn "<main connection string>"
// Any path under /sunu/ (the vendor page, fetched by FrmGirisKart with a plain GET) answers --conn encrypted as
// PassX's encrypt function does, with the key literal FrmGirisKart decrypts with.
// Any path under /dosyalar/ (the update file) answers the file of that name in DIR, with Content-Length, sent in
// 64 KiB pieces 20 ms apart (about 3 MB/s) so the download's progress and cancel can be seen; no such file: 404.
// /smsgw-ws/<op>: SmsGateway.cs; /mailer/..., /attachments/upload, /stand-in/...: MailApi.cs.
using System.Collections.Specialized;
using System.Net;
using System.Security.Cryptography;
using System.Text;
using System.Web;

var opt = new Dictionary<string, string>();
for (int i = 0; i + 1 < args.Length; i += 2) opt[args[i].TrimStart('-')] = args[i + 1];
string dir = Path.GetFullPath(opt.GetValueOrDefault("data", ".")), conn = opt.GetValueOrDefault("conn", "");
Directory.CreateDirectory(dir);
var listener = new HttpListener();
listener.Prefixes.Add($"http://127.0.0.1:{opt.GetValueOrDefault("port", "18080")}/");
listener.Start();
Console.WriteLine($"listening on {listener.Prefixes.First()}, data {dir}");
while (true)
{
    var c = listener.GetContext();
    _ = Task.Run(() => Serve(c));
}

void Serve(HttpListenerContext c)
{
    try
    {
        string path = c.Request.Url.AbsolutePath;
        var body = new MemoryStream();
        c.Request.InputStream.CopyTo(body);
        var q = HttpUtility.ParseQueryString(c.Request.Url.Query);
        var form = (c.Request.ContentType ?? "").StartsWith("application/x-www-form-urlencoded")
            ? HttpUtility.ParseQueryString(Encoding.UTF8.GetString(body.ToArray())) : new NameValueCollection();
        Console.WriteLine($"{c.Request.HttpMethod} {c.Request.Url.PathAndQuery}");
        if (path.StartsWith("/sunu/")) Reply(c, 200, Encrypt(conn, "YOUR_DECRYPTION_KEY"));
        else if (path.StartsWith("/dosyalar/")) SendFile(c, Path.Combine(dir, Path.GetFileName(path)));
        else if (path.StartsWith("/smsgw-ws/")) Reply(c, 200, SmsGateway.Handle(dir, path[10..], Encoding.UTF8.GetString(body.ToArray())));
        else { var (code, text) = MailApi.Handle(dir, path, q, form, body.ToArray()); Reply(c, code, text); }
    }
    catch (Exception e) { Console.WriteLine(e.Message); try { c.Response.Abort(); } catch { } }
}

static void Reply(HttpListenerContext c, int code, string text)
{
    var b = Encoding.UTF8.GetBytes(text);
    c.Response.StatusCode = code;
    c.Response.ContentType = "text/plain; charset=utf-8";
    c.Response.ContentLength64 = b.Length;
    c.Response.OutputStream.Write(b);
    c.Response.Close();
}

static void SendFile(HttpListenerContext c, string file)
{
    if (!File.Exists(file)) { Reply(c, 404, "Not found"); return; }
    using var f = File.OpenRead(file);
    c.Response.ContentType = "application/octet-stream";
    c.Response.ContentLength64 = f.Length;
    var buf = new byte[65536];
    for (int n; (n = f.Read(buf)) > 0; Thread.Sleep(20)) c.Response.OutputStream.Write(buf, 0, n);
    c.Response.Close();
}

// As PassX's encrypt function: key = MD5(ASCII pass) at bytes 0-15 and again at 15-30, byte 31 zero; AES-256 ECB, PKCS7, base64.
static string Encrypt(string input, string pass)
{
    var md5 = MD5.HashData(Encoding.ASCII.GetBytes(pass));
    var k = new byte[32];
    Array.Copy(md5, 0, k, 0, 16);
    Array.Copy(md5, 0, k, 15, 16);
    using var aes = Aes.Create();
    aes.Key = k;
    return Convert.ToBase64String(aes.EncryptEcb(Encoding.UTF8.GetBytes(input), PaddingMode.PKCS7));
}

static class Json
{
    public static readonly System.Text.Json.JsonSerializerOptions Opt = new()
    {
        IncludeFields = true, WriteIndented = true, PropertyNameCaseInsensitive = true,
        PropertyNamingPolicy = System.Text.Json.JsonNamingPolicy.CamelCase,
        DefaultIgnoreCondition = System.Text.Json.Serialization.JsonIgnoreCondition.WhenWritingNull,
    };

    public static T Load<T>(string file) where T : new() =>
        File.Exists(file) ? System.Text.Json.JsonSerializer.Deserialize<T>(File.ReadAllText(file), Opt) : new T();

    public static void Save<T>(string file, T value) => File.WriteAllText(file, System.Text.Json.JsonSerializer.Serialize(value, Opt));
}
