' Plain data classes that System.Xml.Serialization.XmlSerializer maps to and from the elements of
' one XML message namespace, plus four enums that belong to a second namespace. No member holds
' logic: every property only reads or writes its backing field, so all rules about document shape
' come from the serialization attributes. The classes nest by reference. A ResultItem holds one of
' four result kinds in Item. Patient and PatientRelParty point at an Address, while Origin,
' RelHCProvider, PatRelHCP, ServProvider, Requester and CopyDest each point at an HCP. Nothing is
' checked when a property is set: a single member left as Nothing writes no element, and a missing
' element leaves that member Nothing after a read.
Imports System.Xml.Serialization



''' <summary>
''' One result entry. AnonymousType means no named schema type is produced for the class. XmlRoot
''' lets an instance be serialized on its own as the document root, and IsNullable False means a
''' Nothing root is not written as an xsi:nil element. The remaining attributes mark the class for
''' runtime serialization, make the debugger step over it and open it in code view. Every class
''' below carries the same set unless noted.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class ResultItem
    
    ''' <summary>
    ''' Holds at most one of DateResult, Interval, NumResult or TextResult, as declared on Item. It
    ''' is typed Object because those four classes share no base class other than Object.
    ''' </summary>
    Private itemField As Object
    
    Private servTypeField As CS
    
    Private invDateField As TS
    
    Private commentField As String
    
    Private devResultIndField As CS
    
    Private clinInvField As ClinInv
    
    Private diagCommentField As DiagComment
    
    ''' <summary>
    ''' Each XmlElement attribute pairs an element name with a type. On read, the element name picks
    ''' the class that is created. On write, the runtime type of the value picks the element name,
    ''' so a NumResult instance is written as a NumResult element. Assigning an object of any other
    ''' type makes serialization throw InvalidOperationException, and Nothing writes no element at
    ''' all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("DateResult", GetType(DateResult)),  _
     System.Xml.Serialization.XmlElementAttribute("Interval", GetType(Interval)),  _
     System.Xml.Serialization.XmlElementAttribute("NumResult", GetType(NumResult)),  _
     System.Xml.Serialization.XmlElementAttribute("TextResult", GetType(TextResult))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            ' The setter stores the reference as given, with no type check, so the four-way choice
            ' is enforced only when XmlSerializer runs, not at assignment.
            Me.itemField = value
        End Set
    End Property
    
    Public Property ServType() As CS
        Get
            Return Me.servTypeField
        End Get
        Set
            Me.servTypeField = value
        End Set
    End Property
    
    Public Property InvDate() As TS
        Get
            Return Me.invDateField
        End Get
        Set
            Me.invDateField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is a plain String, so it is written as a text-only Comment element. The Comment class
    ''' further down in this file is not the type used here, and its members are not reachable
    ''' through this property.
    ''' </summary>
    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    Public Property DevResultInd() As CS
        Get
            Return Me.devResultIndField
        End Get
        Set
            Me.devResultIndField = value
        End Set
    End Property
    
    Public Property ClinInv() As ClinInv
        Get
            Return Me.clinInvField
        End Get
        Set
            Me.clinInvField = value
        End Set
    End Property
    
    Public Property DiagComment() As DiagComment
        Get
            Return Me.diagCommentField
        End Get
        Set
            Me.diagCommentField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper for a date-valued result, used when ResultItem.Item holds this type. Its single member
''' carries the value, and no DateResultValue element is written when that member is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class DateResult
    
    Private dateResultValueField As TS
    
    Public Property DateResultValue() As TS
        Get
            Return Me.dateResultValueField
        End Get
        Set
            Me.dateResultValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Range-valued result. Low and High are independent: nothing checks that both are set or that Low
''' does not exceed High. A range with only one bound set is written with just the element whose
''' property is not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class Interval
    
    ''' <summary>
    ''' When Nothing, no Low element is written, and a read of an element without Low leaves this
    ''' field Nothing.
    ''' </summary>
    Private lowField As PQ
    
    Private highField As PQ
    
    Public Property Low() As PQ
        Get
            Return Me.lowField
        End Get
        Set
            Me.lowField = value
        End Set
    End Property
    
    Public Property High() As PQ
        Get
            Return Me.highField
        End Get
        Set
            Me.highField = value
        End Set
    End Property
End Class

