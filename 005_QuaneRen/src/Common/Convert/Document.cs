/*
 * Returns the markup inside the first Document element of an XML file, without the Document tags
 * themselves, or an empty string if no such element occurs.
 */
using System.Xml;

namespace QuaneRen.Common.Convert
{
    public static class Document
    {
        // henter alt mellom <Document></Document> og returnerer som string
        public static string GetInnerDocumentString(string fil)
        {
            // Reading with CheckCharacters off keeps characters that are illegal in XML from
            // aborting the scan.
            XmlReaderSettings s = new XmlReaderSettings()
            {
                CheckCharacters = false
            };

            string innhold = "";

            using (XmlReader r = XmlReader.Create(fil, s))
            {
                while (r.Read())
                {
                    if (r.NodeType == XmlNodeType.Element && r.LocalName == "Document")
                    {
                        innhold = r.ReadInnerXml();
                        break;
                    }
                }
            }

            return innhold;
        }
    }
}
