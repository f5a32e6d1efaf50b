/*
 * Posts a Melding as JSON to the meldings endpoint of a configurable host and turns the JSON reply
 * back into a Melding. Any failure along the way comes out as one exception with a Norwegian
 * message. Entry's SendMelding calls it with its apiHost.
 */
using EldaLixC.Models;
using System;
using System.Text;
using System.Web.Script.Serialization;
using System.Net;
using System.Web;

namespace EldaLixC.API
{
    class MeldingsAPI
    {
        const string getBrukerAPI = "/api/meldings/post";

        internal Melding SendMelding(Melding melding, string apiserver = "")
        {
            // A null or empty host falls back to the HOST setting, and the endpoint path is
            // appended in every case, so the host must be given without it.
            if (string.IsNullOrEmpty(apiserver)) apiserver = EldaLixC.Properties.Settings.Default.HOST;
            apiserver += getBrukerAPI;

            JavaScriptSerializer serializer = new JavaScriptSerializer();

            Melding returMelding = new Melding();

            try
            {
                string json;
                using (WebClient client = new WebClient())
                {
                    client.Headers[HttpRequestHeader.ContentType] = "application/json";
                    client.Headers[HttpRequestHeader.ContentEncoding] = "utf-8";
                    client.Encoding = Encoding.UTF8;
                    QuaneRen.Utilities.Json.Encode<EldaLixC.Models.Melding> en = new QuaneRen.Utilities.Json.Encode<EldaLixC.Models.Melding>();
                    string jsonValue = en.ObjectToJson (melding);
                    // UploadString sends the JSON body with POST and returns the reply body, which
                    // the same encoder then turns back into a Melding.
                    json = client.UploadString(apiserver, jsonValue);

                    returMelding = en.JsonToObject ( json);

                }
            }
            catch (Exception e)
            {
                // Any exception from encoding, sending or parsing ends up here. The original is
                // kept as InnerException, which Entry.SendMelding adds to its status text.
                throw new Exception("Kan ikke kontakte server. Er maskinen tilkoblet internett?", e);
            }
            return returMelding;
        }
    }
}
