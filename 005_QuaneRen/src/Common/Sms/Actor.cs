/*
 * Sends one SMS through a JSON web API and reports the outcome on the same SmsModel it was given.
 * The caller's fields are copied into a request model and the reply is read into a response model.
 * The reply's status, message id and error text are then copied back. Failures never throw; they
 * leave the model marked as failed.
 */
using System;
using System.Net;
using System.Text;

using QuaneRen.Utilities.Json;

namespace QuaneRen.Common.Sms
{
    class Actor
    {
        internal string baseURL { get; set; }

        internal SmsModel SendSMS(SmsModel melding)
        {
            // A null or empty baseURL is replaced by the default and kept on the instance for
            // later calls.
            if (baseURL == null || baseURL == "")
            {
                baseURL = "https://sms.example/send/sms";
            }

            SmsApiRequestModel reqModel = new SmsApiRequestModel
            {
                Username = melding.id,
                Password = melding.password,
                To = melding.to,
                Message = melding.message,
                Schedule = melding.schedule
            };
            SmsApiResponseModel resModel;

            // Failure values are set first, so an exception or a null reply leaves the model
            // reporting a failed send.
            melding.ok = false;
            melding.Status = "Failed";
            melding.ErrorText = "Communication failed";
            melding.MessageId = "";

            try
            {
                ServicePointManager.Expect100Continue = true;
                ServicePointManager.SecurityProtocol = SecurityProtocolType.Tls12;

                using (WebClient wc = new WebClient())
                {
                    // http post i json format
                    Encode<SmsApiRequestModel> apiRequest = new Encode<SmsApiRequestModel>();
                    string reqString = apiRequest.ObjectToJson(reqModel);

                    // forbered overføring
                    wc.Headers[HttpRequestHeader.ContentType] = "application/json";
                    wc.Headers[HttpRequestHeader.ContentEncoding] = "utf-8";
                    wc.Encoding = Encoding.UTF8;
                    string resString = wc.UploadString(baseURL, reqString);

                    // hent svaret
                    Encode<SmsApiResponseModel> apiResponse = new Encode<SmsApiResponseModel>();
                    resModel = apiResponse.JsonToObject(resString);
                    if (resModel != null)
                    {
                        melding.ok = true;
                        // Any non-blank error text marks the send as not ok even when a reply
                        // arrived. For example, an error-text of two spaces counts as blank and
                        // leaves ok true.
                        if (!string.IsNullOrWhiteSpace(resModel.ErrorText))
                        {
                            melding.ok = false;
                        }
                        melding.ErrorText = resModel.ErrorText;
                        melding.MessageId = resModel.MessageId;
                        melding.Status = resModel.Status;
                    }
                }
            }
            catch (Exception ex)
            {
                melding.retur = "Feil under sending av SMS:" + ex.Message;
                melding.ErrorText = ex.Message;
            }

            return melding;
        }
    }
}
