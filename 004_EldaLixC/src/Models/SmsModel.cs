/*
 * Carries one SMS request in id, password, to, message and schedule, and its result in retur and
 * ok. SmsMelding.SendSMS fills in the result on the same object before returning it.
 */
using System.Runtime.Serialization;

namespace EldaLixC.Models
{
    [DataContract]
    public class SmsModel
    {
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
        [DataMember(Name = "retur")]
        public string retur { get; set; }
        [DataMember(Name="ok") ]
        public bool ok { get; set; }


    }
}
