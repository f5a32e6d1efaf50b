/*
 * Data contracts for the JSON message the KodeNokkel Actor sends and receives: a task, a version,
 * sender and recipient blocks, and a list of key/value rows. The DataMember names are the JSON
 * keys, so they, not the property names, must match the server.
 */
using System.Collections.Generic;
using System.Runtime.Serialization;

namespace QuaneRen.Common.KodeNokkel
{
    [DataContract]
    class Melding
    {
        [DataMember(Name = "oppgave")]
        public string Oppgave { get; set; }
        [DataMember(Name = "Versjon")]
        public string Versjon { get; set; }
        [DataMember(Name = "til")]
        public Til Til { get; set; }
        /// <summary>
        /// The sender reuses the Til type, so both ends carry the same three fields.
        /// </summary>
        [DataMember(Name = "fra")]
        public Til Fra { get; set; }
        [DataMember(Name = "verdier")]
        public List<Rad> Verdier { get; set; }
    }

    [DataContract]
    class Til
    {
        [DataMember(Name = "epostadresse")]
        public string epostadresse { get; set; }
        [DataMember(Name = "daid")]
        public string daid { get; set; }
        [DataMember(Name = "melding")]
        public string melding { get; set; }
    }

    [DataContract]
    class Rad
    {
        [DataMember(Name = "key")]
        public string key { get; set; }
        [DataMember(Name = "value")]
        public string value { get; set; }
    }
}