''' <summary>
''' Numeric result made of a quantity plus a separate coded value in ArithmeticComp. The class
''' neither combines nor checks the two, so either one may be present without the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class NumResult
    
    Private arithmeticCompField As CS
    
    Private numResultValueField As PQ
    
    Public Property ArithmeticComp() As CS
        Get
            Return Me.arithmeticCompField
        End Get
        Set
            Me.arithmeticCompField = value
        End Set
    End Property
    
    Public Property NumResultValue() As PQ
        Get
            Return Me.numResultValueField
        End Get
        Set
            Me.numResultValueField = value
        End Set
    End Property
End Class

''' <summary>
''' Text result whose entire content sits in one nested Result element. The extra level mirrors the
''' XML nesting, so moving Result's members up into this class would change the shape of the
''' document.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class TextResult
    
    Private resultField As Result
    
    Public Property Result() As Result
        Get
            Return Me.resultField
        End Get
        Set
            Me.resultField = value
        End Set
    End Property
End Class

''' <summary>
''' Heading, free value and coded terms for a text result. It has the same three members as the
''' Comment class below, but the two are separate types mapped to differently named elements, so a
''' change made to one is not picked up by the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class Result
    
    Private headingField As CS
    
    ''' <summary>
    ''' Typed Object with no attribute listing allowed types. On write, the serializer tags the
    ''' element with xsi:type for the runtime value; for example, a String value is written with
    ''' xsi:type set to the schema string type. It throws for a runtime type it was not told about.
    ''' On read, an element without a recognised xsi:type comes back as an array of XML nodes rather
    ''' than as a typed value.
    ''' </summary>
    Private textResultValueField As Object
    
    Private textCodeField() As CV
    
    Public Property Heading() As CS
        Get
            Return Me.headingField
        End Get
        Set
            Me.headingField = value
        End Set
    End Property
    
    Public Property TextResultValue() As Object
        Get
            Return Me.textResultValueField
        End Get
        Set
            Me.textResultValueField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlElement with no wrapper flattens the array, so each CV is written as its own TextCode
    ''' element directly under Result. For example, two entries give two sibling TextCode elements,
    ''' while Nothing or an empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TextCode")>  _
    Public Property TextCode() As CV()
        Get
            Return Me.textCodeField
        End Get
        Set
            Me.textCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies an investigation by one coded Id plus any number of Spec codes, which repeat as
''' sibling elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class ClinInv
    
    Private idField As CV
    
    Private specField() As CV
    
    Public Property Id() As CV
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Array order is kept in both directions: index 0 is written first, and the first Spec element
    ''' read lands at index 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Spec")>  _
    Public Property Spec() As CV()
        Get
            Return Me.specField
        End Get
        Set
            Me.specField = value
        End Set
    End Property
End Class

''' <summary>
''' Coded comment made of one Concept plus optional repeated Modifier entries. CodedComment below
''' has the same member layout, but ResultItem.DiagComment is typed as this class, not as
''' CodedComment.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class DiagComment
    
    Private conceptField As CV
    
    Private modifierField() As Modifier
    
    Public Property Concept() As CV
        Get
            Return Me.conceptField
        End Get
        Set
            Me.conceptField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property, its XML element and its element type all share the name Modifier. Each array
    ''' entry becomes one sibling Modifier element, and Nothing or an empty array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Modifier")>  _
    Public Property Modifier() As Modifier()
        Get
            Return Me.modifierField
        End Get
        Set
            Me.modifierField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a coded Role with an HCP. The same Role-plus-HCP pair also appears in RelHCProvider,
''' PatRelHCP, ServProvider, Requester and CopyDest, each as its own unrelated type, so any shared
''' handling has to be written once per class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class Origin
    
    Private roleField As CS
    
    Private hCPField As HCP
    
    Public Property Role() As CS
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property and its type share the name HCP, and the element is written under that name.
    ''' </summary>
    Public Property HCP() As HCP
        Get
            Return Me.hCPField
        End Get
        Set
            Me.hCPField = value
        End Set
    End Property
End Class

