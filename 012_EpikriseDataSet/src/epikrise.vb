''' <summary>
''' Lets XmlSerializer read and write an event-centred XML document, with one class per element, all
''' in one fixed XML namespace. Event is the hub. It holds coded fields and an optional choice of
''' PlannedEvent or ReportedEvent. It also holds nested child Events and repeated providers,
''' requests, locations, information items and comments. Every property only stores and returns its
''' backing field, so all checking of content is left to the serializer and to callers. Data flows
''' downward by reference: HCP picks HCProf or Inst, Inst holds Dept and HCPerson, Location reuses
''' Inst and Address, and InfItem picks Medication, Observation or ResultItem.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class [Event]

    ''' <summary>
    ''' Holds a PlannedEvent, a ReportedEvent or Nothing. It is typed Object because the two classes
    ''' share no base type here, so the compiler cannot stop any other value from being stored.
    ''' </summary>
    Private itemField As Object

    ''' <summary>
    ''' ServType, Recipient, Priority and AdmOutcome all share the CS type. XmlSerializer leaves a
    ''' reference-typed member out of the output when it is Nothing, so each of these can be absent.
    ''' </summary>
    Private servTypeField As CS

    Private recipientField As CS

    Private priorityField As CS

    Private admOutcomeField As CS

    ''' <summary>
    ''' Its only link to PlannedEvent.CommentExpDuration is the similar name; no code here reads one
    ''' when setting the other.
    ''' </summary>
    Private expDurationField As PQ

    ''' <summary>
    ''' Kept as String, not as a numeric type, so a value of any length fits without overflow. The
    ''' Id property's attribute marks it as an XML integer.
    ''' </summary>
    Private idField As String

    ''' <summary>
    ''' Child events of the same class, so Event trees can nest to any depth. Code that walks them
    ''' recursively must allow for Nothing at every level.
    ''' </summary>
    Private event1Field() As [Event]

    Private serviceField As Service

    ''' <summary>
    ''' This and the following array fields start as Nothing. A caller that loops over them must
    ''' test for Nothing first, because a document with no such elements may leave them unset.
    ''' </summary>
    Private relServProviderField() As RelServProvider

    Private assRequestField() As AssRequest

    Private eventLocationField() As EventLocation

    Private infItemField() As InfItem

    Private commentField() As Comment

    Private codedCommentField() As CodedComment

    ''' <summary>
    ''' Declares a choice of element names. On writing, the runtime type of the stored value picks
    ''' the element name: a PlannedEvent becomes &lt;PlannedEvent&gt; and a ReportedEvent becomes
    ''' &lt;ReportedEvent&gt;. On reading, the element name picks which class is created. A value of
    ''' any other type cannot be mapped and makes serialization fail.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PlannedEvent", GetType(PlannedEvent)),  _
     System.Xml.Serialization.XmlElementAttribute("ReportedEvent", GetType(ReportedEvent))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(ByVal value As Object)
            ' No type check happens here, so a wrong value is only found later, when the object is
            ' serialized.
            Me.itemField = value
        End Set
    End Property

    Public Property ServType() As CS
        Get
            Return Me.servTypeField
        End Get
        Set(ByVal value As CS)
            Me.servTypeField = value
        End Set
    End Property

    Public Property Recipient() As CS
        Get
            Return Me.recipientField
        End Get
        Set(ByVal value As CS)
            Me.recipientField = value
        End Set
    End Property

    Public Property Priority() As CS
        Get
            Return Me.priorityField
        End Get
        Set(ByVal value As CS)
            Me.priorityField = value
        End Set
    End Property

    Public Property AdmOutcome() As CS
        Get
            Return Me.admOutcomeField
        End Get
        Set(ByVal value As CS)
            Me.admOutcomeField = value
        End Set
    End Property

    Public Property ExpDuration() As PQ
        Get
            Return Me.expDurationField
        End Get
        Set(ByVal value As PQ)
            Me.expDurationField = value
        End Set
    End Property

    ''' <summary>
    ''' DataType "integer" needs the property to be a String under XmlSerializer's rules. Changing
    ''' the property to a numeric type while keeping this attribute makes the serializer reject the
    ''' class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property

    ''' <summary>
    ''' The element name is given here because it differs from the property name. Removing the name
    ''' would change the written element from &lt;Event&gt; to &lt;Event1&gt;.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Event")>  _
    Public Property Event1() As [Event]()
        Get
            Return Me.event1Field
        End Get
        Set(ByVal value As [Event]())
            ' Stores the caller's array reference itself, so later changes to that array show
            ' through this property.
            Me.event1Field = value
        End Set
    End Property

    Public Property Service() As Service
        Get
            Return Me.serviceField
        End Get
        Set(ByVal value As Service)
            Me.serviceField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlElementAttribute on an array property writes each item as a repeated
    ''' &lt;RelServProvider&gt; sibling with no wrapper element. Without the attribute,
    ''' XmlSerializer would nest the items inside one wrapper element instead, and existing
    ''' documents would no longer match.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RelServProvider")>  _
    Public Property RelServProvider() As RelServProvider()
        Get
            Return Me.relServProviderField
        End Get
        Set(ByVal value As RelServProvider())
            Me.relServProviderField = value
        End Set
    End Property

    ''' <summary>
    ''' Repeated &lt;AssRequest&gt; siblings, unwrapped in the same way as RelServProvider.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("AssRequest")>  _
    Public Property AssRequest() As AssRequest()
        Get
            Return Me.assRequestField
        End Get
        Set(ByVal value As AssRequest())
            Me.assRequestField = value
        End Set
    End Property

    ''' <summary>
    ''' Repeated &lt;EventLocation&gt; siblings. Each entry carries its own role and time span.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("EventLocation")>  _
    Public Property EventLocation() As EventLocation()
        Get
            Return Me.eventLocationField
        End Get
        Set(ByVal value As EventLocation())
            Me.eventLocationField = value
        End Set
    End Property

    ''' <summary>
    ''' Repeated &lt;InfItem&gt; siblings. Each one makes its own choice of Medication, Observation
    ''' or ResultItem.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("InfItem")>  _
    Public Property InfItem() As InfItem()
        Get
            Return Me.infItemField
        End Get
        Set(ByVal value As InfItem())
            Me.infItemField = value
        End Set
    End Property

    ''' <summary>
    ''' Comment and CodedComment are separate arrays with no link between them. An event may carry
    ''' either, both or neither.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Comment")>  _
    Public Property Comment() As Comment()
        Get
            Return Me.commentField
        End Get
        Set(ByVal value As Comment())
            Me.commentField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("CodedComment")>  _
    Public Property CodedComment() As CodedComment()
        Get
            Return Me.codedCommentField
        End Get
        Set(ByVal value As CodedComment())
            Me.codedCommentField = value
        End Set
    End Property
End Class

''' <summary>
''' One of the two alternatives that Event.Item can hold. The serializer needs the public
''' parameterless constructor that VB supplies implicitly. Adding a constructor with parameters
''' without also declaring a parameterless one would stop XmlSerializer from creating the class.
''' DebuggerStepThrough makes the debugger step over these accessors rather than into them.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class PlannedEvent

    ''' <summary>
    ''' PlanningStage and StatusOfPlan are separate CS values. Nothing here checks that they agree
    ''' with each other.
    ''' </summary>
    Private planningStageField As CS

    Private statusOfPlanField As CS

    ''' <summary>
    ''' Free text. PlanComment, Preparation and Advice are plain strings with no length or format
    ''' limits in this class.
    ''' </summary>
    Private planCommentField As String

    ''' <summary>
    ''' PlanningDate and ScheduledDate are both TS. No code compares them, so a scheduled value
    ''' earlier than the planning value is accepted.
    ''' </summary>
    Private planningDateField As TS

    Private scheduledDateField As TS

    Private adviceSentToField As CS

    ''' <summary>
    ''' ExpectedDelay uses the same PQ type as Event.ExpDuration but is stored separately.
    ''' </summary>
    Private expectedDelayField As PQ

    Private commentExpDurationField As String

    Private preparationField As String

    Private adviceField As String

    ''' <summary>
    ''' The only place in this code where a TransportArr is referenced.
    ''' </summary>
    Private transportArrField As TransportArr

    Public Property PlanningStage() As CS
        Get
            Return Me.planningStageField
        End Get
        Set(ByVal value As CS)
            Me.planningStageField = value
        End Set
    End Property

    Public Property StatusOfPlan() As CS
        Get
            Return Me.statusOfPlanField
        End Get
        Set(ByVal value As CS)
            Me.statusOfPlanField = value
        End Set
    End Property

    Public Property PlanComment() As String
        Get
            Return Me.planCommentField
        End Get
        Set(ByVal value As String)
            Me.planCommentField = value
        End Set
    End Property

    Public Property PlanningDate() As TS
        Get
            Return Me.planningDateField
        End Get
        Set(ByVal value As TS)
            Me.planningDateField = value
        End Set
    End Property

    Public Property ScheduledDate() As TS
        Get
            Return Me.scheduledDateField
        End Get
        Set(ByVal value As TS)
            Me.scheduledDateField = value
        End Set
    End Property

    Public Property AdviceSentTo() As CS
        Get
            Return Me.adviceSentToField
        End Get
        Set(ByVal value As CS)
            Me.adviceSentToField = value
        End Set
    End Property

    Public Property ExpectedDelay() As PQ
        Get
            Return Me.expectedDelayField
        End Get
        Set(ByVal value As PQ)
            Me.expectedDelayField = value
        End Set
    End Property

    Public Property CommentExpDuration() As String
        Get
            Return Me.commentExpDurationField
        End Get
        Set(ByVal value As String)
            Me.commentExpDurationField = value
        End Set
    End Property

    Public Property Preparation() As String
        Get
            Return Me.preparationField
        End Get
        Set(ByVal value As String)
            Me.preparationField = value
        End Set
    End Property

    Public Property Advice() As String
        Get
            Return Me.adviceField
        End Get
        Set(ByVal value As String)
            Me.adviceField = value
        End Set
    End Property

    ''' <summary>
    ''' Holding Nothing simply leaves &lt;TransportArr&gt; out of the output.
    ''' </summary>
    Public Property TransportArr() As TransportArr
        Get
            Return Me.transportArrField
        End Get
        Set(ByVal value As TransportArr)
            Me.transportArrField = value
        End Set
    End Property
End Class

''' <summary>
''' Reached only through PlannedEvent.TransportArr. The SerializableAttribute lets runtime
''' formatters copy the private fields, while XmlSerializer works only through the public
''' properties. Renaming a field therefore affects the first kind of serialization but not the XML.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class TransportArr

    Private responsibilityField As CS

    Private statusField As CS

    ''' <summary>
    ''' The only CV-typed field in this class; the other coded fields use CS.
    ''' </summary>
    Private transportRequirementField As CV

    Private escortRequiredField As CS

    ''' <summary>
    ''' Free text whose element name is &lt;Comment&gt;. This is the same name as Event's repeated
    ''' Comment element, but here it is a single string, not a Comment object.
    ''' </summary>
    Private commentField As String

    Public Property Responsibility() As CS
        Get
            Return Me.responsibilityField
        End Get
        Set(ByVal value As CS)
            Me.responsibilityField = value
        End Set
    End Property

    Public Property Status() As CS
        Get
            Return Me.statusField
        End Get
        Set(ByVal value As CS)
            Me.statusField = value
        End Set
    End Property

    Public Property TransportRequirement() As CV
        Get
            Return Me.transportRequirementField
        End Get
        Set(ByVal value As CV)
            Me.transportRequirementField = value
        End Set
    End Property

    Public Property EscortRequired() As CS
        Get
            Return Me.escortRequiredField
        End Get
        Set(ByVal value As CS)
            Me.escortRequiredField = value
        End Set
    End Property

    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set(ByVal value As String)
            Me.commentField = value
        End Set
    End Property
