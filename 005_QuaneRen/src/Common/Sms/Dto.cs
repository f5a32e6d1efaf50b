/*
 * Shapes for SMS sending: SmsModel is what callers fill in and get back. The request and response
 * models are the JSON bodies sent to and read from the SMS API.
 */
using System.Runtime.Serialization;

namespace QuaneRen.Common.Sms
{
    [DataContract]
    class SmsModel
    {
        /// <summary>
        /// SendSMS copies this value into the request's username key.
        /// </summary>
        [DataMember(Name = "id")]
        public string id { get; set; }
        [DataMember(Name = "password")]
        public string password { get; set; }
        [DataMember(Name = "to")]
        public string to { get; set; }
        [DataMember(Name = "message")]
        public string message { get; set; }
        [DataMember(Name = "schedule")]
        public string schedule { get; set; }
        /// <summary>
        /// The fields from retur down are outputs that SendSMS writes, and retur is set only when
        /// sending throws.
        /// </summary>
        [DataMember(Name = "retur")]
        public string retur { get; set; }
        [DataMember(Name = "ok")]
        public bool ok { get; set; }
        [DataMember(Name = "message-id")]
        public string MessageId { get; set; }
        [DataMember(Name = "status")]
        public string Status { get; set; }
        [DataMember(Name = "error-text")]
        public string ErrorText { get; set; }
    }

    [DataContract]
    class SmsApiRequestModel
    {
        [DataMember(Name = "username")]
        public string Username { get; set; }
        [DataMember(Name = "password")]
        public string Password { get; set; }
        [DataMember(Name = "to")]
        public string To { get; set; }
        [DataMember(Name = "message")]
        public string Message { get; set; }
        [DataMember(Name = "schedule")]
        public string Schedule { get; set; }
    }

    [DataContract]
    class SmsApiResponseModel
    {
        /// <summary>
        /// The hyphenated JSON keys are why these properties need explicit DataMember names.
        /// </summary>
        [DataMember(Name = "message-id")]
        public string MessageId { get; set; }
        [DataMember(Name = "status")]
        public string Status { get; set; }
        [DataMember(Name = "error-text")]
        public string ErrorText { get; set; }
    }
}
