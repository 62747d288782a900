// Stand-in for the e-file partner's web API and its sign-in service (the real ones cannot be had).
// Usage: CalvitroApi.exe <port>   Listens on http://127.0.0.1:<port>/ only; JSON in and out.
//   POST /connect/token          {ClientId, Secret, Scope}            -> {access_token}  (client credentials)
//   POST /api/account/verify     {Email, ProductKey, Site}            -> {Result}  the product-key check is a licence
//                                server's, so it always answers InactivePartnerProductKey
//   POST /api/account/register   {Email, ProductKey, Password, FirstName, LastName, Company, Site} -> "true"/"false"
//   POST /api/account/login      {Email, Password, ProductKey, Site}  -> {SessionToken, Message}; 401 {Message "Error: ..."}
//   POST /api/session/refresh    {SessionToken}                       -> {SessionToken}; 401 when unknown or expired
//   POST /api/landing            {Site, Path, SessionToken}           -> {Url}  a one-time page address on the site
//   POST /api/filings            {SessionToken, FormType, Forms[]}    -> {Ids[]}  each form kept with status "Received"
//   GET  /api/filings/<id>       header Session                       -> {Id, FormType, Status, Form}
// Calls other than token and verify need "Authorization: Bearer <access_token>"; sessions last 15 minutes.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Text;
using System.Web.Script.Serialization;

namespace CalvitroApi
{
    static class Program
    {
        static readonly JavaScriptSerializer Json = new JavaScriptSerializer();
        static readonly HashSet<string> AccessTokens = new HashSet<string>();
        static readonly Dictionary<string, Dictionary<string, object>> Accounts = new Dictionary<string, Dictionary<string, object>>(StringComparer.OrdinalIgnoreCase);
        static readonly Dictionary<string, DateTime> Sessions = new Dictionary<string, DateTime>();
        static readonly List<Dictionary<string, object>> Filings = new List<Dictionary<string, object>>();
        static readonly TimeSpan SessionLife = TimeSpan.FromMinutes(15);

        static void Main(string[] args)
        {
            string root = "http://127.0.0.1:" + int.Parse(args[0]) + "/";
            var listener = new HttpListener();
            listener.Prefixes.Add(root);
            listener.Start();
            Console.WriteLine("E-file partner API stand-in listening on " + root);
            while (true)
            {
                var context = listener.GetContext();
                int status = 200;
                object answer;
                try
                {
                    var request = context.Request;
                    string path = request.Url.AbsolutePath.TrimEnd('/');
                    var body = request.HttpMethod == "POST"
                        ? Json.Deserialize<Dictionary<string, object>>(new StreamReader(request.InputStream).ReadToEnd()) ?? new Dictionary<string, object>()
                        : new Dictionary<string, object>();
                    if (path == "/connect/token")
                    {
                        if (Text(body, "ClientId") == "" || Text(body, "Secret") == "" || Text(body, "Scope") != "connect_software")
                        { status = 401; answer = new { error = "invalid_client" }; }
                        else
                        {
                            string token = Guid.NewGuid().ToString("N");
                            AccessTokens.Add(token);
                            answer = new { access_token = token, token_type = "Bearer" };
                        }
                    }
                    else if (path == "/api/account/verify")
                        answer = new { Result = "InactivePartnerProductKey" };
                    else if (!AccessTokens.Contains((request.Headers["Authorization"] ?? "").Replace("Bearer ", "")))
                    { status = 401; answer = new { Message = "Error: Unauthorized" }; }
                    else if (path == "/api/account/register")
                    {
                        bool created = !Accounts.ContainsKey(Text(body, "Email"));
                        if (created) Accounts[Text(body, "Email")] = body;
                        answer = created ? "true" : "false";
                    }
                    else if (path == "/api/account/login")
                    {
                        Dictionary<string, object> account;
                        if (Accounts.TryGetValue(Text(body, "Email"), out account) && Text(account, "Password") == Text(body, "Password"))
                        {
                            string session = Guid.NewGuid().ToString("N");
                            Sessions[session] = DateTime.UtcNow + SessionLife;
                            answer = new { SessionToken = session, Message = "Welcome " + Text(account, "FirstName") };
                        }
                        else { status = 401; answer = new { Message = "Error: The email or password is incorrect." }; }
                    }
                    else if (!LiveSession(Text(body, "SessionToken") != "" ? Text(body, "SessionToken") : request.Headers["Session"]))
                    { status = 401; answer = new { Message = "Error: Session expired" }; }
                    else if (path == "/api/session/refresh")
                    {
                        Sessions.Remove(Text(body, "SessionToken"));
                        string session = Guid.NewGuid().ToString("N");
                        Sessions[session] = DateTime.UtcNow + SessionLife;
                        answer = new { SessionToken = session };
                    }
                    else if (path == "/api/landing")
                        answer = new { Url = Text(body, "Site").TrimEnd('/') + "/" + Text(body, "Path") + "?code=" + Guid.NewGuid().ToString("N") };
                    else if (path == "/api/filings" && request.HttpMethod == "POST")
                    {
                        var ids = new List<int>();
                        foreach (var form in (System.Collections.IEnumerable)body["Forms"])
                        {
                            Filings.Add(new Dictionary<string, object> { { "Id", Filings.Count + 1 }, { "FormType", Text(body, "FormType") }, { "Status", "Received" }, { "Form", form } });
                            ids.Add(Filings.Count);
                        }
                        answer = new { Ids = ids };
                    }
                    else if (path.StartsWith("/api/filings/") && int.TryParse(path.Substring(13), out int id) && id >= 1 && id <= Filings.Count)
                        answer = Filings[id - 1];
                    else { status = 404; answer = new { Message = "Error: Not found" }; }
                }
                catch (Exception ex)
                {
                    status = 400;
                    answer = new { Message = "Error: Bad Request " + ex.Message };
                }
                byte[] bytes = Encoding.UTF8.GetBytes(Json.Serialize(answer));
                context.Response.StatusCode = status;
                context.Response.ContentType = "application/json; charset=utf-8";
                context.Response.OutputStream.Write(bytes, 0, bytes.Length);
                context.Response.Close();
            }
        }

        static string Text(Dictionary<string, object> values, string key) =>
            values.TryGetValue(key, out object value) && value != null ? value.ToString() : "";

        static bool LiveSession(string session) =>
            session != null && Sessions.TryGetValue(session, out DateTime until) && until > DateTime.UtcNow;
    }
}