End Class

''' <summary>
''' The other alternative for Event.Item. It carries only a start and an end, with no check that the
''' end falls after the start.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class ReportedEvent

    Private startDateTimeField As TS

    Private endDateTimeField As TS

    Public Property StartDateTime() As TS
        Get
            Return Me.startDateTimeField
        End Get
        Set(ByVal value As TS)
            Me.startDateTimeField = value
        End Set
    End Property

    Public Property EndDateTime() As TS
        Get
            Return Me.endDateTimeField
        End Get
        Set(ByVal value As TS)
            Me.endDateTimeField = value
        End Set
    End Property
End Class

''' <summary>
''' Held by Event.Service as a single optional child. ServId and MedSpecialty are CV, while AdmCat
''' is CS.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class Service

    Private servIdField As CV

    Private medSpecialtyField As CV

    Private admCatField As CS

    Public Property ServId() As CV
        Get
            Return Me.servIdField
        End Get
        Set(ByVal value As CV)
            Me.servIdField = value
        End Set
    End Property

    Public Property MedSpecialty() As CV
        Get
            Return Me.medSpecialtyField
        End Get
        Set(ByVal value As CV)
            Me.medSpecialtyField = value
        End Set
    End Property

    Public Property AdmCat() As CS
        Get
            Return Me.admCatField
        End Get
        Set(ByVal value As CS)
            Me.admCatField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one HCP together with the Relation and Role codes that apply to it. An Event can list many
