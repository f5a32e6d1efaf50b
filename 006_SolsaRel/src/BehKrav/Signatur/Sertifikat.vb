' Signs an XML string with an enveloped XML-DSig signature, using a certificate taken from the
' current user's personal store. SignerXMLinnhold rewrites one Type element value and then asks
' GetCertificate for a certificate. Only when that certificate has a private key does it load the
' text into a whitespace-preserving document and pass it to SignXml, which appends the Signature
' element under the root. GetCertificate applies the filters set through the four properties, so
' those must be set before signing. The caller gets "I" when no certificate is found, an empty
' string when it has no private key, or the signed XML.
Namespace BehKrav.Signatur
    Class Sertifikat
#Region "Class variabler"
        Dim _findByIssuerName As String = ""
        Dim _keyUsageNonRepudiation As Boolean = False
        Dim _filterOutExpiredCertificates As Boolean = False
        Dim _filterOnlyValidAndNotExpiredCertificates As Boolean = False
#End Region
#Region "Properties"
        Property FindByIssuerName As String
            Get
                Return _findByIssuerName
            End Get
            Set
                _findByIssuerName = Value
            End Set
        End Property
        Property KeyUsageNonRepudiation As Boolean
            Get
                Return _keyUsageNonRepudiation
            End Get
            Set
                _keyUsageNonRepudiation = Value
            End Set
        End Property
        Property FilterOutExpiredCertificates As Boolean
            Get
                Return _filterOutExpiredCertificates
            End Get
            Set
                _filterOutExpiredCertificates = Value
            End Set
        End Property
        Property FilterOnlyValidAndNotExpiredCertificates As Boolean
            Get
                Return _filterOnlyValidAndNotExpiredCertificates
            End Get
            Set
                _filterOnlyValidAndNotExpiredCertificates = Value
            End Set
        End Property

