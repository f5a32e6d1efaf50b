/*
 * Pulls the first BehandlerKrav element out of an XML file. It returns either its raw text, tags
 * included, or the result of deserializing that text into the generated BehandlerKrav type. The
 * object method builds on the string method and turns a missing element into null.
 */
using System;
using System.IO;
using System.Xml.Serialization;

namespace QuaneRen.Common.Convert
{
    public class BehandlerKrav
    {
        // henter alt mellom <BehandlerKrav></BehandlerKrav> og returnerer som string
        public static string GetBehandlerKravString(string fil)
        {
            // With CheckCharacters off, characters that are illegal in XML pass through instead of
            // making the reader throw.
            System.Xml.XmlReaderSettings s = new System.Xml.XmlReaderSettings()
            {
                CheckCharacters = false
            };

            string innhold = "";

            using (System.Xml.XmlReader r = System.Xml.XmlReader.Create(fil, s))
            {
                while (r.Read())
                {
                    // The match is on local name only, so a prefixed element also counts. The loop
                    // stops at the first hit, and the result stays empty when there is none.
                    if (r.NodeType == System.Xml.XmlNodeType.Element && r.LocalName == "BehandlerKrav")
                    {
                        innhold = r.ReadOuterXml();
                        break;
                    }
                }
            }

            return innhold;
        }

        // henter alt mellom <BehandlerKrav></BehandlerKrav> og returnerer som objekt
        public static Xsd.Messages.Behandlerkrav.BehandlerKrav GetBehandlerKravObject(string fil)
        {
            string innhold = GetBehandlerKravString(fil);
            if (innhold == "")
                return null;

            XmlSerializer xmlSer = new XmlSerializer(typeof(Xsd.Messages.Behandlerkrav.BehandlerKrav));
            return (Xsd.Messages.Behandlerkrav.BehandlerKrav)xmlSer.Deserialize(new StringReader(innhold));
        }
    }
}