''' of these.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class RelServProvider

    Private relationField As CS

    Private roleField As CS

    ''' <summary>
    ''' One HCP per RelServProvider. A single provider entry cannot name several HCP parties.
    ''' </summary>
    Private hCPField As HCP

    Public Property Relation() As CS
        Get
            Return Me.relationField
        End Get
        Set(ByVal value As CS)
            Me.relationField = value
        End Set
    End Property

    Public Property Role() As CS
        Get
            Return Me.roleField
        End Get
        Set(ByVal value As CS)
            Me.roleField = value
        End Set
    End Property

    Public Property HCP() As HCP
        Get
            Return Me.hCPField
        End Get
        Set(ByVal value As HCP)
            Me.hCPField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes a party as either an HCProf or an Inst through its Item choice, plus optional shared
''' details. Both RelServProvider and, by name only, other providers point here.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class HCP

    ''' <summary>
    ''' Holds an HCProf, an Inst or Nothing. As with Event.Item, the runtime type decides the
    ''' element name written.
    ''' </summary>
    Private itemField As Object

    Private medSpecialtyField As CV

    ''' <summary>
    ''' Two separate identifier strings for the same party, kept side by side. Nothing requires
    ''' either one to be set or the two to match.
    ''' </summary>
    Private partyIdByRequesterField As String

    Private partyIdByServProvField As String

    Private addressField As Address

    ''' <summary>
    ''' Same choice mechanism as Event.Item: the element name &lt;HCProf&gt; or &lt;Inst&gt; maps to
    ''' the matching class. Any other object type cannot be written.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("HCProf", GetType(HCProf)),  _
     System.Xml.Serialization.XmlElementAttribute("Inst", GetType(Inst))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(ByVal value As Object)
            Me.itemField = value
        End Set
    End Property

    Public Property MedSpecialty() As CV
        Get
            Return Me.medSpecialtyField
        End Get
        Set(ByVal value As CV)
            Me.medSpecialtyField = value
        End Set
    End Property

    Public Property PartyIdByRequester() As String
        Get
            Return Me.partyIdByRequesterField
        End Get
        Set(ByVal value As String)
            Me.partyIdByRequesterField = value
        End Set
    End Property

    Public Property PartyIdByServProv() As String
        Get
            Return Me.partyIdByServProvField
        End Get
        Set(ByVal value As String)
            Me.partyIdByServProvField = value
        End Set
    End Property

    Public Property Address() As Address
        Get
            Return Me.addressField
        End Get
        Set(ByVal value As Address)
            Me.addressField = value
        End Set
    End Property
