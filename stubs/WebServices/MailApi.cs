// Stand-in for the mail-sending web API (/mailer/..., /attachments/upload) that the mail forms call.
// State per account key (api_key, else username; query or form) in DIR/mail.json; uploaded bytes in DIR/uploads/<ref>:
// {"accounts":{"KEY":{"uploads":{"<ref>":"test.csv"},"mails":[{"id":"..","date":"..","from":"..","fromName":"..",
//   "subject":"..","bodyHtml":"..","bodyText":null,"dataSource":null,"attachments":["<ref>"],
//   "recipients":[{"to":"a@b.c","status":"Delivered","category":"","opened":false,"clicked":false,"complained":false,
//   "unsubscribed":false,"subject":null,"bodyHtml":null,"bodyText":null}]}]}}}   (recipient texts only when merged)
// Delivery: an address whose domain ends in ".invalid" fails (status Error); its category is its local part up to the
// first '.', '+' or '-', verbatim (DNSProblem.x@y.invalid -> DNSProblem); any other address is delivered.
// With data_source (an uploaded CSV whose header names the columns, ToEmail the address) each {Column} in subject and
// bodies is filled from the recipient's row.
// Recipient-side calls: GET /stand-in/{open|click|complain|unsubscribe}?to=ADDR[&id=MAILID] mark that address in that
// mail (without id: in every mail sent to it, any account). Lists: bounced = failed addresses, complaint / unsubscribed
// = marked addresses. The log's from/to are dates (yyyy-MM-dd, or as the program's culture writes them), whole days.
using System.Collections.Specialized;
using System.Globalization;
using System.Security;
using System.Text.RegularExpressions;

/// <summary>
/// Serves each mail API request against one MailState that is loaded from mail.json, changed in
/// memory and written back whole, under one lock shared by every request, so calls run one at a
/// time and even a read-only lookup rewrites the file. Accounts hold mails, and mails hold their
/// recipients. Recipient-side calls search every account. Each /mailer/ or upload call with a
/// non-empty key first finds or creates that key's account, so a status or list query for a new key
/// still stores an empty account.
/// </summary>
class MailState { public Dictionary<string, MailAccount> Accounts = new(); }
class MailAccount { public Dictionary<string, string> Uploads = new(); public List<Mail> Mails = new(); }
class Mail
{
    public string Id, From, FromName, Subject, BodyHtml, BodyText, DataSource; public DateTime Date;
    public List<string> Attachments = new(); public List<MailRecipient> Recipients = new();
}
class MailRecipient { public string To, Status, Category, Subject, BodyHtml, BodyText; public bool Opened, Clicked, Complained, Unsubscribed; }

static class MailApi
{
    static readonly object Gate = new();

    public static (int, string) Handle(string dir, string path, NameValueCollection q, NameValueCollection f, byte[] body)
    {
        lock (Gate)
        {
            string file = Path.Combine(dir, "mail.json");
            var s = Json.Load<MailState>(file);
            var r = Answer(s, dir, path, q, f, body);
            Json.Save(file, s);
            return r;
        }
    }

