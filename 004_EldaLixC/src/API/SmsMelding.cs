/*
 * Sends one SMS by calling a web endpoint with GET, with every field of an SmsModel in the query
 * string. It records the reply text and a success flag on that same model and returns it. Errors
 * during the request do not throw: they leave ok false and put the error text in retur.
 */
using EldaLixC.Models;
using System;
using System.Text;
using System.Web.Script.Serialization;
using System.Net;
using System.Web;

namespace EldaLixC.API
{
    class SmsMelding
    {
        
        public string baseURL { get; set; }

        internal EldaLixC.Models.SmsModel SendSMS(EldaLixC.Models.SmsModel melding)
        {
            // A missing baseURL is replaced with the default address and kept on the instance.
            // Entry overwrites it from smsHost before every call.
            if (baseURL == null || baseURL == "") baseURL = "https://internweb.example/sms.php";
            // Each value is URL-encoded, so spaces or & in a message cannot break the query
            // string. For example, the message "Hei du" becomes message=Hei+du.
            string weburl = "id=" + HttpUtility.UrlEncode(melding.id);
            weburl += "&password=" + HttpUtility.UrlEncode(melding.password);
            weburl += "&to=" + HttpUtility.UrlEncode(melding.to);
            weburl += "&message=" + HttpUtility.UrlEncode(melding.message);
            weburl += "&schedule=" + HttpUtility.UrlEncode(melding.schedule);
     
           
            string uri = baseURL + "?" + weburl;

            // ok starts false and becomes true only once a reply arrives. A reply of exactly "Auth
            // failed" turns it back to false, while any other reply text counts as success.
            melding.ok = false;

            try
            {
                using (WebClient client = new WebClient())
                {
                    client.Headers[HttpRequestHeader.ContentType] = "application/json";
                    client.Headers[HttpRequestHeader.ContentEncoding] = "utf-8";
                    client.Encoding = Encoding.UTF8;
                    melding.retur = client.DownloadString(uri);
                    melding.ok = true;
                    if (melding.retur == "Auth failed")
                    {
                        melding.ok = false;
                    }
                }

            }
            catch (Exception e)
            {
                melding.retur = "Feil under sending av SMS:" + e.Message;
            }

            return melding;

        }
    }
}