''' <summary>
''' Adds a coded Relation to the Role-plus-HCP shape used by Origin, with no link between the two
''' types.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class RelHCProvider
    
    Private relationField As CS
    
    Private roleField As CS
    
    Private hCPField As HCP
    
    Public Property Relation() As CS
        Get
            Return Me.relationField
        End Get
        Set
            Me.relationField = value
        End Set
    End Property
    
    Public Property Role() As CS
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
    
    Public Property HCP() As HCP
        Get
            Return Me.hCPField
        End Get
        Set
            Me.hCPField = value
        End Set
    End Property
End Class

''' <summary>
''' Same members as Result, but serialized as a Comment element. It is not the type of
''' ResultItem.Comment, which is a String.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class Comment
    
    Private headingField As CS
    
    Private textResultValueField As Object
    
    Private textCodeField() As CV
    
    Public Property Heading() As CS
        Get
            Return Me.headingField
        End Get
        Set
            Me.headingField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same Object typing as Result.TextResultValue, with the same xsi:type behaviour when writing
    ''' and the same node-array result on read when no type is recognised.
    ''' </summary>
    Public Property TextResultValue() As Object
        Get
            Return Me.textResultValueField
        End Get
        Set
            Me.textResultValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("TextCode")>  _
    Public Property TextCode() As CV()
        Get
            Return Me.textCodeField
        End Get
        Set
            Me.textCodeField = value
        End Set
    End Property
End Class

''' <summary>
''' Same members as DiagComment, written under its own element name. Instances of one type cannot be
''' assigned where the other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class CodedComment
    
    Private conceptField As CV
    
    Private modifierField() As Modifier
    
    Public Property Concept() As CV
        Get
            Return Me.conceptField
        End Get
        Set
            Me.conceptField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("Modifier")>  _
    Public Property Modifier() As Modifier()
        Get
            Return Me.modifierField
        End Get
        Set
            Me.modifierField = value
        End Set
    End Property
End Class

''' <summary>
''' Patient record made of demographic codes and dates, several identifier strings, a coded
''' TypeOffId, four repeated child lists and one Address. Every member is optional at the object
''' level, and string or array members left as Nothing produce no element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class Patient
    
    Private sexField As CS
    
    Private dateOfBirthField As TS
    
    Private dateOfDeathField As TS
    
    Private nameField As String
    
    Private idByServProviderField As String
    
    Private idByRequesterField As String
    
    ''' <summary>
    ''' Paired by name with TypeOffId, but nothing ties the two together, so each has to be set
    ''' explicitly.
    ''' </summary>
    Private offIdField As String
    
    Private typeOffIdField As CS
    
    ''' <summary>
    ''' The four array fields below are each written as flattened repeated elements named like their
    ''' property, in array order. Callers reading a Patient should treat every array property as
    ''' possibly Nothing.
    ''' </summary>
    Private patientPrecautionField() As PatientPrecaution
    
    Private patientRelPartyField() As PatientRelParty
    
    Private patRelHCPField() As PatRelHCP
    
    Private additionalIdField() As AdditionalId
    
    Private addressField As Address
    
    Public Property Sex() As CS
        Get
            Return Me.sexField
        End Get
        Set
            Me.sexField = value
        End Set
    End Property
    
    Public Property DateOfBirth() As TS
        Get
            Return Me.dateOfBirthField
        End Get
        Set
            Me.dateOfBirthField = value
        End Set
    End Property
    
    Public Property DateOfDeath() As TS
        Get
            Return Me.dateOfDeathField
        End Get
        Set
            Me.dateOfDeathField = value
        End Set
    End Property
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property IdByServProvider() As String
        Get
            Return Me.idByServProviderField
        End Get
        Set
            Me.idByServProviderField = value
        End Set
    End Property
    
    Public Property IdByRequester() As String
        Get
            Return Me.idByRequesterField
        End Get
        Set
            Me.idByRequesterField = value
        End Set
    End Property
    
    Public Property OffId() As String
        Get
            Return Me.offIdField
        End Get
        Set
            Me.offIdField = value
        End Set
    End Property
    
    Public Property TypeOffId() As CS
        Get
            Return Me.typeOffIdField
        End Get
        Set
            Me.typeOffIdField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each PatientPrecaution entry becomes one sibling element under Patient, with no wrapper
    ''' element around the group.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PatientPrecaution")>  _
    Public Property PatientPrecaution() As PatientPrecaution()
        Get
            Return Me.patientPrecautionField
        End Get
        Set
            Me.patientPrecautionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PatientRelParty")>  _
    Public Property PatientRelParty() As PatientRelParty()
        Get
            Return Me.patientRelPartyField
        End Get
        Set
            Me.patientRelPartyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("PatRelHCP")>  _
    Public Property PatRelHCP() As PatRelHCP()
        Get
            Return Me.patRelHCPField
        End Get
        Set
            Me.patRelHCPField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("AdditionalId")>  _
    Public Property AdditionalId() As AdditionalId()
        Get
            Return Me.additionalIdField
        End Get
        Set
            Me.additionalIdField = value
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
End Class

''' <summary>
''' One precaution text with an optional validity window. StartDateTime and EndDateTime are never
''' compared, so an end that lies before the start is stored and written unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class PatientPrecaution
    
    Private precautionField As String
    
    Private startDateTimeField As TS
    
    Private endDateTimeField As TS
    
    Public Property Precaution() As String
        Get
            Return Me.precautionField
        End Get
        Set
            Me.precautionField = value
        End Set
    End Property
    
    Public Property StartDateTime() As TS
        Get
            Return Me.startDateTimeField
        End Get
        Set
            Me.startDateTimeField = value
        End Set
    End Property
    
    Public Property EndDateTime() As TS
        Get
            Return Me.endDateTimeField
        End Get
        Set
            Me.endDateTimeField = value
        End Set
    End Property
