' Builds the message header in the shared BehKrav.Felles.MsgHead object and turns it into XML
' text. KlargjorHode must run first: it replaces MsgInfo, sets type, version, timestamp and a
' fresh message id kept in ReturnerHodeGUID, fills the sender through HentAvsenderData and the
' receiver, and puts a single document reference into Items. SettInnOppgjMelding relies on that
' Items array and attaches an empty content object to its first entry. ReturnerHodeXML then
' serializes the shared object and rewrites the root element's namespace declarations by plain
' string replacement, while PrettyPrintHodeXML only re-indents an XML string it is given.
Imports System.IO.Path
Imports System.Xml.Serialization
Imports SolsaRel.MsgHead
Namespace Hode
Friend Class FillHodeData

    Friend ReadOnly Property ReturnerHodeGUID As System.Guid

    ''' <summary>
    ''' Type av melding
    ''' </summary>
    ''' <value>Type melding som skal sendes</value>
    ''' <returns>Melding som skal sendes</returns>
    ''' <remarks>TVB er velferdsmeldinger og kan ikke sendes ukryptert.</remarks>
    Friend Property HodeMeldingsType As String = "DFOM"


    ''' <summary>
    ''' Returnerer hode meldingen i riktig format.
    ''' </summary>
    ''' <returns>Xml format av melding</returns>
    Friend Function ReturnerHodeXML() As String
        ' The serializer is built from the runtime type of MsgHead, so MsgHead must not be Nothing
        ' here or GetType throws.
        Dim serializer As New XmlSerializer(BehKrav.Felles.MsgHead.GetType())
        Dim xml As String
        ' Utf8StringWriter makes the XML declaration state UTF-8 instead of the UTF-16 that a
        ' plain StringWriter reports.
        Using writer = New Utf8StringWriter()
            serializer.Serialize(writer, BehKrav.Felles.MsgHead)
            xml = writer.ToString()
        End Using

        ' Mono writes xmlns:xsd before xmlns:xsi; this puts them in the order the Replace below looks for.
        xml = xml.Replace("xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance""", "xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema""")
        '!PROBLEMET - Fjerne prefix. Dette er en bug i Microsoft .net
        xml = xml.Replace(
            "<MsgHead xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema"" xmlns=""http://www.kith.no/xmlstds/msghead/2006-05-24"">",
            "<MsgHead xmlns=""http://www.kith.no/xmlstds/msghead/2006-05-24"" xmlns:kith=""http://www.kith.no/xmlstds"" xmlns:xsd=""http://www.w3.org/2001/XMLSchema.xsd"" xmlns:xsi=""http://www.w3.org/2001/XMLSchema-instance"" xsi:schemaLocation=""http://www.kith.no/xmlstds/msghead/2006-05-24 MsgHead-v1_2.xsd"">")

        ' Both replacements match only the exact attribute text. If the serializer writes the root
        ' element any other way, the XML is returned without the kith prefix and
        ' xsi:schemaLocation.
        Return xml
    End Function
    ''' <summary>
    ''' Prettyformater xml for testformål
    ''' </summary>
    ''' <param name="xmlData">Xml data som skal prettyformateres</param>
    ''' <returns>formatert xml</returns>
    Friend Function PrettyPrintHodeXML(ByVal xmlData As String) As String
        Dim xDoc As New Xml.XmlDocument()
        ' Malformed input makes LoadXml throw, so the text should come from ReturnerHodeXML.
        xDoc.LoadXml(xmlData)
        Using sWriter = New System.IO.StringWriter()
            Using xmlTextWriter = New Xml.XmlTextWriter(sWriter)
                With xmlTextWriter
                    .Formatting = Xml.Formatting.Indented
                    xDoc.WriteTo(xmlTextWriter)
                    Return sWriter.ToString()
                End With
            End Using
        End Using
    End Function
    ''' <summary>
    ''' Klargjør hodemeldingen med avsender, mottaker og dokumentreferanse.
    ''' </summary>
    Friend Sub KlargjorHode()
        'Hodemelding
        BehKrav.Felles.MsgHead.MsgInfo = New MsgInfo With {.Type = New CS}
        ' Takes the current HodeMeldingsType, which is "DFOM" unless a caller set it before this
        ' call.
        BehKrav.Felles.MsgHead.MsgInfo.Type.V = Me.HodeMeldingsType
        BehKrav.Felles.MsgHead.MsgInfo.MIGversion = "v1.2 2006-05-24" 'Fast, for å indikere at det er Meldingshode 1.2.
        ' ToString without a format gives the UTC time in the current culture's date format.
        BehKrav.Felles.MsgHead.MsgInfo.GenDate = System.DateTime.UtcNow.ToString

        ' A new GUID is made on every call. ReturnerHodeGUID is only set here, so it is Guid.Empty
        ' before the first call.
        _ReturnerHodeGUID = System.Guid.NewGuid()
        BehKrav.Felles.MsgHead.MsgInfo.MsgId = _ReturnerHodeGUID.ToString()

        Const HERIdent As String = "79768"

        'Sender
        BehKrav.Felles.MsgHead.MsgInfo.Sender = New Sender With {.Organisation = New Organisation()}

        ' A one-element Ident array with a TypeId lets HentAvsenderData write to Ident(0) without
        ' null checks.
        BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.Ident = {New Ident With {.TypeId = New CV()}}
        'Sender
        BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.OrganisationName = ""
        ' These blank values remain whenever HentAvsenderData finds no usable therapist row.
        BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.Ident(0).Id = ""
        BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.Ident(0).TypeId.V = ""
        BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.Ident(0).TypeId.S = ""

        ' Must come after the Ident setup above, because HentAvsenderData writes into Ident(0).
        HentAvsenderData()

        'Mottaker
        BehKrav.Felles.MsgHead.MsgInfo.Receiver = New Receiver() With {.Organisation = New Organisation()}
        BehKrav.Felles.MsgHead.MsgInfo.Receiver.Organisation.Ident = {New Ident With {.TypeId = New CV()}}

        BehKrav.Felles.MsgHead.MsgInfo.Receiver.Organisation.OrganisationName = BehKrav.Felles.MottakerNavn

        BehKrav.Felles.MsgHead.MsgInfo.Receiver.Organisation.Ident(0).Id = HERIdent
        BehKrav.Felles.MsgHead.MsgInfo.Receiver.Organisation.Ident(0).TypeId.V = "HER"

        Dim documentPart As New SolsaRel.MsgHead.Document() With {.RefDoc = New MsgHead.RefDoc()}
        documentPart.RefDoc.MsgType = New MsgHead.CS() With {.V = "XML"}
        ' The document reference gets its own GUID, separate from MsgId.
        documentPart.RefDoc.Id = Guid.NewGuid().ToString()
        documentPart.RefDoc.MimeType = "text/xml"
        ' Items is replaced with exactly one document, which SettInnOppgjMelding later reads as
        ' Items(0).
        BehKrav.Felles.MsgHead.Items = {documentPart}

    End Sub
    ''' <summary>
    ''' Henter avsender data
    ''' </summary>
    Private Sub HentAvsenderData()

        Dim OppgjørMetode As Boolean = True
        ' Only exactly one therapist row is used. With zero or several rows, the sender keeps the
        ' blank values.
        If BehKrav.Felles.ATData.tbl_Terapeuter.Count = 1 Then
            Dim terapeut As ATDataSet.tbl_TerapeuterRow = BehKrav.Felles.ATData.tbl_Terapeuter(0)
            If terapeut IsNot Nothing Then
                If Not terapeut.IsOppgjørsvalgNull Then
                    ' A null Oppgjørsvalg keeps the default True, which chooses the person branch
                    ' below.
                    OppgjørMetode = terapeut.Oppgjørsvalg
                End If
                If Not OppgjørMetode Then
                    'Organisasjonsnavn
                    BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.OrganisationName = CStr(IIf(terapeut.IsFirmanavnNull, "", terapeut.Firmanavn))
                    'Sender ident
                    If Not terapeut.IsOrgNrNull Then
                        With BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.Ident(0)
                            ' For example, "123 456 789 mva" becomes "123456789mva", then
                            ' "123456789MVA", then "123456789".
                            .Id = terapeut.OrgNr.Replace(" ", "").ToUpper.Replace("MVA", "")
                            .TypeId.V = "ENH"
                            .TypeId.DN = "Organisasjonsnummeret i Enhetsregister"
                            .TypeId.S = "2.16.578.1.12.4.1.1.9051"
                        End With
                    End If
                Else
                    ' In the person branch, the therapist's name is used as the organisation name,
                    ' with the national identity number as the ident.
                    BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.OrganisationName = CStr(IIf(terapeut.IsNavnNull, "", terapeut.Navn))
                    If Not terapeut.IsPersonNummerNull Then
                        With BehKrav.Felles.MsgHead.MsgInfo.Sender.Organisation.Ident(0)
                            ' Only spaces are removed, so "010180 12345" becomes "01018012345".
                            .Id = terapeut.PersonNummer.Replace(" ", "")
                            .TypeId.V = "FNR"
                            .TypeId.DN = "Fødselsnummer"
                            .TypeId.S = "2.16.578.1.12.4.1.1.8116"
                        End With
                    End If
                End If
            End If
        End If

    End Sub

    Friend Sub SettInnOppgjMelding()
        Dim DokumentData As New MsgHead.RefDocContent()
        ' Throws if KlargjorHode has not filled Items. Each call replaces any earlier Content with
        ' a new empty object.
        CType(BehKrav.Felles.MsgHead.Items(0).RefDoc, MsgHead.RefDoc).Content = DokumentData
    End Sub
End Class
End Namespace
