// Stand-in for the vendor's update web service (the real one cannot be had).
// Usage: UpdateService.exe <port> <newest version> <installer file>
// Listens on http://127.0.0.1:<port>/. POST Service.asmx answers the SOAP operation CheckForUpdate
// (namespace http://updates.vendor.example/): a newer version exists when the newest version given
// here is greater than the one asked. GET /<name> serves the installer, published as
// <installer name>_<newest version>_<MD5 of the file><extension>, the name the program reads the MD5 from.
using System;
using System.IO;
using System.Linq;
using System.Net;
using System.Security.Cryptography;
using System.Text;
using System.Xml.Linq;

namespace UpdateService
{
    static class Program
    {
        static readonly XNamespace Soap = "http://schemas.xmlsoap.org/soap/envelope/";
        static readonly XNamespace Ns = "http://updates.vendor.example/";

        static void Main(string[] args)
        {
            int port = int.Parse(args[0]);
            var newest = new Version(args[1]);
            string installer = Path.GetFullPath(args[2]);
            string md5;
            using (var stream = File.OpenRead(installer))
            using (var hash = MD5.Create())
                md5 = string.Concat(hash.ComputeHash(stream).Select(b => b.ToString("x2")));
            string published = Path.GetFileNameWithoutExtension(installer).Replace("_", "-") + "_" + newest + "_" + md5 + Path.GetExtension(installer);
            string root = "http://127.0.0.1:" + port + "/";

            var listener = new HttpListener();
            listener.Prefixes.Add(root);
            listener.Start();
            Console.WriteLine("Update service stand-in listening on " + root + "Service.asmx");

            while (true)
            {
                var context = listener.GetContext();
                try
                {
                    var request = context.Request;
                    if (request.HttpMethod == "POST")
                    {
                        var call = XDocument.Load(request.InputStream).Descendants(Ns + "CheckForUpdate").Single();
                        bool newer = newest > new Version((string)call.Element(Ns + "version"));
                        var answer = new XDocument(new XElement(Soap + "Envelope", new XAttribute(XNamespace.Xmlns + "soap", Soap),
                            new XElement(Soap + "Body",
                                new XElement(Ns + "CheckForUpdateResponse",
                                    new XElement(Ns + "CheckForUpdateResult",
                                        new XElement(Ns + "NEW_VERSION_AVAILABLE", newer),
                                        new XElement(Ns + "PAGE_URL", newer ? root + published : ""),
                                        new XElement(Ns + "ASK_ME_LATER_DAYS", 0))))));
                        byte[] body = Encoding.UTF8.GetBytes(answer.ToString(SaveOptions.DisableFormatting));
                        context.Response.ContentType = "text/xml; charset=utf-8";
                        context.Response.OutputStream.Write(body, 0, body.Length);
                    }
                    else if (request.Url.AbsolutePath == "/" + published)
                    {
                        context.Response.ContentType = "application/octet-stream";
                        using (var file = File.OpenRead(installer))
                        {
                            context.Response.ContentLength64 = file.Length;
                            file.CopyTo(context.Response.OutputStream);
                        }
                    }
                    else
                        context.Response.StatusCode = 404;
                }
                catch (Exception ex)
                {
                    context.Response.StatusCode = 500;
                    Console.Error.WriteLine(ex.Message);
                }
                context.Response.Close();
            }
        }
    }
}
