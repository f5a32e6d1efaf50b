/*
 * Returns the inner markup of the first PatientReport element in an XML file, meaning its children
 * only, without the element's own tags. It returns an empty string if the file has no such
 * element.
 */
using System;
using System.IO;
using System.Xml.Serialization;

namespace QuaneRen.Common.Convert
{
    static class PatientReport
    {
        // henter alt mellom <PatientReport></PatientReport> og returnerer som string
        public static string GetInnerPatientReportString(string fil)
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
                    // The local-name match ignores any namespace prefix, and reading stops at the
                    // first hit, so later PatientReport elements are skipped.
                    if (r.NodeType == System.Xml.XmlNodeType.Element && r.LocalName == "PatientReport")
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
