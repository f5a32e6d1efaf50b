/*
 * Finds the first MsgInfo element in an XML file and returns it as outer XML text. The object
 * method deserializes that text into the Felles MsgInfo type and returns null when the file has no
 * such element.
 */
using System;
using System.IO;
using System.Xml.Serialization;

namespace QuaneRen.Common.Convert
{
    static class MsgInfo
    {
        // henter alt mellom <MsgInfo></MsgInfo> og returnerer som string
        public static string GetMsgInfoString(string fil)
        {
            System.Xml.XmlReaderSettings s = new System.Xml.XmlReaderSettings()
            {
                CheckCharacters = false
            };

            string innhold = "";

            using (System.Xml.XmlReader r = System.Xml.XmlReader.Create(fil, s))
            {
                while (r.Read())
                {
                    if (r.NodeType == System.Xml.XmlNodeType.Element && r.LocalName == "MsgInfo")
                    {
                        // Outer XML keeps the MsgInfo tags themselves, so the text can go straight
                        // to the serializer as a whole element.
                        innhold = r.ReadOuterXml();
                        break;
                    }
                }
            }

            return innhold;
        }

        // henter alt mellom <MsgInfo></MsgInfo> og returnerer som objekt
        public static Xsd.Messages.Felles.MsgInfo GetMsgInfoObject(string fil)
        {
            string innhold = GetMsgInfoString(fil);
            // The scan gives an empty string only when no MsgInfo element occurred, so that case
            // maps to null rather than to a deserialize failure.
            if (innhold == "")
                return null;

            XmlSerializer xmlSer = new XmlSerializer(typeof(Xsd.Messages.Felles.MsgInfo));
            return (Xsd.Messages.Felles.MsgInfo)xmlSer.Deserialize(new StringReader(innhold));
        }
    }
}
