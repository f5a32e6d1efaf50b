Option Strict Off
Option Explicit On

Imports System
Imports System.CodeDom.Compiler
Imports System.Xml.Serialization

Namespace MsgHead
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.0.30319.1"),  _
     System.SerializableAttribute(),  _
     System.Runtime.InteropServices.ComVisibleAttribute(False),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.kith.no/xmlstds/msghead/2006-05-24")>  _
    Public Class RefDocContent
    End Class
End Namespace