End Class

''' <summary>
''' A party related to the patient: a coded Relation, a name, one identifier string and an Address.
''' Unlike PatRelHCP, it has no HCP and no time window.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class PatientRelParty
    
    Private relationField As CS
    
    Private nameField As String
    
    Private relPartyOffIdField As String
    
    Private addressField As Address
    
    Public Property Relation() As CS
        Get
            Return Me.relationField
        End Get
        Set
            Me.relationField = value
        End Set
    End Property
    
    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set
            Me.nameField = value
        End Set
    End Property
    
    Public Property RelPartyOffId() As String
        Get
            Return Me.relPartyOffIdField
        End Get
        Set
            Me.relPartyOffIdField = value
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
End Class

''' <summary>
''' Links the patient to an HCP through a coded Relation, a Role and a start/end window. As in
''' PatientPrecaution, the two window bounds are stored as given, without any comparison.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class PatRelHCP
    
    Private relationField As CS
    
    Private startDateTimeField As TS
    
    Private endDateTimeField As TS
    
    Private roleField As CS
    
    Private hCPField As HCP
    
    Public Property Relation() As CS
        Get
            Return Me.relationField
        End Get
        Set
            Me.relationField = value
        End Set
    End Property
    
    Public Property StartDateTime() As TS
        Get
            Return Me.startDateTimeField
        End Get
        Set
            Me.startDateTimeField = value
        End Set
    End Property
    
    Public Property EndDateTime() As TS
        Get
            Return Me.endDateTimeField
        End Get
        Set
            Me.endDateTimeField = value
        End Set
    End Property
    
    Public Property Role() As CS
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
    
    Public Property HCP() As HCP
        Get
            Return Me.hCPField
        End Get
        Set
            Me.hCPField = value
        End Set
    End Property
End Class

''' <summary>
''' A Role, a ComMethod code and an HCP. Requester has the same members, but each is a separate type
''' mapped to its own element name, so an instance of one cannot be assigned where the other is
''' expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class ServProvider
    
    Private roleField As CS
    
    Private comMethodField As CS
    
    Private hCPField As HCP
    
    Public Property Role() As CS
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
    
    Public Property ComMethod() As CS
        Get
            Return Me.comMethodField
        End Get
        Set
            Me.comMethodField = value
        End Set
    End Property
    
    Public Property HCP() As HCP
        Get
            Return Me.hCPField
        End Get
        Set
            Me.hCPField = value
        End Set
    End Property
End Class

''' <summary>
''' A copy recipient: a Role and an HCP as in Origin, plus any number of CopyDestRole entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class CopyDest
    
    Private roleField As CS
    
    ''' <summary>
    ''' Each entry is written as a sibling CopyDestRole element, and entries are filled in document
    ''' order on read.
    ''' </summary>
    Private copyDestRoleField() As CopyDestRole
    
    Private hCPField As HCP
    
    Public Property Role() As CS
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute("CopyDestRole")>  _
    Public Property CopyDestRole() As CopyDestRole()
        Get
            Return Me.copyDestRoleField
        End Get
        Set
            Me.copyDestRoleField = value
        End Set
    End Property
    
    Public Property HCP() As HCP
        Get
            Return Me.hCPField
        End Get
        Set
            Me.hCPField = value
        End Set
    End Property
End Class