End Class

''' <summary>
''' One of the two HCP alternatives. It combines single coded fields with repeated Qual and
''' AdditionalId lists.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class HCProf

    Private typeField As CS

    Private positionField As CV

    Private nameField As String

    ''' <summary>
    ''' Repeated &lt;Qual&gt; elements, each a CV. No wrapper element is used, because of the
    ''' XmlElementAttribute on the property.
    ''' </summary>
    Private qualField() As CV

    ''' <summary>
    ''' Unlike Event.Id, this Id has no DataType, so any text is written as is.
    ''' </summary>
    Private idField As String

    Private typeIdField As CS

    ''' <summary>
    ''' Extra identifiers beyond Id and TypeId. The same AdditionalId class is reused by HCProf,
    ''' Inst, Dept and HCPerson.
    ''' </summary>
    Private additionalIdField() As AdditionalId

    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As CS)
            Me.typeField = value
        End Set
    End Property

    Public Property Position() As CV
        Get
            Return Me.positionField
        End Get
        Set(ByVal value As CV)
            Me.positionField = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Qual")>  _
    Public Property Qual() As CV()
        Get
            Return Me.qualField
        End Get
        Set(ByVal value As CV())
            Me.qualField = value
        End Set
    End Property

    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property

    Public Property TypeId() As CS
        Get
            Return Me.typeIdField
        End Get
        Set(ByVal value As CS)
            Me.typeIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("AdditionalId")>  _
    Public Property AdditionalId() As AdditionalId()
        Get
            Return Me.additionalIdField
        End Get
        Set(ByVal value As AdditionalId())
            Me.additionalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' A pair of an identifier string and its CS type. It is used as repeated &lt;AdditionalId&gt;
