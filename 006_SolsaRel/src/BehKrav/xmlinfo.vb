' Lets a COM client set configuration values and build a message. Most setters pass their values
' straight into Felles rather than storing them on this object. Only HodeMeldingsType and the
' owner window handle stay on the instance. GetMessage shows a progress form owned by the host
' window, loads data, builds the claim XML and then the header XML, and puts the claim inside the
' header's Content element. GetSignedMessage builds that message and signs it. Set the properties
' before calling GetMessage, because the build reads them during that call.
Imports SolsaRel.BehKrav


Namespace BehKrav
''' <summary>
''' ComClass uses the three GUID constants below as the class, interface and events identities that
''' COM clients bind to.
''' </summary>
<ComClass(xmlinfo.ClassId, xmlinfo.InterfaceId, xmlinfo.EventsId)> _
Public Class xmlinfo

#Region " COM GUIDs "
    ' These  GUIDs provide the COM identity for this class 
    ' and its COM interfaces. If you change them, existing 
    ' clients will no longer be able to access the class.
    Public Const ClassId As String = "CDE5B7E8-D916-496F-A847-330E1E30563B"
    Public Const InterfaceId As String = "A02532C9-AD10-4382-B96D-62D1E59C084C"
    Public Const EventsId As String = "E443E390-6174-4CA1-B093-6485B488F00E"
