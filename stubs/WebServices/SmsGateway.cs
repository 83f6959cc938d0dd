// Stand-in for the SMS gateway's XML-over-HTTP service (/smsgw-ws/<op>) that ModuleSmsGonder posts to.
// State: DIR/sms.json, read before and written after every call; tests write accounts and incoming messages and read
// the packages sent. Incoming messages are keyed by subscriber number, which the program sends as "9" + title:
// {"accounts":[{"user":"u","password":"p","credit":100,"titles":["08501112233","FIRMA"]}],
//  "incoming":{"908501112233":[{"date":"2026-12-01T10:00:00","number":"905551112233","text":"..."}]},
//  "packages":[{"id":1,"user":"u","title":"FIRMA","date":"2026-12-15T10:00:00","text":"...","unicode":false,
//               "numbers":["5551112233"],"parts":1,"credit":1,"cancelled":false,"state":3}]}
// Errors are bare codes: 20 unreadable XML, 21 missing field or no such waiting package, 22 not enough credit,
// 23 wrong user/password. A text costs one credit per number per started 160 characters.
// A package whose date is ahead is waiting (state 2), a cancelled one is 4, any other is sent (3); in a sent package
// a number of 10 to 12 digits is delivered (3), any other fails as unused number (15).
using System.Globalization;
using System.Text.RegularExpressions;
using System.Xml.Linq;

class SmsState { public List<SmsAccount> Accounts = new(); public Dictionary<string, List<SmsIncoming>> Incoming = new(); public List<SmsPackage> Packages = new(); }
class SmsAccount { public string User = "", Password = ""; public int Credit; public List<string> Titles = new(); }
class SmsIncoming { public DateTime Date; public string Number = "", Text = ""; }
class SmsPackage
{
    public int Id, Parts, Credit; public string User = "", Title = "", Text = ""; public DateTime Date; public bool Unicode, Cancelled;
    public List<string> Numbers = new();
    public int State => Cancelled ? 4 : Date > DateTime.Now ? 2 : 3;
    public int NumberState(string n) => State == 4 ? 0 : State == 2 ? 4 : Regex.IsMatch(n, @"^\d{10,12}$") ? 3 : 15;
}

static class SmsGateway
{
    static readonly object Gate = new();

    public static string Handle(string dir, string op, string body)
    {
        lock (Gate)
        {
            string file = Path.Combine(dir, "sms.json");
            var s = Json.Load<SmsState>(file);
            XElement x;
            try { x = XDocument.Parse(body).Root; } catch { return "20"; }
            string r;
            try { r = Answer(s, op, x); } catch (FormatException) { r = "21"; }
            Json.Save(file, s);
            return r;
        }
    }

    static DateTime Date(string s) => DateTime.Parse(s, CultureInfo.InvariantCulture);

    static string Answer(SmsState s, string op, XElement x)
    {
        string A(string n) => (string)x.Attribute(n) ?? "";
        if (op == "gtincmngapi")
        {
            string no = A("aboneno");
            if (!s.Accounts.Any(u => u.Password == A("pwd") && no.StartsWith('9') && u.Titles.Contains(no[1..]))) return "23";
            DateTime from = Date(A("startdate")), to = Date(A("enddate"));
            return string.Concat(s.Incoming.GetValueOrDefault(no, new()).Where(m => m.Date >= from && m.Date <= to)
                .Select(m => $"{m.Date:yyyy-MM-dd HH:mm}\t{m.Number}\t{m.Text}\n"));
        }
        var acc = s.Accounts.FirstOrDefault(u => u.User == A("ka") && u.Password == A("pwd"));
        if (acc == null) return "23";
        var mine = s.Packages.Where(p => p.User == acc.User);
        var pk = mine.FirstOrDefault(p => p.Id.ToString() == A("id"));
        switch (op)
        {
            case "gtorgex": return string.Join("\t", acc.Titles);
            case "gtcrdtex": return $"${acc.Credit}.0";
            case "sndblkex":
                string text = (string)x.Element("mesaj")?.Element("metin") ?? "";
                var nums = ((string)x.Element("mesaj")?.Element("nums") ?? "").Split(',', StringSplitOptions.TrimEntries | StringSplitOptions.RemoveEmptyEntries);
                if (text == "" || nums.Length == 0 || A("org") == "") return "21";
                int parts = Math.Max(1, (text.Length + 159) / 160), cost = parts * nums.Length;
                if (cost > acc.Credit) return "22";
                acc.Credit -= cost;
                var np = new SmsPackage
                {
                    Id = s.Packages.Select(p => p.Id).DefaultIfEmpty().Max() + 1, User = acc.User, Title = A("org"), Text = text,
                    Date = A("tarih") == "" ? DateTime.Now : Date(A("tarih")), Unicode = A("charset") == "unicode",
                    Numbers = nums.ToList(), Parts = parts, Credit = cost,
                };
                s.Packages.Add(np);
                return $"${np.Id}#{cost}.0";
            case "cnclblkex":
                if (pk == null || pk.State != 2) return "21";
                pk.Cancelled = true;
                acc.Credit += pk.Credit;
                return $"${pk.Credit}.0";
            case "gtsummaryex":
                DateTime from = Date(A("tarih")), to = Date(A("bitis"));
                return string.Concat(mine.Where(p => p.Date >= from && p.Date <= to).Select(p =>
                {
                    int n = p.Numbers.Count, ok = p.Numbers.Count(m => p.NumberState(m) == 3), bad = p.Numbers.Count(m => p.NumberState(m) == 15);
                    return $"{p.Id}\t{p.Date:yyyy-MM-dd HH:mm}\t{p.State}\t{p.Title}\t{p.Credit}\t{n}\t{ok}\t{bad}\t0\t{(p.State == 2 ? n : 0)}\t{(p.State == 4 ? n : 0)}\t{(p.Cancelled ? p.Credit : 0)}.0\n";
                }));
            case "gtblkrprtex":
                return pk == null ? "" : string.Concat(pk.Numbers.Select(n => $"{n} {pk.NumberState(n)}\n"));
        }
        return "21";
    }
}
