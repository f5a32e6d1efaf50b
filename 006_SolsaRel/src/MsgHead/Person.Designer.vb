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
    Public Class Person
        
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
