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
    Public Class PatientReport
        
        Private documentConnectionField As CS
        
        Private caseNoField As String
        
        Private documentField() As Document
        
        Private patientField As Patient
        
        Public Property DocumentConnection() As CS
            Get
                Return Me.documentConnectionField
            End Get
            Set
                Me.documentConnectionField = value
            End Set
        End Property
        
        Public Property CaseNo() As String
            Get
                Return Me.caseNoField
            End Get
            Set
                Me.caseNoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("Document")>  _
        Public Property Document() As Document()
            Get
                Return Me.documentField
            End Get
            Set
                Me.documentField = value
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
End Namespace