#End Region


    ''' <summary>
    ''' Fylles med eierHWND parameter, cf. Fremdrift
    ''' </summary>
    Private _motherHWND As Integer = 0

    ''' <summary>
    ''' Each T_ property is write-only and stores its value on Felles, so the value outlives this
    ''' object and is read from there when the message is built.
    ''' </summary>
    Public WriteOnly Property T_HJEMMEBEHANDLINGSTAKSTKODE() As String
        Set(ByVal value As String)
            Felles.T_HJEMMEBEHANDLINGSTAKSTKODE = value

        End Set
    End Property

    Public WriteOnly Property T_KVITTERINGSTAKSTKODE1() As String
        Set(ByVal value As String)
            Felles.T_KVITTERINGSTAKSTKODE1 = value

        End Set
    End Property
    Public WriteOnly Property T_KVITTERINGSTAKSTKODE2() As String
        Set(ByVal value As String)
            Felles.T_KVITTERINGSTAKSTKODE2 = value

        End Set
    End Property
    Public WriteOnly Property T_OSLOTILLEGGTAKSTKODE1() As String
        Set(ByVal value As String)
            Felles.T_OSLOTILLEGGTAKSTKODE1 = value

        End Set
    End Property
    Public WriteOnly Property T_OSLOTILLEGGTAKSTKODE2() As String
        Set(ByVal value As String)
            Felles.T_OSLOTILLEGGTAKSTKODE2 = value

        End Set
    End Property
    Public WriteOnly Property T_OSLOTILLEGGTAKSTKODEKOMMUNE() As String
        Set(ByVal value As String)
            Felles.T_OSLOTILLEGGTAKSTKODEKOMMUNE = value

        End Set
    End Property
    Public WriteOnly Property T_REISEPRKMTAKSTKODE() As String
        Set(ByVal value As String)
            Felles.T_REISEPRKMTAKSTKODE = value

        End Set
    End Property
    Public WriteOnly Property T_OFFENTLIGKOMMTAKSTKODE() As String
        Set(ByVal value As String)
            Felles.T_OFFENTLIGKOMMTAKSTKODE = value

        End Set
    End Property
    Public WriteOnly Property T_OFFENTLIGKOMMOVERTAKSTKODE() As String
        Set(ByVal value As String)
            Felles.T_OFFENTLIGKOMMOVERTAKSTKODE = value

        End Set
    End Property
    Public WriteOnly Property T_REISETILLEGGANNENFORSTETAKSTKODE() As String
        Set(ByVal value As String)
            Felles.T_REISETILLEGGANNENFORSTETAKSTKODE = value
        End Set
    End Property
    Public WriteOnly Property T_REISETILLEGGANNENANDRETAKSTKODE() As String
        Set(ByVal value As String)
            Felles.T_REISETILLEGGANNENANDRETAKSTKODE = value
        End Set
    End Property
    ''' <summary>
    ''' Follows the same write-only pattern as the code properties above, but takes an Integer.
    ''' </summary>
    Public WriteOnly Property T_KILOMETERGRENSE() As Integer

        Set(ByVal value As Integer)
            Felles.T_KILOMETERGRENSE = value
        End Set
    End Property

    ''' <summary>
    ''' Filinneholdende database for kunnder
    ''' </summary>
    Public WriteOnly Property SetDataFile() As String
        Set(ByVal value As String)

            ' SetDataFile is a write-only property despite its name; assign it a path, do not call
            ' it.
            Felles.DataBaseFil = value
        End Set
    End Property
    ''' <summary>
    ''' Angir filen som holder epost innstillingene
    ''' </summary>
    Public Property SetSystemFile() As String
        Get

            Return Felles.SystemFil
        End Get
        Set(ByVal Value As String)
            Felles.SystemFil = Value
        End Set
    End Property
    ''' <summary>
    ''' Angir databasekoling for personal-fil
    ''' </summary>
    Public Property SetPostFile() As String
        Get

            Return Felles.PostFil

        End Get
        Set(ByVal Value As String)
            Felles.PostFil = Value
        End Set
    End Property


    ''' <summary>
    ''' angir databasekoblingsinfo for regningsfila
    ''' </summary>
    Public Property SetRegningFile() As String
        Get

            Return Felles.RegningFil

        End Get
        Set(ByVal Value As String)
            Felles.RegningFil = Value
        End Set
    End Property
    Public WriteOnly Property SetMotherHWND() As Integer
        Set(ByVal value As Integer)

            ' Stored as an Integer and turned into an IntPtr only when the progress form is shown;
            ' the default 0 becomes IntPtr.Zero.
            _motherHWND = value
        End Set
    End Property

    ''' <summary>
    ''' Sikrer at EPJ kan legge meldingene i en annnen hode type MOR
    ''' </summary>
    Private _HodeMeldingsType As String = "DFOM"
    ''' <summary>
    ''' Unlike the Felles-backed properties, this value lives on the instance and is copied into the
    ''' header builder on every GetMessage call. It defaults to "DFOM".
    ''' </summary>
    Public Property HodeMeldingsType() As String
        Get
            Return _HodeMeldingsType
        End Get
        Set(ByVal value As String)
            _HodeMeldingsType = value
        End Set
    End Property

    Public Property MottakerNavn() As String
        Get
            Return Felles.MottakerNavn
        End Get
        Set(ByVal value As String)
            Felles.MottakerNavn = value
        End Set
    End Property
    Public Property OppgiBehandlerIdent() As Boolean
        Get
            Return Felles.OppgiBehandlerIdent
        End Get
        Set(ByVal value As Boolean)
            Felles.OppgiBehandlerIdent = value
        End Set
    End Property

    Public Property NavnEPJ() As String
        Get
            Return Felles.NavnEPJ
        End Get
        Set(ByVal value As String)
            Felles.NavnEPJ = value
        End Set
    End Property
    Public Property VersjonEPJ() As String
        Get
            Return Felles.VersjonEPJ
        End Get
        Set(ByVal value As String)
            Felles.VersjonEPJ = value
        End Set
    End Property


    ''' <summary>
    ''' Må resettes dersom ny epjversjon som ikke fremstilles automatisk.
    ''' </summary>
    Private _lastGUID As String

    ''' <summary>
    ''' Nothing until a build reaches the header step. If a later build fails before that step, this
    ''' keeps the previous GUID.
    ''' </summary>
    Public ReadOnly Property GetLastGUID() As String
        Get
            Return _lastGUID
        End Get
    End Property


    ''' <summary>
    ''' Runs the full build on every read. Any exception is caught and shown in a message box, and
    ''' the caller then gets an empty string.
    ''' </summary>
    Public ReadOnly Property GetMessage() As String
        Get
            Dim strGetMessage = ""


            Try

                ' Reuses the form if it is still open; the FormClosed handler sets the field to
                ' Nothing, so a closed form is replaced by a new one.
                If _frmFremdrift Is Nothing Then
                    _frmFremdrift = New Fremdrift
                End If
                ' The host's window handle becomes the owner, so the progress form stays in front
                ' of the calling application.
                _frmFremdrift.Show(New windowHandle(New IntPtr(_motherHWND)))

                ' Forces the form to paint now, because the steps below run synchronously on the
                ' same thread and would otherwise leave it blank.
                _frmFremdrift.Refresh()

                '** Behov for at disse dataene blir klargjort.
                Dim fellesDataSetType As New fellesConnectionStrings
                ' The data loading steps run before KlargjoerDataSet and the claim build, which
                ' work on the loaded data.
                fellesDataSetType.FillXMLData()
                '** foreløpig tar den alle filene
                Felles.FillATData()


                '** Utdata oppretting
                Dim utDataSet As New UtData.FillUtData


                Felles.KlargjoerDataSet()
                utDataSet.KlargjorBehandlerkrav()
                ' The claim XML is finished before the header exists and is only inserted into it
                ' afterwards.
                Dim strBehandlerKrav As String = utDataSet.ReturnerBehandlerkravXML()


                Dim hodeDataXml As New Hode.FillHodeData
                '** Overstyrer default type av meldingshode "DFOM" 
                hodeDataXml.HodeMeldingsType = HodeMeldingsType
                ' Header steps run in order: prepare the header, insert the settlement part, then
                ' read out the XML.
                hodeDataXml.KlargjorHode()
                hodeDataXml.SettInnOppgjMelding()
                strGetMessage = hodeDataXml.ReturnerHodeXML
                ' Recorded straight after the header is built, so GetLastGUID matches the message
                ' being returned.
                _lastGUID = hodeDataXml.ReturnerHodeGUID.ToString

                ' Splicing works only if the header contains the exact text "<Content />". For
                ' example, "<Content />" becomes "<Content>", CRLF, the claim XML, CRLF,
                ' "</Content>". Without that exact text, Replace changes nothing and the claim is
                ' left out.
                strGetMessage = strGetMessage.Replace("<Content />", "<Content>" & vbCrLf & strBehandlerKrav & vbCrLf & "</Content>")
                ' Formatting runs on the combined string, so the spliced claim is laid out
                ' together with the header.
                strGetMessage = hodeDataXml.PrettyPrintHodeXML(strGetMessage)


            Catch ex As Exception
                ' Errors are shown and not rethrown. The caller gets "" whenever any step fails.
                strGetMessage = ""
                MessageBox.Show(ex.Message, "Feil", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            ' Runs after both the success path and the error path, so the progress form is closed
            ' whether or not the build worked.
            _frmFremdrift.Close()

            Return strGetMessage
        End Get

    End Property

    ''' <summary>
    ''' Mulighet å få signert xml dokumentet maskinelt.
    ''' </summary>
    Public ReadOnly Property GetSignedMessage(ByVal FindByIssuerName As String, ByVal KeyUsageNonRepudiation As Boolean, ByVal FilterOutExpiredCertificates As Boolean, ByVal FilterOnlyValidAndNotExpiredCertificates As Boolean) As String
        Get
            Dim message As String
            ' An empty result means the build already failed and showed its error, so signing is
            ' skipped.
            message = GetMessage.Trim

            If message.Length = 0 Then
                Return message
            End If

            ' The four arguments are passed unchanged as certificate selection filters.
            Dim sertifikat As New Signatur.Sertifikat With {.FindByIssuerName = FindByIssuerName, .KeyUsageNonRepudiation = KeyUsageNonRepudiation, .FilterOutExpiredCertificates = FilterOutExpiredCertificates, .FilterOnlyValidAndNotExpiredCertificates = FilterOnlyValidAndNotExpiredCertificates}
            message = sertifikat.SignerXMLinnhold(message)

            ' A signer result of exactly "I" means no certificate was chosen; the caller gets ""
            ' and an information box instead of that text.
            If message = "I" Then
                message = ""
                MessageBox.Show("Ingen sertifikat valgt.", "Signering avbrutt", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If

            Return message
        End Get
    End Property

    ''' <summary>
    ''' Same build as the parameterless GetMessage, but it returns the spliced XML without the
    ''' PrettyPrintHodeXML step.
    ''' </summary>
    Public ReadOnly Property GetMessage(_message As String) As String
        Get
            Dim strGetMessage = ""


            Try

                If _frmFremdrift Is Nothing Then
                    _frmFremdrift = New Fremdrift
                End If
                _frmFremdrift.Show(New windowHandle(New IntPtr(_motherHWND)))

                _frmFremdrift.Refresh()

                '** Behov for at disse dataene blir klargjort.
                Dim fellesDataSetType As New fellesConnectionStrings
                fellesDataSetType.FillXMLData()
                '** foreløpig tar den alle filene
                Felles.FillATData()


                '** Utdata oppretting
                Dim utDataSet As New UtData.FillUtData


                Felles.KlargjoerDataSet()
                utDataSet.KlargjorBehandlerkrav()
                Dim strBehandlerKrav As String = utDataSet.ReturnerBehandlerkravXML()


                Dim hodeDataXml As New Hode.FillHodeData
                hodeDataXml.HodeMeldingsType = HodeMeldingsType
                hodeDataXml.KlargjorHode()
                hodeDataXml.SettInnOppgjMelding()
                strGetMessage = hodeDataXml.ReturnerHodeXML
                _lastGUID = hodeDataXml.ReturnerHodeGUID.ToString

                ' Uses the same "<Content />" splice as above; the result is returned unformatted.
                strGetMessage = strGetMessage.Replace("<Content />", "<Content>" & vbCrLf & strBehandlerKrav & vbCrLf & "</Content>")


            Catch ex As Exception
                strGetMessage = ""
                MessageBox.Show(ex.Message, "Feil", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

            _frmFremdrift.Close()


            Return strGetMessage
        End Get

    End Property


    ''' <summary>
    ''' Shared by both GetMessage overloads. WithEvents lets the handler below react when the form
    ''' closes.
    ''' </summary>
    Private WithEvents _frmFremdrift As Fremdrift = Nothing
    Private Sub _frmFremdrift_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles _frmFremdrift.FormClosed
        ' A form closed with Close cannot be shown again, so the field is cleared and the next
        ' build creates a new one.
        _frmFremdrift = Nothing
    End Sub

End Class


End Namespace
