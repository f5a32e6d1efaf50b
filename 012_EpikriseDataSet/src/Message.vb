Imports System.Xml.Serialization

''' <summary>
''' Root element of an epikrise message: the message head and its one service report.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class Message
    
    Private typeField As CS
    
    Private msgVersionField As String
    
    Private mIGversionField As String
    
    Private genDateField As TS
    
    Private msgIdField As String
    
    Private servRprtField As ServRprt
    
    '''<remarks/>
    Public Property Type() As CS
        Get
            Return Me.typeField
        End Get
        Set
            Me.typeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MsgVersion() As String
        Get
            Return Me.msgVersionField
        End Get
        Set
            Me.msgVersionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MIGversion() As String
        Get
            Return Me.mIGversionField
        End Get
        Set
            Me.mIGversionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property GenDate() As TS
        Get
            Return Me.genDateField
        End Get
        Set
            Me.genDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MsgId() As String
        Get
            Return Me.msgIdField
        End Get
        Set
            Me.msgIdField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ServRprt() As ServRprt
        Get
            Return Me.servRprtField
        End Get
        Set
            Me.servRprtField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.kith.no/xmlstds/epikrise/2006-09-23", IsNullable:=false)>  _
Public Class ServRprt
    
    Private servTypeField As CS
    
    Private issueDateField As TS
    
    Private statusField As CS
    
    Private msgDescrField As String
    
    Private requesterField As Requester
    
    Private servProviderField As ServProvider
    
    Private patientField As Patient
    
    Private eventField As [Event]()
    
    '''<remarks/>
    Public Property ServType() As CS
        Get
            Return Me.servTypeField
        End Get
        Set
            Me.servTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IssueDate() As TS
        Get
            Return Me.issueDateField
        End Get
        Set
            Me.issueDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Status() As CS
        Get
            Return Me.statusField
        End Get
        Set
            Me.statusField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MsgDescr() As String
        Get
            Return Me.msgDescrField
        End Get
        Set
            Me.msgDescrField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Requester() As Requester
        Get
            Return Me.requesterField
        End Get
        Set
            Me.requesterField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ServProvider() As ServProvider
        Get
            Return Me.servProviderField
        End Get
        Set
            Me.servProviderField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Patient() As Patient
        Get
            Return Me.patientField
        End Get
        Set
            Me.patientField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("Event")>  _
    Public Property [Event]() As [Event]()
        Get
            Return Me.eventField
        End Get
        Set
            Me.eventField = value
        End Set
    End Property
End Class
