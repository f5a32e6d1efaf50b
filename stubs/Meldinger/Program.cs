// Stand-in for the company's message API and its two SMS gateways, which are not to be had here. It listens on
// 127.0.0.1 only, on the port from its command line:
//   Meldinger.exe <port> [version] [sms-id] [sms-password]
// Routes:
//   POST /api/meldings/post   the message API: answers with the message it got
//   GET  /api/versjon         the newest version of the program (the version given on the command line, as JSON)
//   GET  /api/versjon/installasjon   that version's installer (a stand-in file naming the version)
//   GET  /sms.php?id=&password=&to=&message=&schedule=   the older SMS gateway: plain text, "Auth failed" on wrong id/password
//   POST /send/sms            the newer SMS gateway: JSON {username, password, to, message, schedule} in,
//                             JSON {message-id, status, error-text} out, with an error text on wrong credentials
// Every request it receives is printed, with its body or query, so a run can see it. Headers such as the clients'
// Content-Encoding: utf-8 are not read.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Text;
using System.Web;
using System.Web.Script.Serialization;

namespace Meldinger
{
    static class Program
    {
        private static string versjon = "5.16";
        private static string smsId = "alravio";
        private static string smsPassord = "hemmelig";
        private static int smsNummer;

        static void Main(string[] args)
        {
            int port = int.Parse(args[0]);
            if (args.Length > 1) { versjon = args[1]; }
            if (args.Length > 2) { smsId = args[2]; }
            if (args.Length > 3) { smsPassord = args[3]; }
            HttpListener lytter = new HttpListener();
            lytter.Prefixes.Add("http://127.0.0.1:" + port + "/");
            lytter.Start();
            Console.WriteLine("Meldinger lytter på http://127.0.0.1:" + port + "/");
            while (true)
            {
                HttpListenerContext kontekst = lytter.GetContext();
                try
                {
                    Svar(kontekst);
                }
                catch (Exception feil)
                {
                    Console.WriteLine("Feil: " + feil.Message);
                    kontekst.Response.StatusCode = 500;
                    kontekst.Response.Close();
                }
            }
        }

        private static void Svar(HttpListenerContext kontekst)
        {
            HttpListenerRequest foresporsel = kontekst.Request;
            string innhold;
            using (StreamReader leser = new StreamReader(foresporsel.InputStream, Encoding.UTF8)) { innhold = leser.ReadToEnd(); }
            string sti = foresporsel.Url.AbsolutePath;
            Console.WriteLine(foresporsel.HttpMethod + " " + foresporsel.RawUrl + (innhold.Length > 0 ? " " + innhold : ""));

            string svar;
            string type = "application/json";
            if (foresporsel.HttpMethod == "POST" && sti == "/api/meldings/post")
            {
                svar = innhold;
            }
            else if (foresporsel.HttpMethod == "GET" && sti == "/api/versjon")
            {
                svar = "\"" + versjon + "\"";
            }
            else if (foresporsel.HttpMethod == "GET" && sti == "/api/versjon/installasjon")
            {
                type = "application/octet-stream";
                svar = "AlraVio Terapeut " + versjon + ": installasjonsprogram (stand-in)";
            }
            else if (foresporsel.HttpMethod == "GET" && sti == "/sms.php")
            {
                var verdier = HttpUtility.ParseQueryString(foresporsel.Url.Query, Encoding.UTF8);
                type = "text/plain";
                svar = verdier["id"] == smsId && verdier["password"] == smsPassord ? "OK " + (++smsNummer) : "Auth failed";
            }
            else if (foresporsel.HttpMethod == "POST" && sti == "/send/sms")
            {
                var sms = new JavaScriptSerializer().Deserialize<Dictionary<string, string>>(innhold);
                bool godkjent = sms["username"] == smsId && sms["password"] == smsPassord;
                svar = new JavaScriptSerializer().Serialize(new Dictionary<string, string>
                {
                    { "message-id", godkjent ? (++smsNummer).ToString() : "" },
                    { "status", godkjent ? "Sent" : "Failed" },
                    { "error-text", godkjent ? "" : "Authentication failed" }
                });
            }
            else
            {
                kontekst.Response.StatusCode = 404;
                kontekst.Response.Close();
                return;
            }
            Console.WriteLine("Svar: " + svar);
            byte[] data = Encoding.UTF8.GetBytes(svar);
            kontekst.Response.ContentType = type + "; charset=utf-8";
            kontekst.Response.ContentLength64 = data.Length;
            kontekst.Response.OutputStream.Write(data, 0, data.Length);
            kontekst.Response.Close();
        }
    }
}
