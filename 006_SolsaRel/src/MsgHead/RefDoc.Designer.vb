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
    Public Class RefDoc
        
        Private issueDateField As TS
        
        Private msgTypeField As CS
        
        Private idField As String
        
        Private mimeTypeField As String
        
        Private descriptionField As String
        
        Private fileReferenceField As String
        
        Private compressionField As String
        
        Private contentField As RefDocContent
        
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
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="anyURI")>  _
        Public Property FileReference() As String
            Get
                Return Me.fileReferenceField
            End Get
            Set
                Me.fileReferenceField = value
            End Set
        End Property
        
        Public Property Compression() As String
            Get
                Return Me.compressionField
            End Get
            Set
                Me.compressionField = value
            End Set
        End Property
        
        Public Property Content() As RefDocContent
            Get
                Return Me.contentField
            End Get
            Set
                Me.contentField = value
            End Set
        End Property
    End Class
End Namespace
