' Maps one XML document in a single namespace onto plain objects for XmlSerializer. BehandlerKrav
' is the root element and holds four text elements, a repeated Enkeltregning list, a Krav element
' and two attributes. Each Enkeltregning nests a Patient, a Behandling and a BetaltEgenandel;
' Patient in turn nests CS, Ident and EEA values, and Ident nests a CV. Every property is a bare
' wrapper around its field with no checks, so the object graph that callers build, or that the
' serializer fills, is exactly what gets written or read. Most value-type members that may be
' absent from the XML are paired with an ignored Specified flag, and callers must set that flag
' for the value to be written.
Imports System.Xml.Serialization

Namespace BehandlerKrav

''' <summary>
''' Being anonymous and carrying an XmlRoot, the class is written as a root element named
''' BehandlerKrav in the namespace. Serializable opens the private fields to field-based
''' serializers, DebuggerStepThrough makes the debugger step over the accessors, and
''' ComVisible(False) keeps the type out of COM. Most of the other classes carry the same set of
''' attributes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false),  _
 System.Runtime.InteropServices.ComVisibleAttribute(False)> _
Public Class BehandlerKrav
    
    ''' <summary>
    ''' Avdeling, RESH, Praksistype and Konto carry no XML attribute, so each becomes a child
    ''' element named after its property. A field left Nothing is skipped on output, while an empty
    ''' string still yields an empty element.
    ''' </summary>
    Private _Avdeling As String
    
    Private _RESH As String
    
    Private _Praksistype As String
    
    Private _Konto As String
    
    ''' <summary>
    ''' Because it is marked XmlElement, the array is written as repeated Enkeltregning elements
    ''' directly under the root, with no wrapper element. For example, three items give three
    ''' sibling Enkeltregning elements, and Nothing or a zero-length array writes none.
    ''' </summary>
    Private _Enkeltregning() As Enkeltregning
    
    ''' <summary>
    ''' Krav is written as one nested element and is omitted when Nothing.
    ''' </summary>
    Private _Krav As Krav
    
    ''' <summary>
    ''' navnEPJ and versjonEPJ become attributes on the root element rather than children, so their
    ''' place among the fields does not decide where they appear. A Nothing value omits the
    ''' attribute.
    ''' </summary>
    Private _navnEPJ As String
    
    Private _versjonEPJ As String
    
    '''<remarks/>
    Public Property Avdeling() As String
        Get
            Return Me._Avdeling
        End Get
        Set
            ' The value is stored as given, with no trimming or length check. Reading XML calls
            ' these same setters to fill the object.
            Me._Avdeling = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RESH() As String
        Get
            Return Me._RESH
        End Get
        Set
            Me._RESH = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Praksistype() As String
        Get
            Return Me._Praksistype
        End Get
        Set
            Me._Praksistype = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Konto() As String
        Get
            Return Me._Konto
        End Get
        Set
            Me._Konto = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Enkeltregning")>
    Public Property Enkeltregning() As Enkeltregning()
        Get
            ' Returns the stored array itself, so changing an item through it changes what is
            ' serialized next.
            Return Me._Enkeltregning
        End Get
        Set
            ' Assigning Nothing drops every Enkeltregning element from the next output.
            Me._Enkeltregning = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Krav() As Krav
        Get
            Return Me._Krav
        End Get
        Set
            ' Replacing Krav swaps the whole nested element; nothing links it to the Enkeltregning
            ' items.
            Me._Krav = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property navnEPJ() As String
        Get
            Return Me._navnEPJ
        End Get
        Set
            ' Whatever string is stored appears verbatim as the attribute value, escaped as XML
            ' requires.
            Me._navnEPJ = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property versjonEPJ() As String
        Get
            Return Me._versjonEPJ
        End Get
        Set
            Me._versjonEPJ = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false),  _
 System.Runtime.InteropServices.ComVisibleAttribute(False)>  _
Public Class Enkeltregning
    
    ''' <summary>
    ''' Guid is a plain text element, and nothing here checks its format.
    ''' </summary>
    Private _Guid As String
    
    ''' <summary>
    ''' The field name differs in case from its property. The element name comes from the property,
    ''' BetaltEgenandel, so renaming the field leaves the XML unchanged.
    ''' </summary>
    Private _betaltEgenandel As BetaltEgenandel
    
    ''' <summary>
    ''' A Boolean cannot show absence because False is its default. For that reason Kreditering is
    ''' written only while KrediteringSpecified is True.
    ''' </summary>
    Private _Kreditering As Boolean
    
    ''' <summary>
    ''' The serializer sets this flag to True when it reads a Kreditering element, and it checks the
    ''' flag before writing Kreditering.
    ''' </summary>
    Private _KrediteringSpecified As Boolean
    
    Private _RegningNr As String
    
    ''' <summary>
    ''' With no DataType given, DatoTid is written as a full xs:dateTime, so the time of day is
    ''' kept.
    ''' </summary>
    Private _DatoTid As Date
    
    Private _DatoTidSpecified As Boolean
    
    ''' <summary>
    ''' Merknad, Patient and Behandling follow as child elements, and each is omitted when Nothing.
    ''' </summary>
    Private _Merknad As String
    
    Private _Patient As Patient
    
    Private _Behandling As Behandling
    
    '''<remarks/>
    Public Property Guid() As String
        Get
            Return Me._Guid
        End Get
        Set
            Me._Guid = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property BetaltEgenandel() As BetaltEgenandel
        Get
            Return Me._betaltEgenandel
        End Get
        Set
            Me._betaltEgenandel = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Kreditering() As Boolean
        Get
            Return Me._Kreditering
        End Get
        Set
            ' Setting Kreditering does not touch KrediteringSpecified. For example, Kreditering =
            ' True with the flag still False writes no Kreditering element at all.
            Me._Kreditering = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property KrediteringSpecified() As Boolean
        Get
            Return Me._KrediteringSpecified
        End Get
        Set
            ' XmlIgnore keeps the flag itself out of the XML; the serializer reads it only through
            ' the Specified naming convention.
            Me._KrediteringSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RegningNr() As String
        Get
            Return Me._RegningNr
        End Get
        Set
            Me._RegningNr = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DatoTid() As Date
        Get
            ' An unset DatoTid returns Date.MinValue, which is also what a document without the
            ' element yields. Check DatoTidSpecified to tell the two cases apart.
            Return Me._DatoTid
        End Get
        Set
            ' As with Kreditering, assigning DatoTid leaves DatoTidSpecified unchanged, so both
            ' must be set for the value to be written.
            Me._DatoTid = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DatoTidSpecified() As Boolean
        Get
            Return Me._DatoTidSpecified
        End Get
        Set
            ' Setting this to True while DatoTid was never assigned writes Date.MinValue into the
            ' document.
            Me._DatoTidSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Merknad() As String
        Get
            Return Me._Merknad
        End Get
        Set
            Me._Merknad = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Patient() As Patient
        Get
            Return Me._Patient
        End Get
        Set
            Me._Patient = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Behandling() As Behandling
        Get
            Return Me._Behandling
        End Get
        Set
            Me._Behandling = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false),  _
 System.Runtime.InteropServices.ComVisibleAttribute(False)>  _
