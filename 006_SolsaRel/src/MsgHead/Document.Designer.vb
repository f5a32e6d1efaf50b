Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace MsgHead
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1")>  _
    <System.SerializableAttribute()>  _
    <System.Runtime.InteropServices.ComVisibleAttribute(False)>  _
    <System.Diagnostics.DebuggerStepThroughAttribute()>  _
    <System.ComponentModel.DesignerCategoryAttribute("code")>  _
    <System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24"),  _
     System.Xml.Serialization.XmlRootAttribute(Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24", IsNullable:=false)>  _
    Public Class Document
        
        Private documentConnectionField As CS
        
        Private contentTypeField As CV
        
        Private contentDescriptionField As String
        
        Private contentCategoryField As CV
        
        Private consentField As CV
        
        Private annotationField As String
        
        Private fromDateField As TS
        
        Private toDateField As TS
        
        Private oidRefField As String
        
        Private enquiryRefIdField As String
        
        Private refDocField As RefDoc
        
        Public Property DocumentConnection() As CS
            Get
                Return Me.documentConnectionField
            End Get
            Set
                Me.documentConnectionField = value
            End Set
        End Property
        
        Public Property ContentType() As CV
            Get
                Return Me.contentTypeField
            End Get
            Set
                Me.contentTypeField = value
            End Set
        End Property
        
        Public Property ContentDescription() As String
            Get
                Return Me.contentDescriptionField
            End Get
            Set
                Me.contentDescriptionField = value
            End Set
        End Property
        
        Public Property ContentCategory() As CV
            Get
                Return Me.contentCategoryField
            End Get
            Set
                Me.contentCategoryField = value
            End Set
        End Property
        
        Public Property Consent() As CV
            Get
                Return Me.consentField
            End Get
            Set
                Me.consentField = value
            End Set
        End Property
        
        Public Property Annotation() As String
            Get
                Return Me.annotationField
            End Get
            Set
                Me.annotationField = value
            End Set
        End Property
        
        Public Property FromDate() As TS
            Get
                Return Me.fromDateField
            End Get
            Set
                Me.fromDateField = value
            End Set
        End Property
        
        Public Property ToDate() As TS
            Get
                Return Me.toDateField
            End Get
            Set
                Me.toDateField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
        Public Property OidRef() As String
            Get
                Return Me.oidRefField
            End Get
            Set
                Me.oidRefField = value
            End Set
        End Property
        
        Public Property EnquiryRefId() As String
            Get
                Return Me.enquiryRefIdField
            End Get
            Set
                Me.enquiryRefIdField = value
            End Set
        End Property
        
        Public Property RefDoc() As RefDoc
            Get
                Return Me.refDocField
            End Get
            Set
                Me.refDocField = value
            End Set
        End Property
    End Class
End Namespace
