' Holds four Boolean flags, one named after each member of DiscoveredSoftwareProperties, as an
' XML-serializable record. The class only stores the flags, and no code shown here reads them to
' select or check members.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DiscoveredSoftwarePropertiesRequired

    ''' <summary>
    ''' All four flags start False. Setting one does not affect the others or any
    ''' DiscoveredSoftwareProperties instance, since this class holds no reference to that type.
    ''' </summary>
    Private softwareTitleRequiredField As Boolean

    Private softwareVersionRequiredField As Boolean

    Private softwareTypeRequiredField As Boolean

    Private sourceTypeRequiredField As Boolean

    Public Property softwareTitleRequired() As Boolean
        Get
            Return Me.softwareTitleRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.softwareTitleRequiredField = value
        End Set
    End Property

    Public Property softwareVersionRequired() As Boolean
        Get
            Return Me.softwareVersionRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.softwareVersionRequiredField = value
        End Set
    End Property

    Public Property softwareTypeRequired() As Boolean
        Get
            Return Me.softwareTypeRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.softwareTypeRequiredField = value
        End Set
    End Property

    Public Property sourceTypeRequired() As Boolean
        Get
            Return Me.sourceTypeRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.sourceTypeRequiredField = value
        End Set
    End Property
End Class