''' elements under four different parent classes.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class AdditionalId

    Private idField As String

    Private typeField As CS

    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property

    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As CS)
            Me.typeField = value
        End Set
    End Property
End Class

''' <summary>
''' The other HCP alternative, and also the class used by Location.Inst. Changing it affects both
''' places.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class Inst

    Private nameField As String

    Private typeField As CS

    Private idField As String

    Private typeIdField As CS

    ''' <summary>
    ''' Departments are flat: Dept has no Dept array of its own, so only one level of departments
    ''' can be expressed under an institution.
    ''' </summary>
    Private deptField() As Dept

    ''' <summary>
    ''' People listed directly under the institution, independent of any department.
    ''' </summary>
    Private hCPersonField() As HCPerson

    Private additionalIdField() As AdditionalId

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As CS)
            Me.typeField = value
        End Set
    End Property

    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property

    Public Property TypeId() As CS
        Get
            Return Me.typeIdField
        End Get
        Set(ByVal value As CS)
            Me.typeIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Repeated &lt;Dept&gt; siblings, written without a wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Dept")>  _
    Public Property Dept() As Dept()
        Get
            Return Me.deptField
        End Get
        Set(ByVal value As Dept())
            Me.deptField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("HCPerson")>  _
    Public Property HCPerson() As HCPerson()
        Get
            Return Me.hCPersonField
        End Get
        Set(ByVal value As HCPerson())
            Me.hCPersonField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("AdditionalId")>  _
    Public Property AdditionalId() As AdditionalId()
        Get
            Return Me.additionalIdField
        End Get
        Set(ByVal value As AdditionalId())
            Me.additionalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' An institution department. It holds its own identifiers and AdditionalId list but no people or
''' sub-departments.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class Dept

    Private typeField As CS

    Private nameField As String

    Private idField As String

    Private typeIdField As CS

    Private additionalIdField() As AdditionalId

    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As CS)
            Me.typeField = value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property

    Public Property TypeId() As CS
        Get
            Return Me.typeIdField
        End Get
        Set(ByVal value As CS)
            Me.typeIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("AdditionalId")>  _
    Public Property AdditionalId() As AdditionalId()
        Get
            Return Me.additionalIdField
        End Get
        Set(ByVal value As AdditionalId())
            Me.additionalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' A person entry reached only through Inst.HCPerson. It has fewer fields than HCProf: no type,
