Namespace Hode
''' <summary>
''' Definere UTF-8 som tegngjengivelsen for xml'en.
''' </summary>
Friend Class Utf8StringWriter
    Inherits System.IO.StringWriter
    ''' <summary>Gets the Encoding in which the output is written</summary>
    Public Overrides ReadOnly Property Encoding() As System.Text.Encoding
        Get
            ' StringWriter reports UTF-16 by default, and XmlSerializer writes this Encoding into
            ' the XML declaration.
            Return System.Text.Encoding.UTF8
        End Get
    End Property
End Class
End Namespace