''' <summary>
''' Three independent codes for each copy entry: MsgType, ReqComMethod and ActComMethod. Nothing
''' here relates the two method codes or requires any of the three.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class CopyDestRole
    
    Private msgTypeField As CS
    
    Private reqComMethodField As CS
    
    Private actComMethodField As CS
    
    Public Property MsgType() As CS
        Get
            Return Me.msgTypeField
        End Get
        Set
            Me.msgTypeField = value
        End Set
    End Property
    
    Public Property ReqComMethod() As CS
        Get
            Return Me.reqComMethodField
        End Get
        Set
            Me.reqComMethodField = value
        End Set
    End Property
    
    Public Property ActComMethod() As CS
        Get
            Return Me.actComMethodField
        End Get
        Set
            Me.actComMethodField = value
        End Set
    End Property
End Class

''' <summary>
''' Same Role, ComMethod and HCP shape as ServProvider, kept as a distinct type with its own element
''' name.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class Requester
    
    Private roleField As CS
    
    Private comMethodField As CS
    
    Private hCPField As HCP
    
    Public Property Role() As CS
        Get
            Return Me.roleField
        End Get
        Set
            Me.roleField = value
        End Set
    End Property
    
    Public Property ComMethod() As CS
        Get
            Return Me.comMethodField
        End Get
        Set
            Me.comMethodField = value
        End Set
    End Property
    
    Public Property HCP() As HCP
        Get
            Return Me.hCPField
        End Get
        Set
            Me.hCPField = value
        End Set
    End Property
End Class

''' <summary>
''' A referenced document: descriptive metadata plus the document itself in Item, which is either
''' inline Content or a FileReference string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=False)>  _
Public Class RefDoc
    
    Private issueDateField As TS
    
    Private msgTypeField As CS
    
    Private idField As String
    
    ''' <summary>
    ''' A plain String, so any text is stored and written unchanged. No enum in this file constrains
    ''' it.
    ''' </summary>
    Private mimeTypeField As String
    
    Private descriptionField As String
    
    Private compressionField As CS
    
    ''' <summary>
    ''' Holds a RefDocContent or a String, according to the choice declared on Item.
    ''' </summary>
    Private itemField As Object
    
    Public Property IssueDate() As TS
        Get
            Return Me.issueDateField
        End Get
        Set
            Me.issueDateField = value
        End Set
    End Property
    
    Public Property MsgType() As CS
        Get
            Return Me.msgTypeField
        End Get
        Set
            Me.msgTypeField = value
        End Set
    End Property
    
    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set
            Me.idField = value
        End Set
    End Property
    
    Public Property MimeType() As String
        Get
            Return Me.mimeTypeField
        End Get
        Set
            Me.mimeTypeField = value
        End Set
    End Property
    
    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    Public Property Compression() As CS
        Get
            Return Me.compressionField
        End Get
        Set
            Me.compressionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' On write, a RefDocContent value becomes a Content element and a String becomes a
    ''' FileReference element typed as anyURI. On read, the element name decides which one is
    ''' created. Only these two types are listed, so any other object makes serialization throw.
    ''' Because String appears only once in the list, a String value always maps to FileReference.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Content", GetType(RefDocContent)),  _
     System.Xml.Serialization.XmlElementAttribute("FileReference", GetType(String), DataType:="anyURI")>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Empty type for the Content choice. With no members, anything inside a Content element is not
''' kept on the object when read; the serializer raises its unknown-node events for it instead.
''' Writing an instance yields an empty Content element. Unlike the classes above, it has no XmlRoot
''' attribute.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23")>  _
Public Class RefDocContent
End Class

''' <summary>
''' This enum and the three below belong to a different namespace from the classes above. XmlEnum
''' maps the member textplain to the text text/plain, because a slash cannot appear in a VB
''' identifier. Reading any other text for this type makes deserialization fail.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds")>  _
Public Enum EDMT
    
    <System.Xml.Serialization.XmlEnumAttribute("text/plain")>  _
    textplain
End Enum

''' <summary>
''' There are no XmlEnum overrides here, so each member name is written as the XML text; for
''' example, GZ is serialized as the string GZ. Renaming a member therefore changes the value on the
''' wire.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds")>  _
Public Enum TNCOMPN
    
    DF
    
    GZ
    
    ZL
    
    Z
End Enum

''' <summary>
''' Single member. XmlEnum maps SHA1 to the text SHA-1, because a hyphen is not allowed in an
''' identifier.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds")>  _
Public Enum TNICA
    
    <System.Xml.Serialization.XmlEnumAttribute("SHA-1")>  _
    SHA1
End Enum

''' <summary>
''' Nine members, each written under its own name, so the identifier and the XML text must stay
''' identical. The default value of TNNULL is NI, the first member, whose underlying value is 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.kith.no/xmlstds")>  _
Public Enum TNNULL
    
    NI
    
    NA
    
    UNK
    
    NASK
    
    ASKU
    
    NAV
    
    OTH
    
    PINF
    
    NINF
End Enum
