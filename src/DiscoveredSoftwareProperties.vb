' Describes one discovered software entry as an XML-serializable record of a title, a version, a
' software type and a source type. None of these has a Supplied flag, and the two strings are
' written as xsi:nil when they are Nothing.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DiscoveredSoftwareProperties

    ''' <summary>
    ''' The title and version are plain text with no parsing or comparison logic. A version such as
    ''' "10.2" is stored and written exactly as given, not split into numbers.
    ''' </summary>
    Private softwareTitleField As String

    Private softwareVersionField As String

    Private softwareTypeField As DiscoveredSoftwareType

    Private sourceTypeField As DiscoveredSoftwareSourceType

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareTitle() As String
        Get
            Return Me.softwareTitleField
        End Get
        Set(ByVal value As String)
            Me.softwareTitleField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareVersion() As String
        Get
            Return Me.softwareVersionField
        End Get
        Set(ByVal value As String)
            Me.softwareVersionField = value
        End Set
    End Property

    ''' <summary>
    ''' Without a Supplied flag, a fresh instance reports the default values of the softwareType and
    ''' sourceType types rather than an unknown state.
    ''' </summary>
    Public Property softwareType() As DiscoveredSoftwareType
        Get
            Return Me.softwareTypeField
        End Get
        Set(ByVal value As DiscoveredSoftwareType)
            Me.softwareTypeField = value
        End Set
    End Property

    Public Property sourceType() As DiscoveredSoftwareSourceType
        Get
            Return Me.sourceTypeField
        End Get
        Set(ByVal value As DiscoveredSoftwareSourceType)
            Me.sourceTypeField = value
        End Set
    End Property
End Class