''' position or qualifications.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class HCPerson

    Private nameField As String

    Private idField As String

    Private typeIdField As CS

    Private additionalIdField() As AdditionalId

    Public Property Name() As String
        Get
            Return Me.nameField
        End Get
        Set(ByVal value As String)
            Me.nameField = value
        End Set
    End Property

    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property

    Public Property TypeId() As CS
        Get
            Return Me.typeIdField
        End Get
        Set(ByVal value As CS)
            Me.typeIdField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("AdditionalId")>  _
    Public Property AdditionalId() As AdditionalId()
        Get
            Return Me.additionalIdField
        End Get
        Set(ByVal value As AdditionalId())
            Me.additionalIdField = value
        End Set
    End Property
End Class

''' <summary>
''' Shared by HCP.Address and Location.Address. The same Address object may be assigned to both,
''' since each setter stores the reference.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class Address

    Private typeField As CS

    ''' <summary>
    ''' StreetAdr, PostalCode and City are plain strings. County, Country and CityDistr are CS
    ''' codes, so the text and coded parts can disagree without any check.
    ''' </summary>
    Private streetAdrField As String

    Private postalCodeField As String

    Private cityField As String

    Private countyField As CS

    Private countryField As CS

    Private cityDistrField As CS

    ''' <summary>
    ''' Repeated &lt;TeleAddress&gt; elements of type URL. The property name matches the element
    ''' name, but the attribute is still needed to keep the list unwrapped.
    ''' </summary>
    Private teleAddressField() As URL

    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As CS)
            Me.typeField = value
        End Set
    End Property

    Public Property StreetAdr() As String
        Get
            Return Me.streetAdrField
        End Get
        Set(ByVal value As String)
            Me.streetAdrField = value
        End Set
    End Property

    Public Property PostalCode() As String
        Get
            Return Me.postalCodeField
        End Get
        Set(ByVal value As String)
            Me.postalCodeField = value
        End Set
    End Property

    Public Property City() As String
        Get
            Return Me.cityField
        End Get
        Set(ByVal value As String)
            Me.cityField = value
        End Set
    End Property

    Public Property County() As CS
        Get
            Return Me.countyField
        End Get
        Set(ByVal value As CS)
            Me.countyField = value
        End Set
    End Property

    Public Property Country() As CS
        Get
            Return Me.countryField
        End Get
        Set(ByVal value As CS)
            Me.countryField = value
        End Set
    End Property

    Public Property CityDistr() As CS
        Get
            Return Me.cityDistrField
        End Get
        Set(ByVal value As CS)
            Me.cityDistrField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("TeleAddress")>  _
    Public Property TeleAddress() As URL()
        Get
            Return Me.teleAddressField
        End Get
        Set(ByVal value As URL())
            Me.teleAddressField = value
        End Set
    End Property
End Class

''' <summary>
''' A reference to a request message. It holds when it was issued, its message type code and its
''' identifier.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class AssRequest

    Private issueDateField As TS

    Private msgTypeField As CS

    ''' <summary>
    ''' Plain text with no integer DataType, unlike Event.Id, so non-numeric identifiers are
    ''' accepted.
    ''' </summary>
    Private idField As String

    Public Property IssueDate() As TS
        Get
            Return Me.issueDateField
        End Get
        Set(ByVal value As TS)
            Me.issueDateField = value
        End Set
    End Property

    Public Property MsgType() As CS
        Get
            Return Me.msgTypeField
        End Get
        Set(ByVal value As CS)
            Me.msgTypeField = value
        End Set
    End Property

    Public Property Id() As String
        Get
            Return Me.idField
        End Get
        Set(ByVal value As String)
            Me.idField = value
        End Set
    End Property
End Class

''' <summary>
''' Links an Event to a Location for a role and a time span. The start and end are stored
''' independently and never compared.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class EventLocation

    Private roleField As CS

    Private startDateTimeField As TS

    Private endDateTimeField As TS

    ''' <summary>
    ''' A single Location per entry. Several locations need several EventLocation items.
    ''' </summary>
    Private locationField As Location

    Public Property Role() As CS
        Get
            Return Me.roleField
        End Get
        Set(ByVal value As CS)
            Me.roleField = value
        End Set
    End Property

    Public Property StartDateTime() As TS
        Get
            Return Me.startDateTimeField
        End Get
        Set(ByVal value As TS)
            Me.startDateTimeField = value
        End Set
    End Property

    Public Property EndDateTime() As TS
        Get
            Return Me.endDateTimeField
        End Get
        Set(ByVal value As TS)
            Me.endDateTimeField = value
        End Set
    End Property

    Public Property Location() As Location
        Get
            Return Me.locationField
        End Get
        Set(ByVal value As Location)
            Me.locationField = value
        End Set
    End Property
End Class

''' <summary>
''' A place given by a CS type, a description, an optional institution, an optional address and
''' nested sub-locations. Any of them may be Nothing.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class Location

    Private typeField As CS

    Private descriptionField As String

    ''' <summary>
    ''' Reuses the Inst class, so a location can carry the same departments and people as an HCP
    ''' institution.
    ''' </summary>
    Private instField As Inst

    Private addressField As Address

    ''' <summary>
    ''' Sub-locations are one level deep: SubLocation holds only a type and a place string, with no
    ''' further nesting.
    ''' </summary>
    Private subLocationField() As SubLocation

    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As CS)
            Me.typeField = value
        End Set
    End Property

    Public Property Description() As String
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As String)
            Me.descriptionField = value
        End Set
    End Property

    Public Property Inst() As Inst
        Get
            Return Me.instField
        End Get
        Set(ByVal value As Inst)
            Me.instField = value
        End Set
    End Property

    Public Property Address() As Address
        Get
            Return Me.addressField
        End Get
        Set(ByVal value As Address)
            Me.addressField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("SubLocation")>  _
    Public Property SubLocation() As SubLocation()
        Get
            Return Me.subLocationField
        End Get
        Set(ByVal value As SubLocation())
            Me.subLocationField = value
        End Set
    End Property