#End Region

        Public Function SignerXMLinnhold(_xmlInnhold As String) As String
            Dim _ret As String = ""
            ' Exact literal replacement: other spacing or quoting of the element is left alone. It
            ' runs before signing, so the new value is covered by the signature.
            Dim _uSigXML As String = _xmlInnhold.Replace("<Type V=""DFOM"" />", "<Type V=""FOM"" />")

            Dim sertifikat As Security.Cryptography.X509Certificates.X509Certificate2 = GetCertificate()
            If sertifikat Is Nothing Then
                Return "I" ' Sertifikat ikke funnet
            Else
                ' Without a private key the function falls through and returns the empty string,
                ' which keeps that case apart from the "I" result.
                If sertifikat.HasPrivateKey Then
                    ' Preserving whitespace keeps the document text unchanged, so a verifier that
                    ' loads the same text computes the same digest.
                    Dim signedFOMv12xmlDoc As Xml.XmlDocument = New Xml.XmlDocument With {
                        .PreserveWhitespace = True
                    }
                    Dim stringReader As IO.StringReader = New IO.StringReader(_uSigXML)
                    signedFOMv12xmlDoc.Load(stringReader)
                    SignXml(signedFOMv12xmlDoc, sertifikat)
                    _ret = signedFOMv12xmlDoc.OuterXml
                End If
            End If
            Return _ret
        End Function

        Private Sub SignXml(xmlDoc As Xml.XmlDocument, certificate As Security.Cryptography.X509Certificates.X509Certificate2)

            If xmlDoc Is Nothing Then
                Throw New ArgumentException("xmlDoc")
            End If
            If certificate Is Nothing Then
                Throw New ArgumentException("certificate")
            End If

            ' Set again so whitespace is kept even when a caller passes a document loaded without
            ' this setting.
            xmlDoc.PreserveWhitespace = True

            Dim signedXml As Security.Cryptography.Xml.SignedXml = New Security.Cryptography.Xml.SignedXml(xmlDoc)

            ' Add the key to the SignedXml document.
            signedXml.SigningKey = certificate.PrivateKey

            ' Create a reference to be signed.
            Dim reference As Security.Cryptography.Xml.Reference = New Security.Cryptography.Xml.Reference()
            ' An empty Uri points the reference at the whole document that will contain the
            ' signature.
            reference.Uri = ""

            ' Add an enveloped transformation to the reference.
            Dim env As Security.Cryptography.Xml.XmlDsigEnvelopedSignatureTransform = New Security.Cryptography.Xml.XmlDsigEnvelopedSignatureTransform()
            ' Removes the Signature element from the digest input; without it, appending the
            ' signature into the signed document would break its own digest.
            reference.AddTransform(env)

            ' Add a canonicalization transform to the reference.
            Dim exc As Security.Cryptography.Xml.XmlDsigC14NTransform = New Security.Cryptography.Xml.XmlDsigC14NTransform()
            ' Adds inclusive canonical XML without comments, so comment nodes do not affect the
            ' digest.
            reference.AddTransform(exc)

            ' Add the reference to the SignedXml object.
            signedXml.AddReference(reference)

            ' Create a new KeyInfo object.
            Dim keyInfo As Security.Cryptography.Xml.KeyInfo = New Security.Cryptography.Xml.KeyInfo()

            ' Add a keyInfo clause containing the signer's public key.
            keyInfo.AddClause(New Security.Cryptography.Xml.RSAKeyValue(certificate.PrivateKey))

            ' Load the certificate into a KeyInfoX509Data object
            ' and add it to the KeyInfo object.
            keyInfo.AddClause(New Security.Cryptography.Xml.KeyInfoX509Data(certificate))

            ' Add the KeyInfo object to the SignedXml object.
            signedXml.KeyInfo = keyInfo
            ' The reference and KeyInfo must be in place before this call; GetXml below then
            ' returns the complete Signature element.
            signedXml.ComputeSignature()

            ' Get the XML representation of the signature and save
            ' it to an XmlElement object.
            Dim xmlDigitalSignature As Xml.XmlElement = signedXml.GetXml()

            ' Append the element to the XML document.
            xmlDoc.DocumentElement.AppendChild(xmlDoc.ImportNode(xmlDigitalSignature, True))

        End Sub

        Private Function GetCertificate() As Security.Cryptography.X509Certificates.X509Certificate2

            Dim store As Security.Cryptography.X509Certificates.X509Store = New Security.Cryptography.X509Certificates.X509Store(Security.Cryptography.X509Certificates.StoreName.My, Security.Cryptography.X509Certificates.StoreLocation.CurrentUser)
            ' OpenExistingOnly makes Open throw if the store is missing instead of creating it.
            store.Open(Security.Cryptography.X509Certificates.OpenFlags.OpenExistingOnly)
            ' A copy, since Mono's Close empties the collection Certificates handed out.
            Dim certificates As New Security.Cryptography.X509Certificates.X509Certificate2Collection(store.Certificates)
            store.Close()

            ' With validOnly False this keeps only certificates whose validity period includes the
            ' current local time.
            If _filterOutExpiredCertificates Then certificates = certificates.Find(Security.Cryptography.X509Certificates.X509FindType.FindByTimeValid, DateTime.Now, False)
            ' validOnly True also requires chain validation to pass; when both flags are set, this
            ' runs on the result of the line above.
            If _filterOnlyValidAndNotExpiredCertificates Then certificates = certificates.Find(Security.Cryptography.X509Certificates.X509FindType.FindByTimeValid, DateTime.Now, True)
            ' These finds also pass validOnly True, so setting an issuer name or key usage also
            ' drops certificates that fail validation.
            If _findByIssuerName.Length > 0 Then certificates = certificates.Find(Security.Cryptography.X509Certificates.X509FindType.FindByIssuerName, _findByIssuerName, True)
            If _keyUsageNonRepudiation Then certificates = certificates.Find(Security.Cryptography.X509Certificates.X509FindType.FindByKeyUsage, Security.Cryptography.X509Certificates.X509KeyUsageFlags.NonRepudiation, True)

            ' A dialog is shown only when several certificates remain; a single match is used
            ' without asking. If the user cancels, the returned collection is empty and the caller
            ' gets "I".
            If certificates.Count > 1 Then
                certificates = Security.Cryptography.X509Certificates.X509Certificate2UI.SelectFromCollection(certificates, "Velg sertifikat", "Vennligst velg et sertifikat for signering", Security.Cryptography.X509Certificates.X509SelectionFlag.SingleSelection)
            End If

            If certificates.Count = 0 Then
                Return Nothing
            Else
                ' After a selection the collection holds at most one certificate, so the first
                ' element is the chosen one.
                Return certificates(0)
            End If
        End Function
    End Class
End Namespace