Public Class BetaltEgenandel
    
    ''' <summary>
    ''' Both flags are Boolean XML attributes with no Specified partner. Each is therefore always
    ''' written, as true or false, on an otherwise empty BetaltEgenandel element.
    ''' </summary>
    Private _korrigering As Boolean
    
    Private _erBetalt As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property korrigering() As Boolean
        Get
            Return Me._korrigering
        End Get
        Set
            ' A new BetaltEgenandel starts with both flags False, and that False is written out
            ' even if the flag is never assigned.
            Me._korrigering = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property erBetalt() As Boolean
        Get
            Return Me._erBetalt
        End Get
        Set
            Me._erBetalt = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),
 System.Runtime.InteropServices.ComVisibleAttribute(False)>
Public Class MO

    ''' <summary>
    ''' V is a Double written as an attribute only while VSpecified is True. For example, V = 12.5
    ''' with VSpecified True and U = "x" gives V="12.5" U="x", with the invariant-culture decimal
    ''' point whatever the machine's culture.
    ''' </summary>
    Private _V As Double

    ''' <summary>
    ''' The serializer sets this flag when it reads a V attribute. If the flag stays False, V keeps
    ''' 0 and is left out on output.
    ''' </summary>
    Private _VSpecified As Boolean

    ''' <summary>
    ''' U is a string attribute and is omitted when Nothing.
    ''' </summary>
    Private _U As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property V() As Double
        Get
            Return Me._V
        End Get
        Set
            ' Assigning V does not set VSpecified.
            Me._V = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property VSpecified() As Boolean
        Get
            Return Me._VSpecified
        End Get
        Set
            Me._VSpecified = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property U() As String
        Get
            Return Me._U
        End Get
        Set
            Me._U = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),
 System.Runtime.InteropServices.ComVisibleAttribute(False)>