End Class

''' <summary>
''' The smallest locating unit: one CS type code and one free-text place.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class SubLocation

    Private typeField As CS

    Private placeField As String

    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As CS)
            Me.typeField = value
        End Set
    End Property

    Public Property Place() As String
        Get
            Return Me.placeField
        End Get
        Set(ByVal value As String)
            Me.placeField = value
        End Set
    End Property
End Class

''' <summary>
''' One information item attached to an Event. Its content is a choice of Medication, Observation or
''' ResultItem, held alongside a type code, three TS values, an Origin and related providers.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class InfItem

    ''' <summary>
    ''' Holds a Medication, an Observation, a ResultItem or Nothing. It is typed Object for the same
    ''' reason as Event.Item.
    ''' </summary>
    Private itemField As Object

    Private typeField As CS

    Private startDateTimeField As TS

    Private endDateTimeField As TS

    ''' <summary>
    ''' OrgDate is kept apart from the start and end values. Nothing here derives one TS value from
    ''' another.
    ''' </summary>
    Private orgDateField As TS

    Private originField As Origin

    Private relHCProviderField() As RelHCProvider

    ''' <summary>
    ''' Three-way choice: the runtime type of the stored value decides whether &lt;Medication&gt;,
    ''' &lt;Observation&gt; or &lt;ResultItem&gt; is written. On reading, the element name decides
    ''' which class is created.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Medication", GetType(Medication)),  _
     System.Xml.Serialization.XmlElementAttribute("Observation", GetType(Observation)),  _
     System.Xml.Serialization.XmlElementAttribute("ResultItem", GetType(ResultItem))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set(ByVal value As Object)
            Me.itemField = value
        End Set
    End Property

    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set(ByVal value As CS)
            Me.typeField = value
        End Set
    End Property

    Public Property StartDateTime() As TS
        Get
            Return Me.startDateTimeField
        End Get
        Set(ByVal value As TS)
            Me.startDateTimeField = value
        End Set
    End Property

    Public Property EndDateTime() As TS
        Get
            Return Me.endDateTimeField
        End Get
        Set(ByVal value As TS)
            Me.endDateTimeField = value
        End Set
    End Property

    Public Property OrgDate() As TS
        Get
            Return Me.orgDateField
        End Get
        Set(ByVal value As TS)
            Me.orgDateField = value
        End Set
    End Property

    Public Property Origin() As Origin
        Get
            Return Me.originField
        End Get
        Set(ByVal value As Origin)
            Me.originField = value
        End Set
    End Property

    ''' <summary>
    ''' Repeated &lt;RelHCProvider&gt; siblings without a wrapper element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RelHCProvider")>  _
    Public Property RelHCProvider() As RelHCProvider()
        Get
            Return Me.relHCProviderField
        End Get
        Set(ByVal value As RelHCProvider())
            Me.relHCProviderField = value
        End Set
    End Property
End Class

''' <summary>
''' One of the InfItem alternatives. It holds drug, dosage, form, route and quantity values, with no
''' logic linking them.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class Medication

    Private drugIdField As CV

    ''' <summary>
    ''' Both DosageCoded and DosageText exist. Nothing enforces that only one is filled, so readers
    ''' should check both.
    ''' </summary>
    Private dosageCodedField As CV

    Private commentField As String

    Private statusField As CS

    Private formField As CV

    Private routeOfAdmField As CV

    ''' <summary>
    ''' IntendedDuration, QuantitySupplied and UnitDose share the PQ type but are independent; no
    ''' value is computed from another.
    ''' </summary>
    Private intendedDurationField As PQ

    Private quantitySuppliedField As PQ

    Private unitDoseField As PQ

    Private dosageTextField As String

    Public Property DrugId() As CV
        Get
            Return Me.drugIdField
        End Get
        Set(ByVal value As CV)
            Me.drugIdField = value
        End Set
    End Property

    Public Property DosageCoded() As CV
        Get
            Return Me.dosageCodedField
        End Get
        Set(ByVal value As CV)
            Me.dosageCodedField = value
        End Set
    End Property

    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set(ByVal value As String)
            Me.commentField = value
        End Set
    End Property

    Public Property Status() As CS
        Get
            Return Me.statusField
        End Get
        Set(ByVal value As CS)
            Me.statusField = value
        End Set
    End Property

    Public Property Form() As CV
        Get
            Return Me.formField
        End Get
        Set(ByVal value As CV)
            Me.formField = value
        End Set
    End Property

    Public Property RouteOfAdm() As CV
        Get
            Return Me.routeOfAdmField
        End Get
        Set(ByVal value As CV)
            Me.routeOfAdmField = value
        End Set
    End Property

    Public Property IntendedDuration() As PQ
        Get
            Return Me.intendedDurationField
        End Get
        Set(ByVal value As PQ)
            Me.intendedDurationField = value
        End Set
    End Property

    Public Property QuantitySupplied() As PQ
        Get
            Return Me.quantitySuppliedField
        End Get
        Set(ByVal value As PQ)
            Me.quantitySuppliedField = value
        End Set
    End Property

    Public Property UnitDose() As PQ
        Get
            Return Me.unitDoseField
        End Get
        Set(ByVal value As PQ)
            Me.unitDoseField = value
        End Set
    End Property

    Public Property DosageText() As String
        Get
            Return Me.dosageTextField
        End Get
        Set(ByVal value As String)
            Me.dosageTextField = value
        End Set
    End Property
