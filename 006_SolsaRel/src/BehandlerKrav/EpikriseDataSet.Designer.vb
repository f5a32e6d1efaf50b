Namespace BehandlerKrav
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
     Serializable(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false)>  _
    Public Class Behandling

        Private kodeEgenandelField As CS

        Private diagnoseField() As CV

        Private tilsagnTKField As CS

        Private sykdomslistepunktField As String

        Private henvisningsDatoField As Date

        Private henvisningsDatoFieldSpecified As Boolean

        Private henvisningsIdField As String

        Private henvisningsDiagnoseField() As CV

        Private operasjonsDatoField As Date

        Private operasjonsDatoFieldSpecified As Boolean

        Private behandlingsNrField As Integer

        Private behandlingsNrFieldSpecified As Boolean

        Private behandleridentField As Ident

        Private relatertBehandlerField As String

        Private moderasjonskodeField As CS

        Private behandlingsformField As CS

        Private tannField() As CS

        Private rettighetsvurdertAvField As String

        Private rettighetsvurdertDatoField As Date

        Private rettighetsvurdertDatoFieldSpecified As Boolean

        Private prosedyrekodeField() As Prosedyrekode

        Private takstField() As Takst

        Private sumKravField As BehandlingSumKrav

        Public Property KodeEgenandel() As CS
            Get
                Return Me.kodeEgenandelField
            End Get
            Set(ByVal value As CS)
                Me.kodeEgenandelField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Diagnose")>
        Public Property Diagnose() As CV()
            Get
                Return Me.diagnoseField
            End Get
            Set(ByVal value As CV())
                Me.diagnoseField = value
            End Set
        End Property

        Public Property TilsagnTK() As CS
            Get
                Return Me.tilsagnTKField
            End Get
            Set(ByVal value As CS)
                Me.tilsagnTKField = value
            End Set
        End Property

        Public Property Sykdomslistepunkt() As String
            Get
                Return Me.sykdomslistepunktField
            End Get
            Set(ByVal value As String)
                Me.sykdomslistepunktField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property HenvisningsDato() As Date
            Get
                Return Me.henvisningsDatoField
            End Get
            Set(ByVal value As Date)
                Me.henvisningsDatoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property HenvisningsDatoSpecified() As Boolean
            Get
                Return Me.henvisningsDatoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.henvisningsDatoFieldSpecified = value
            End Set
        End Property

        Public Property HenvisningsId() As String
            Get
                Return Me.henvisningsIdField
            End Get
            Set(ByVal value As String)
                Me.henvisningsIdField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HenvisningsDiagnose")>
        Public Property HenvisningsDiagnose() As CV()
            Get
                Return Me.henvisningsDiagnoseField
            End Get
            Set(ByVal value As CV())
                Me.henvisningsDiagnoseField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property OperasjonsDato() As Date
            Get
                Return Me.operasjonsDatoField
            End Get
            Set(ByVal value As Date)
                Me.operasjonsDatoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property OperasjonsDatoSpecified() As Boolean
            Get
                Return Me.operasjonsDatoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.operasjonsDatoFieldSpecified = value
            End Set
        End Property

        Public Property BehandlingsNr() As Integer
            Get
                Return Me.behandlingsNrField
            End Get
            Set(ByVal value As Integer)
                Me.behandlingsNrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property BehandlingsNrSpecified() As Boolean
            Get
                Return Me.behandlingsNrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.behandlingsNrFieldSpecified = value
            End Set
        End Property

        Public Property Behandlerident() As Ident
            Get
                Return Me.behandleridentField
            End Get
            Set(ByVal value As Ident)
                Me.behandleridentField = value
            End Set
        End Property

        Public Property RelatertBehandler() As String
            Get
                Return Me.relatertBehandlerField
            End Get
            Set(ByVal value As String)
                Me.relatertBehandlerField = value
            End Set
        End Property

        Public Property Moderasjonskode() As CS
            Get
                Return Me.moderasjonskodeField
            End Get
            Set(ByVal value As CS)
                Me.moderasjonskodeField = value
            End Set
        End Property

        Public Property Behandlingsform() As CS
            Get
                Return Me.behandlingsformField
            End Get
            Set(ByVal value As CS)
                Me.behandlingsformField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Tann")>
        Public Property Tann() As CS()
            Get
                Return Me.tannField
            End Get
            Set(ByVal value As CS())
                Me.tannField = value
            End Set
        End Property

        Public Property RettighetsvurdertAv() As String
            Get
                Return Me.rettighetsvurdertAvField
            End Get
            Set(ByVal value As String)
                Me.rettighetsvurdertAvField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
        Public Property RettighetsvurdertDato() As Date
            Get
                Return Me.rettighetsvurdertDatoField
            End Get
            Set(ByVal value As Date)
                Me.rettighetsvurdertDatoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>
        Public Property RettighetsvurdertDatoSpecified() As Boolean
            Get
                Return Me.rettighetsvurdertDatoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.rettighetsvurdertDatoFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Prosedyrekode")>
        Public Property Prosedyrekode() As Prosedyrekode()
            Get
                Return Me.prosedyrekodeField
            End Get
            Set(ByVal value As Prosedyrekode())
                Me.prosedyrekodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Takst")>
        Public Property Takst() As Takst()
            Get
                Return Me.takstField
            End Get
            Set(ByVal value As Takst())
                Me.takstField = value
            End Set
        End Property

        Public Property SumKrav() As BehandlingSumKrav
            Get
                Return Me.sumKravField
            End Get
            Set(ByVal value As BehandlingSumKrav)
                Me.sumKravField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
     Serializable(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false)>  _
    Public Class Prosedyrekode

        Private kodeverkField As String

        Private kodeField As String

        Public Property Kodeverk() As String
            Get
                Return Me.kodeverkField
            End Get
            Set(ByVal value As String)
                Me.kodeverkField = value
            End Set
        End Property

        Public Property Kode() As String
            Get
                Return Me.kodeField
            End Get
            Set(ByVal value As String)
                Me.kodeField = value
            End Set
        End Property
    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
     Serializable(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false)>  _
    Public Class Takst

        Private verdiField As MO

        Private kodeField As String

        Private antallField As Integer

        Public Property Verdi() As MO
            Get
                Return Me.verdiField
            End Get
            Set(ByVal value As MO)
                Me.verdiField = value
            End Set
        End Property

        Public Property Kode() As String
            Get
                Return Me.kodeField
            End Get
            Set(ByVal value As String)
                Me.kodeField = value
            End Set
        End Property

        Public Property Antall() As Integer
            Get
                Return Me.antallField
            End Get
            Set(ByVal value As Integer)
                Me.antallField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
     Serializable(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20")>  _
    Public Class BehandlingSumKrav

        Private egenandelHonorarField As MO

        Private refusjonField As MO

        Public Property EgenandelHonorar() As MO
            Get
                Return Me.egenandelHonorarField
            End Get
            Set(ByVal value As MO)
                Me.egenandelHonorarField = value
            End Set
        End Property

        Public Property Refusjon() As MO
            Get
                Return Me.refusjonField
            End Get
            Set(ByVal value As MO)
                Me.refusjonField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
     Serializable(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false)>  _
    Public Class Krav

        Private antallRegningerField As Integer

        Private sumKravSamletField As MO

        Public Property AntallRegninger() As Integer
            Get
                Return Me.antallRegningerField
            End Get
            Set(ByVal value As Integer)
                Me.antallRegningerField = value
            End Set
        End Property

        Public Property SumKravSamlet() As MO
            Get
                Return Me.sumKravSamletField
            End Get
            Set(ByVal value As MO)
                Me.sumKravSamletField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
     Serializable(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThrough(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false)>  _
    Public Class Norakokode

        Private verdiField As MO

        Private kodeField As String

        Public Property Verdi() As MO
            Get
                Return Me.verdiField
            End Get
            Set(ByVal value As MO)
                Me.verdiField = value
            End Set
        End Property

        Public Property Kode() As String
            Get
                Return Me.kodeField
            End Get
            Set(ByVal value As String)
                Me.kodeField = value
            End Set
        End Property
    End Class
End Namespace
Namespace MsgHead
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class MsgHead

        Private msgInfoField As MsgInfo

        Private itemsField() As Object

        Public Property MsgInfo() As MsgInfo
            Get
                Return Me.msgInfoField
            End Get
            Set
                Me.msgInfoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Document", GetType(Document)),  _
         System.Xml.Serialization.XmlElementAttribute("PatientReport", GetType(PatientReport))>  _
        Public Property Items() As Object()
            Get
                Return Me.itemsField
            End Get
            Set
                Me.itemsField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class MsgInfo

        Private typeField As CS

        Private mIGversionField As String

        Private genDateField As Date

        Private msgIdField As String

        Private processingStatusField As CS

        Private requestedPriorityField As CS

        Private ackField As CS

        Private conversationRefField As ConversationRef

        Private senderField As Sender

        Private receiverField As Receiver

        Private otherReceiverField() As OtherReceiver

        Private patientField As Patient

        Public Sub New()
            MyBase.New
            Me.mIGversionField = "v1.2 2006-05-24"
        End Sub

        Public Property Type() As CS
            Get
                Return Me.typeField
            End Get
            Set
                Me.typeField = value
            End Set
        End Property

        Public Property MIGversion() As String
            Get
                Return Me.mIGversionField
            End Get
            Set
                Me.mIGversionField = value
            End Set
        End Property

        Public Property GenDate() As Date
            Get
                Return Me.genDateField
            End Get
            Set
                Me.genDateField = value
            End Set
        End Property

        Public Property MsgId() As String
            Get
                Return Me.msgIdField
            End Get
            Set
                Me.msgIdField = value
            End Set
        End Property

        Public Property ProcessingStatus() As CS
            Get
                Return Me.processingStatusField
            End Get
            Set
                Me.processingStatusField = value
            End Set
        End Property

        Public Property RequestedPriority() As CS
            Get
                Return Me.requestedPriorityField
            End Get
            Set
                Me.requestedPriorityField = value
            End Set
        End Property

        Public Property Ack() As CS
            Get
                Return Me.ackField
            End Get
            Set
                Me.ackField = value
            End Set
        End Property

        Public Property ConversationRef() As ConversationRef
            Get
                Return Me.conversationRefField
            End Get
            Set
                Me.conversationRefField = value
            End Set
        End Property

        Public Property Sender() As Sender
            Get
                Return Me.senderField
            End Get
            Set
                Me.senderField = value
            End Set
        End Property

        Public Property Receiver() As Receiver
            Get
                Return Me.receiverField
            End Get
            Set
                Me.receiverField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("OtherReceiver")>  _
        Public Property OtherReceiver() As OtherReceiver()
            Get
                Return Me.otherReceiverField
            End Get
            Set
                Me.otherReceiverField = value
            End Set
        End Property

        Public Property Patient() As Patient
            Get
                Return Me.patientField
            End Get
            Set
                Me.patientField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24")>  _
    Public Class CS

        Private vField As String

        Private dnField As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property V() As String
            Get
                Return Me.vField
            End Get
            Set
                Me.vField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DN() As String
            Get
                Return Me.dnField
            End Get
            Set
                Me.dnField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24")>  _
    Public Class TS

        Private vField As String

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property V() As String
            Get
                Return Me.vField
            End Get
            Set
                Me.vField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24")>  _
    Public Class URL

        Private vField As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="anyURI")>  _
        Public Property V() As String
            Get
                Return Me.vField
            End Get
            Set
                Me.vField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24")>  _
    Public Class TeleCom

        Private typeTelecomField As CS

        Private teleAddressField As URL

        Public Property TypeTelecom() As CS
            Get
                Return Me.typeTelecomField
            End Get
            Set
                Me.typeTelecomField = value
            End Set
        End Property

        Public Property TeleAddress() As URL
            Get
                Return Me.teleAddressField
            End Get
            Set
                Me.teleAddressField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24")>  _
    Public Class Address

        Private typeAddressField As CS

        Private streetAdrField As String

        Private postalCodeField As String

        Private cityField As String

        Private postboxField As String

        Private countyField As CS

        Private countryField As CS

        Public Property TypeAddress() As CS
            Get
                Return Me.typeAddressField
            End Get
            Set
                Me.typeAddressField = value
            End Set
        End Property

        Public Property StreetAdr() As String
            Get
                Return Me.streetAdrField
            End Get
            Set
                Me.streetAdrField = value
            End Set
        End Property

        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property

        Public Property City() As String
            Get
                Return Me.cityField
            End Get
            Set
                Me.cityField = value
            End Set
        End Property

        Public Property Postbox() As String
            Get
                Return Me.postboxField
            End Get
            Set
                Me.postboxField = value
            End Set
        End Property

        Public Property County() As CS
            Get
                Return Me.countyField
            End Get
            Set
                Me.countyField = value
            End Set
        End Property

        Public Property Country() As CS
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24")>  _
    Public Class Ident

        Private idField As String

        Private typeIdField As CV

        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property

        Public Property TypeId() As CV
            Get
                Return Me.typeIdField
            End Get
            Set
                Me.typeIdField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24")>  _
    Public Class CV

        Private vField As String

        Private sField As String

        Private dnField As String

        Private otField As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property V() As String
            Get
                Return Me.vField
            End Get
            Set
                Me.vField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="token")>  _
        Public Property S() As String
            Get
                Return Me.sField
            End Get
            Set
                Me.sField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property DN() As String
            Get
                Return Me.dnField
            End Get
            Set
                Me.dnField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property OT() As String
            Get
                Return Me.otField
            End Get
            Set
                Me.otField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class ConversationRef

        Private refToParentField As String

        Private refToConversationField As String

        Public Property RefToParent() As String
            Get
                Return Me.refToParentField
            End Get
            Set
                Me.refToParentField = value
            End Set
        End Property

        Public Property RefToConversation() As String
            Get
                Return Me.refToConversationField
            End Get
            Set
                Me.refToConversationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class Sender

        Private comMethodField As CS

        Private organisationField As Organisation

        Public Property ComMethod() As CS
            Get
                Return Me.comMethodField
            End Get
            Set
                Me.comMethodField = value
            End Set
        End Property

        Public Property Organisation() As Organisation
            Get
                Return Me.organisationField
            End Get
            Set
                Me.organisationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class Organisation

        Private organisationNameField As String

        Private typeOrganisationField As CV

        Private identField() As Ident

        Private addressField As Address

        Private teleComField() As TeleCom

        Private organisation1Field As Organisation

        Private healthcareProfessionalField As HealthcareProfessional

        Public Property OrganisationName() As String
            Get
                Return Me.organisationNameField
            End Get
            Set
                Me.organisationNameField = value
            End Set
        End Property

        Public Property TypeOrganisation() As CV
            Get
                Return Me.typeOrganisationField
            End Get
            Set
                Me.typeOrganisationField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Ident")>  _
        Public Property Ident() As Ident()
            Get
                Return Me.identField
            End Get
            Set
                Me.identField = value
            End Set
        End Property

        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TeleCom")>  _
        Public Property TeleCom() As TeleCom()
            Get
                Return Me.teleComField
            End Get
            Set
                Me.teleComField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Organisation")>  _
        Public Property Organisation1() As Organisation
            Get
                Return Me.organisation1Field
            End Get
            Set
                Me.organisation1Field = value
            End Set
        End Property

        Public Property HealthcareProfessional() As HealthcareProfessional
            Get
                Return Me.healthcareProfessionalField
            End Get
            Set
                Me.healthcareProfessionalField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class HealthcareProfessional

        Private typeHealthcareProfessionalField As CS

        Private roleToPatientField As CV

        Private familyNameField As String

        Private middleNameField As String

        Private givenNameField As String

        Private dateOfBirthField As Date

        Private dateOfBirthFieldSpecified As Boolean

        Private sexField As CS

        Private nationalityField As CS

        Private identField() As Ident

        Private addressField As Address

        Private teleComField() As TeleCom

        Public Property TypeHealthcareProfessional() As CS
            Get
                Return Me.typeHealthcareProfessionalField
            End Get
            Set
                Me.typeHealthcareProfessionalField = value
            End Set
        End Property

        Public Property RoleToPatient() As CV
            Get
                Return Me.roleToPatientField
            End Get
            Set
                Me.roleToPatientField = value
            End Set
        End Property

        Public Property FamilyName() As String
            Get
                Return Me.familyNameField
            End Get
            Set
                Me.familyNameField = value
            End Set
        End Property

        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property

        Public Property GivenName() As String
            Get
                Return Me.givenNameField
            End Get
            Set
                Me.givenNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DateOfBirth() As Date
            Get
                Return Me.dateOfBirthField
            End Get
            Set
                Me.dateOfBirthField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateOfBirthSpecified() As Boolean
            Get
                Return Me.dateOfBirthFieldSpecified
            End Get
            Set
                Me.dateOfBirthFieldSpecified = value
            End Set
        End Property

        Public Property Sex() As CS
            Get
                Return Me.sexField
            End Get
            Set
                Me.sexField = value
            End Set
        End Property

        Public Property Nationality() As CS
            Get
                Return Me.nationalityField
            End Get
            Set
                Me.nationalityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Ident")>  _
        Public Property Ident() As Ident()
            Get
                Return Me.identField
            End Get
            Set
                Me.identField = value
            End Set
        End Property

        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TeleCom")>  _
        Public Property TeleCom() As TeleCom()
            Get
                Return Me.teleComField
            End Get
            Set
                Me.teleComField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class Receiver

        Private comMethodField As CS

        Private organisationField As Organisation

        Public Property ComMethod() As CS
            Get
                Return Me.comMethodField
            End Get
            Set
                Me.comMethodField = value
            End Set
        End Property

        Public Property Organisation() As Organisation
            Get
                Return Me.organisationField
            End Get
            Set
                Me.organisationField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class OtherReceiver

        Private comMethodField As CS

        Private roleReceiverField As CS

        Private itemField As Object

        Public Property ComMethod() As CS
            Get
                Return Me.comMethodField
            End Get
            Set
                Me.comMethodField = value
            End Set
        End Property

        Public Property RoleReceiver() As CS
            Get
                Return Me.roleReceiverField
            End Get
            Set
                Me.roleReceiverField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("HealthcareProfessional", GetType(HealthcareProfessional)),  _
         System.Xml.Serialization.XmlElementAttribute("Organisation", GetType(Organisation)),  _
         System.Xml.Serialization.XmlElementAttribute("Patient", GetType(Patient)),  _
         System.Xml.Serialization.XmlElementAttribute("Person", GetType(Person))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisible(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class Patient

        Private familyNameField As String

        Private middleNameField As String

        Private givenNameField As String

        Private dateOfBirthField As Date

        Private dateOfBirthFieldSpecified As Boolean

        Private sexField As CS

        Private nationalityField As CS

        Private identField() As Ident

        Private addressField As Address

        Private teleComField() As TeleCom

        Public Property FamilyName() As String
            Get
                Return Me.familyNameField
            End Get
            Set
                Me.familyNameField = value
            End Set
        End Property

        Public Property MiddleName() As String
            Get
                Return Me.middleNameField
            End Get
            Set
                Me.middleNameField = value
            End Set
        End Property

        Public Property GivenName() As String
            Get
                Return Me.givenNameField
            End Get
            Set
                Me.givenNameField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property DateOfBirth() As Date
            Get
                Return Me.dateOfBirthField
            End Get
            Set
                Me.dateOfBirthField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DateOfBirthSpecified() As Boolean
            Get
                Return Me.dateOfBirthFieldSpecified
            End Get
            Set
                Me.dateOfBirthFieldSpecified = value
            End Set
        End Property

        Public Property Sex() As CS
            Get
                Return Me.sexField
            End Get
            Set
                Me.sexField = value
            End Set
        End Property

        Public Property Nationality() As CS
            Get
                Return Me.nationalityField
            End Get
            Set
                Me.nationalityField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("Ident")>  _
        Public Property Ident() As Ident()
            Get
                Return Me.identField
            End Get
            Set
                Me.identField = value
            End Set
        End Property

        Public Property Address() As Address
            Get
                Return Me.addressField
            End Get
            Set
                Me.addressField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("TeleCom")>  _
        Public Property TeleCom() As TeleCom()
            Get
                Return Me.teleComField
            End Get
            Set
                Me.teleComField = value
            End Set
        End Property
    End Class

End Namespace