Public Class CV

    ''' <summary>
    ''' All four members of CV are attributes. A CV element such as TypeId therefore carries its
    ''' data only in attributes and has no child content; each member left Nothing is omitted.
    ''' </summary>
    Private _V As String

    Private _S As String

    Private _DN As String

    Private _OT As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property V() As String
        Get
            Return Me._V
        End Get
        Set
            Me._V = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property S() As String
        Get
            Return Me._S
        End Get
        Set
            Me._S = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property DN() As String
        Get
            Return Me._DN
        End Get
        Set
            Me._DN = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property OT() As String
        Get
            Return Me._OT
        End Get
        Set
            Me._OT = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),
 System.Runtime.InteropServices.ComVisibleAttribute(False)>
Public Class Ident

    ''' <summary>
    ''' Id is a child text element of the Ident element.
    ''' </summary>
    Private _Id As String

    ''' <summary>
    ''' The element is named TypeId after the property, and the CV values held here become
    ''' attributes on that TypeId element.
    ''' </summary>
    Private _typeId As CV

    '''<remarks/>
    Public Property Id() As String
        Get
            Return Me._Id
        End Get
        Set
            Me._Id = value
        End Set
    End Property

    '''<remarks/>
    Public Property TypeId() As CV
        Get
            Return Me._typeId
        End Get
        Set
            ' Assigning Nothing removes the TypeId element, leaving Id alone inside Ident.
            Me._typeId = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),
 System.Runtime.InteropServices.ComVisibleAttribute(False)>
Public Class CS

    ''' <summary>
    ''' CS holds only V and DN, both attributes. Patient uses it for Sex, Nationality and
    ''' ArbeidstagerNorge.
    ''' </summary>
    Private _V As String

    Private _DN As String

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property V() As String
        Get
            Return Me._V
        End Get
        Set
            Me._V = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>
    Public Property DN() As String
        Get
            Return Me._DN
        End Get
        Set
            Me._DN = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false),  _
 System.Runtime.InteropServices.ComVisibleAttribute(False)>  _
Public Class Patient
    
    ''' <summary>
    ''' The three name parts are separate text elements written in this order, each skipped when
    ''' Nothing.
    ''' </summary>
    Private _FamilyName As String
    
    Private _MiddleName As String
    
    Private _GivenName As String
    
    ''' <summary>
    ''' Sex and Nationality hold CS values, so their content is written as V and DN attributes on
    ''' the Sex and Nationality elements.
    ''' </summary>
    Private _Sex As CS
    
    Private _Nationality As CS
    
    ''' <summary>
    ''' Holds a nested Ident element, inside which its Id and TypeId children follow.
    ''' </summary>
    Private _Ident As Ident
    
    ''' <summary>
    ''' DateOfBirth is written as xs:date, so any time of day is dropped. For example, a value at
    ''' 14:05 comes back at midnight of the same day after a round trip.
    ''' </summary>
    Private _DateOfBirth As Date
    
    ''' <summary>
    ''' DateOfBirth is written only while this flag is True; reading a document that contains the
    ''' element sets it.
    ''' </summary>
    Private _DateOfBirthSpecified As Boolean
    
    ''' <summary>
    ''' Like Sex, this is a CS value whose data goes into the attributes of the ArbeidstagerNorge
    ''' element.
    ''' </summary>
    Private _ArbeidstagerNorge As CS
    
    ''' <summary>
    ''' EEA is a nested element with its own children and is omitted when Nothing.
    ''' </summary>
    Private _EEA As EEA
    
    ''' <summary>
    ''' Phone is a plain text element, and nothing checks its format.
    ''' </summary>
    Private _Phone As String
    
    '''<remarks/>
    Public Property FamilyName() As String
        Get
            Return Me._FamilyName
        End Get
        Set
            Me._FamilyName = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MiddleName() As String
        Get
            Return Me._MiddleName
        End Get
        Set
            Me._MiddleName = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GivenName() As String
        Get
            Return Me._GivenName
        End Get
        Set
            Me._GivenName = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Sex() As CS
        Get
            Return Me._Sex
        End Get
        Set
            Me._Sex = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Nationality() As CS
        Get
            Return Me._Nationality
        End Get
        Set
            Me._Nationality = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Ident() As Ident
        Get
            Return Me._Ident
        End Get
        Set
            Me._Ident = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property DateOfBirth() As Date
        Get
            ' Returns Date.MinValue when never set. Only DateOfBirthSpecified shows whether the
            ' value came from the XML.
            Return Me._DateOfBirth
        End Get
        Set
            ' Storing a date here does not set DateOfBirthSpecified.
            Me._DateOfBirth = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property DateOfBirthSpecified() As Boolean
        Get
            Return Me._DateOfBirthSpecified
        End Get
        Set
            Me._DateOfBirthSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ArbeidstagerNorge() As CS
        Get
            Return Me._ArbeidstagerNorge
        End Get
        Set
            Me._ArbeidstagerNorge = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EEA() As EEA
        Get
            Return Me._EEA
        End Get
        Set
            Me._EEA = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Phone() As String
        Get
            Return Me._Phone
        End Get
        Set
            Me._Phone = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.7.2558.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/bkm/2006-12-20", IsNullable:=false),  _
 System.Runtime.InteropServices.ComVisibleAttribute(False)>  _
Public Class EEA
    
    ''' <summary>
    ''' The five identifying fields are text elements written in this order, each skipped when
    ''' Nothing.
    ''' </summary>
    Private _EEADok As String
    
    Private _EEACardId As String
    
    Private _EEAId As String
    
    Private _EEATrygdekontorNavn As String
    
    Private _EEATrygdekontorNr As String
    
    ''' <summary>
    ''' EEAGyldighetFra and EEAGyldighet are date-only values, each with its own Specified flag.
    ''' Setting one pair leaves the other absent from the XML.
    ''' </summary>
    Private _EEAGyldighetFra As Date
    
    Private _EEAGyldighetFraSpecified As Boolean
    
    Private _EEAGyldighet As Date
    
    Private _EEAGyldighetSpecified As Boolean
    
    '''<remarks/>
    Public Property EEADok() As String
        Get
            Return Me._EEADok
        End Get
        Set
            Me._EEADok = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EEACardId() As String
        Get
            Return Me._EEACardId
        End Get
        Set
            Me._EEACardId = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EEAId() As String
        Get
            Return Me._EEAId
        End Get
        Set
            Me._EEAId = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EEATrygdekontorNavn() As String
        Get
            Return Me._EEATrygdekontorNavn
        End Get
        Set
            Me._EEATrygdekontorNavn = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EEATrygdekontorNr() As String
        Get
            Return Me._EEATrygdekontorNr
        End Get
        Set
            Me._EEATrygdekontorNr = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property EEAGyldighetFra() As Date
        Get
            Return Me._EEAGyldighetFra
        End Get
        Set
            ' Storing a date here does not mark it for output; EEAGyldighetFraSpecified must also
            ' be True.
            Me._EEAGyldighetFra = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property EEAGyldighetFraSpecified() As Boolean
        Get
            Return Me._EEAGyldighetFraSpecified
        End Get
        Set
            Me._EEAGyldighetFraSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>
    Public Property EEAGyldighet() As Date
        Get
            Return Me._EEAGyldighet
        End Get
        Set
            ' As with EEAGyldighetFra, the time of day is dropped on output and
            ' EEAGyldighetSpecified must be set separately.
            Me._EEAGyldighet = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property EEAGyldighetSpecified() As Boolean
        Get
            Return Me._EEAGyldighetSpecified
        End Get
        Set
            Me._EEAGyldighetSpecified = value
        End Set
    End Property
End Class

End Namespace