End Class

''' <summary>
''' One of the InfItem alternatives. It has an untyped Description, a free-text Comment and an
''' optional structured CodedDescr.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class Observation

    ''' <summary>
    ''' Typed Object with no XmlElementAttribute listing allowed types, so the serializer has no
    ''' declared set of classes for it. Which values can be written depends on the object's runtime
    ''' type, and the value read back may not be the type that was written.
    ''' </summary>
    Private descriptionField As Object

    Private commentField As String

    Private codedDescrField As CodedDescr

    Public Property Description() As Object
        Get
            Return Me.descriptionField
        End Get
        Set(ByVal value As Object)
            Me.descriptionField = value
        End Set
    End Property

    Public Property Comment() As String
        Get
            Return Me.commentField
        End Get
        Set(ByVal value As String)
            Me.commentField = value
        End Set
    End Property

    Public Property CodedDescr() As CodedDescr
        Get
            Return Me.codedDescrField
        End Get
        Set(ByVal value As CodedDescr)
            Me.codedDescrField = value
        End Set
    End Property
End Class

''' <summary>
''' A structured description made of one CV concept and a list of Modifier entries. It is held by
''' Observation.CodedDescr.
''' </summary>
<System.SerializableAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class CodedDescr

    Private conceptField As CV

    ''' <summary>
    ''' Repeated &lt;Modifier&gt; elements written directly after the concept, with no wrapper. When
    ''' this is Nothing, no modifiers are written.
    ''' </summary>
    Private modifierField() As Modifier

    Public Property Concept() As CV
        Get
            Return Me.conceptField
        End Get
        Set(ByVal value As CV)
            Me.conceptField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute("Modifier")>  _
    Public Property Modifier() As Modifier()
        Get
            Return Me.modifierField
        End Get
        Set(ByVal value As Modifier())
            Me.modifierField = value
        End Set
    End Property
End Class
