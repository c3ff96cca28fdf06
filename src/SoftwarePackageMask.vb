' Carries one Boolean checksum flag as an XML-serializable type under the namespace in its XmlType
' attribute, and is nested inside SoftwarePackageProperties2 through its softwarePackageMask
' property.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Class SoftwarePackageMask
    
    Private checksumField As Boolean
    
    ''' <summary>
    ''' Boolean has no nil form, so this value is always written, as false when never assigned.
    ''' </summary>
    Public Property checksum() As Boolean
        Get
            Return Me.checksumField
        End Get
        Set
            Me.checksumField = value
        End Set
    End Property
End Class