    static (int, string) Answer(MailState s, string dir, string path, NameValueCollection q, NameValueCollection f, byte[] body)
    {
        string V(string n) => q[n] ?? f[n];
        if (path.StartsWith("/stand-in/"))
        {
            var hits = s.Accounts.Values.SelectMany(a => a.Mails).Where(m => V("id") == null || m.Id == V("id"))
                .SelectMany(m => m.Recipients).Where(r => string.Equals(r.To, V("to"), StringComparison.OrdinalIgnoreCase)).ToList();
            if (hits.Count == 0) return (404, "No mail was sent to this address");
            foreach (var r in hits)
                switch (path[10..])
                {
                    case "open": r.Opened = true; break;
                    case "click": r.Clicked = true; break;
                    case "complain": r.Complained = true; break;
                    case "unsubscribe": r.Unsubscribed = true; break;
                    default: return (404, "Not found");
                }
            return (200, hits.Count.ToString());
        }
        if (!path.StartsWith("/mailer/") && path != "/attachments/upload") return (404, "Not found");
        string key = V("api_key") ?? V("username");
        if (string.IsNullOrEmpty(key)) return (200, "Error: no api_key");
        if (!s.Accounts.TryGetValue(key, out var acc)) s.Accounts[key] = acc = new MailAccount();
        var recipients = acc.Mails.SelectMany(m => m.Recipients);
        if (path == "/attachments/upload")
        {
            string id = Guid.NewGuid().ToString("N");
            Directory.CreateDirectory(Path.Combine(dir, "uploads"));
            File.WriteAllBytes(Path.Combine(dir, "uploads", id), body);
            acc.Uploads[id] = V("file") ?? "";
            return (200, id);
        }
        if (path == "/mailer/send")
        {
            var m = new Mail
            {
                Id = Guid.NewGuid().ToString(), Date = DateTime.Now, From = V("from"), FromName = V("from_name"), Subject = V("subject"),
                BodyHtml = V("body_html"), BodyText = V("body_text"), DataSource = V("data_source"),
                Attachments = (V("attachments") ?? "").Split(';', StringSplitOptions.RemoveEmptyEntries | StringSplitOptions.TrimEntries).ToList(),
            };
            var rows = m.DataSource != null && acc.Uploads.ContainsKey(m.DataSource) ? Csv(File.ReadAllLines(Path.Combine(dir, "uploads", m.DataSource))) : null;
            foreach (var to in (V("to") ?? "").Split(';', StringSplitOptions.RemoveEmptyEntries | StringSplitOptions.TrimEntries).Distinct(StringComparer.OrdinalIgnoreCase))
            {
                var r = new MailRecipient { To = to, Status = "Delivered", Category = "" };
                if (Regex.IsMatch(to, @"@[^@]*\.invalid$", RegexOptions.IgnoreCase))
                {
                    r.Status = "Error";
                    r.Category = Regex.Match(to, @"^[^.+\-@]*").Value;
                }
                var row = rows?.FirstOrDefault(x => string.Equals(x.GetValueOrDefault("ToEmail"), to, StringComparison.OrdinalIgnoreCase));
                if (row != null) (r.Subject, r.BodyHtml, r.BodyText) = (Fill(m.Subject, row), Fill(m.BodyHtml, row), Fill(m.BodyText, row));
                m.Recipients.Add(r);
            }
            if (m.Recipients.Count == 0) return (200, "Error: no recipients");
            acc.Mails.Add(m);
            return (200, m.Id);
        }
        if (path == "/mailer/status/log")
        {
            DateTime from = Day(V("from"), DateTime.MinValue), to = Day(V("to"), DateTime.MaxValue.Date);
            var lines = acc.Mails.Where(m => m.Date.Date >= from && m.Date.Date <= to).SelectMany(m => m.Recipients.Select(r =>
                string.Join(",", new[] { r.To, r.Status, m.Date.ToString("yyyy-MM-dd HH:mm:ss"), m.From, m.Id, r.Category,
                    r.Opened.ToString(), r.Clicked.ToString(), r.Subject ?? m.Subject }.Select(v => "\"" + (v ?? "").Replace("\"", "\"\"") + "\""))));
            return (200, "\"to\",\"status\",\"date\",\"from\",\"messageid\",\"category\",\"opened\",\"clicked\",\"subject\"\n" + string.Concat(lines.Select(l => l + "\n")));
        }
        if (path.StartsWith("/mailer/status/"))
        {
            var m = acc.Mails.FirstOrDefault(x => x.Id == path[15..]);
            if (m == null) return (200, "Error: no such mail");
            var rs = m.Recipients;
            int delivered = rs.Count(r => r.Status == "Delivered"), failed = rs.Count(r => r.Status == "Error");
            return (200, $"<mailer><status>{(delivered + failed == rs.Count ? "complete" : "in progress")}</status><recipients>{rs.Count}</recipients>" +
                $"<delivered>{delivered}</delivered><failed>{failed}</failed><opened>{rs.Count(r => r.Opened)}</opened>" +
                $"<clicked>{rs.Count(r => r.Clicked)}</clicked><pending>{rs.Count - delivered - failed}</pending></mailer>");
        }
        Func<MailRecipient, bool> pick = path switch
        {
            "/mailer/list/bounced" => r => r.Status == "Error",
            "/mailer/list/complaint" => r => r.Complained,
            "/mailer/list/unsubscribed" => r => r.Unsubscribed,
            _ => null,
        };
        if (pick == null) return (404, "Not found");
        return (200, "<list>" + string.Concat(recipients.Where(pick).Select(r => r.To.ToLowerInvariant()).Distinct()
            .Select(a => $"<recipient>{SecurityElement.Escape(a)}</recipient>")) + "</list>");
    }

    static string Fill(string text, Dictionary<string, string> row) =>
        text == null ? null : row.Aggregate(text, (t, kv) => t.Replace("{" + kv.Key + "}", kv.Value));

    static DateTime Day(string v, DateTime none) => string.IsNullOrWhiteSpace(v) ? none
        : DateTime.Parse(v, v.Contains('.') ? CultureInfo.GetCultureInfo("tr-TR") : CultureInfo.InvariantCulture).Date;

    // Rows of a CSV with quoted fields, keyed by the header's names.
    static List<Dictionary<string, string>> Csv(string[] lines)
    {
        var split = lines.Where(l => l.Trim() != "").Select(l => Regex.Matches(l, "(?:^|,)(?:\"((?:[^\"]|\"\")*)\"|([^,]*))")
            .Select(x => x.Groups[1].Success ? x.Groups[1].Value.Replace("\"\"", "\"") : x.Groups[2].Value).ToArray()).ToList();
        return split.Skip(1).Select(r => split[0].Zip(r).GroupBy(p => p.First).ToDictionary(g => g.Key, g => g.First().Second)).ToList();
    }
}
