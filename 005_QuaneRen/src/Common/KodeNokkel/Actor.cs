/*
 * Posts a Melding as JSON to a message API and deserializes the server's JSON reply back into a
 * Melding. The host falls back to a default when none is given, and the fixed API path is always
 * appended. Any failure during serialization, transfer or parsing surfaces as one wrapped
 * exception.
 */
using System;
using System.Net;
using System.Text;

using QuaneRen.Utilities.Json;

namespace QuaneRen.Common.KodeNokkel
{
    class Actor
    {
        const string getBrukerAPI = "/api/meldings/post";

        public Melding SendMelding(Melding melding, string apiserver = "")
        {
            // Null and empty both fall back to the default host. The path is appended afterwards,
            // so a host passed in must not already end with it.
            if (string.IsNullOrEmpty(apiserver))
            {
                apiserver = "https://meldinger.example";
            }
            apiserver += getBrukerAPI;

            Melding returMsg = new Melding();

            try
            {
                // These are process-wide static settings, so they also apply to every other
                // request the process makes.
                ServicePointManager.Expect100Continue = true;
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12;

                using (WebClient wc = new WebClient())
                {
                    // http post i json format
                    Encode<Melding> apiRequest = new Encode<Melding>();
                    string reqString = apiRequest.ObjectToJson(melding);

                    // forbered overføring
                    wc.Headers[HttpRequestHeader.ContentType] = "application/json";
                    wc.Headers[HttpRequestHeader.ContentEncoding] = "utf-8";
                    wc.Encoding = Encoding.UTF8;
                    string resString = wc.UploadString(apiserver, reqString);

                    // hent svaret
                    returMsg = apiRequest.JsonToObject(resString);
                }
            }
            catch (Exception ex)
            {
                throw new Exception("Kan ikke kontakte server. Er maskinen tilkoblet internett?", ex);
            }
            return returMsg;
        }
    }
}
