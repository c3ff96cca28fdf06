' Carries the inputs for creating a user profile as an XML-serializable object. A profile name and
' a host operating-system type are always written, and sdAgentProperties, user, phone, location
' and comment are each paired with a Supplied flag. The accessors only copy to and from backing
' fields, so matching each value with its flag and choosing valid numbers are left to the caller.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateUserProfileProperties

    ''' <summary>
    ''' userProfileName has no Supplied flag. A Nothing value is written as an xsi:nil element
    ''' through IsNullable on its property, while an empty string is written as an empty element.
    ''' </summary>
    Private userProfileNameField As String

    ''' <summary>
    ''' hostComputerOperatingSystemType is a Long with no flag, and it defaults to 0. An instance
    ''' where it was never set still serializes
    ''' &lt;hostComputerOperatingSystemType&gt;0&lt;/hostComputerOperatingSystemType&gt;.
    ''' </summary>
    Private hostComputerOperatingSystemTypeField As Long

    Private sdAgentPropertiesField As SDAgentProperties

    ''' <summary>
    ''' This flag is independent of whether sdAgentProperties is Nothing. It can be True with no
    ''' object or False with one, and the class accepts both.
    ''' </summary>
    Private sdAgentPropertiesSuppliedField As Boolean

    ''' <summary>
    ''' The user, phone, location and comment pairs below match those in the computer property types
    ''' in name and shape, but they are separate members with no shared storage.
    ''' </summary>
    Private userField As String

    Private userSuppliedField As Boolean

    Private phoneField As String

    Private phoneSuppliedField As Boolean

    Private locationField As String

    Private locationSuppliedField As Boolean

    Private commentField As String

    Private commentSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userProfileName() As String
        Get
            Return Me.userProfileNameField
        End Get
        Set(ByVal value As String)
            Me.userProfileNameField = value
        End Set
    End Property

    Public Property hostComputerOperatingSystemType() As Long
        Get
            Return Me.hostComputerOperatingSystemTypeField
        End Get
        Set(ByVal value As Long)
            Me.hostComputerOperatingSystemTypeField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sdAgentProperties() As SDAgentProperties
        Get
            Return Me.sdAgentPropertiesField
        End Get
        Set(ByVal value As SDAgentProperties)
            Me.sdAgentPropertiesField = value
        End Set
    End Property

    Public Property sdAgentPropertiesSupplied() As Boolean
        Get
            Return Me.sdAgentPropertiesSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.sdAgentPropertiesSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property user() As String
        Get
            Return Me.userField
        End Get
        Set(ByVal value As String)
            Me.userField = value
        End Set
    End Property

    Public Property userSupplied() As Boolean
        Get
            Return Me.userSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property phone() As String
        Get
            Return Me.phoneField
        End Get
        Set(ByVal value As String)
            Me.phoneField = value
        End Set
    End Property

    Public Property phoneSupplied() As Boolean
        Get
            Return Me.phoneSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.phoneSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property location() As String
        Get
            Return Me.locationField
        End Get
        Set(ByVal value As String)
            Me.locationField = value
        End Set
    End Property

    Public Property locationSupplied() As Boolean
        Get
            Return Me.locationSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.locationSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set(ByVal value As String)
            Me.commentField = value
        End Set
    End Property

    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.commentSuppliedField = value
        End Set
    End Property
End Class
