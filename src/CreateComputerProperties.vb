' Carries the inputs for creating a computer record as a flat, XML-serializable set of properties.
' A few values, such as host name, primary network address and operating-system type, have no
' flag, while the optional values are each paired with a Boolean ...Supplied property. Every
' accessor only copies to or from its backing field, so the class enforces no pairing, range or
' format. The caller fills the object and sets the flag for each value it means to send, and
' XmlSerializer turns the object into elements in the type's namespace, including the nested
' createAgentComponents and sdAgentProperties child elements.
Imports System.Xml.Serialization

''' <summary>
''' The attribute block marks the class serializable, makes the debugger step over its accessors and
''' sets the XML type namespace. Changing that namespace changes the qualified names XmlSerializer
''' reads and writes, so both ends of the exchange must use the same one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateComputerProperties

    ''' <summary>
    ''' computerHostName and computerPrimaryNetworkAddress have no Supplied flag, unlike most
    ''' optional values below, so their elements are written on every serialization.
    ''' </summary>
    Private computerHostNameField As String

    Private computerPrimaryNetworkAddressField As String

    ''' <summary>
    ''' Stored as a 64-bit Long and written as an xs:long. It reads 0 when never set, and nothing
    ''' here checks which numbers are meaningful.
    ''' </summary>
    Private operatingSystemTypeField As Long

    Private computerTypeField As ComputerType

    ''' <summary>
    ''' Each ...SuppliedField sits right after the value it describes, and that value's setter never
    ''' touches it. For example, setting computerLabel to "Lab" leaves computerLabelSupplied False
    ''' until the caller sets the flag too. Because the suffix is Supplied rather than Specified,
    ''' XmlSerializer does not treat these fields as presence flags and writes each one as an
    ''' ordinary Boolean element.
    ''' </summary>
    Private computerTypeSuppliedField As Boolean

    Private computerLabelField As String

    Private computerLabelSuppliedField As Boolean

    Private scalabilityServerNameField As String

    Private scalabilityServerNameSuppliedField As Boolean

    ''' <summary>
    ''' createAgentComponents has no Supplied flag. When it is Nothing, the xsi:nil marker from
    ''' IsNullable on its property is the only sign in the XML that it was left out.
    ''' </summary>
    Private createAgentComponentsField As CreateAgentComponents

    Private sdAgentPropertiesField As SDAgentProperties

    Private sdAgentPropertiesSuppliedField As Boolean

    Private userField As String

    Private userSuppliedField As Boolean

    Private phoneField As String

    Private phoneSuppliedField As Boolean

    Private locationField As String

    Private locationSuppliedField As Boolean

    Private commentField As String

    Private commentSuppliedField As Boolean

    Private computerPrimaryMACAddressField As String

    Private computerPrimaryMACAddressSuppliedField As Boolean

    Private osimImageField As String

    Private osimImageSuppliedField As Boolean

    Private osimBootServerNameField As String

    Private osimBootServerNameSuppliedField As Boolean

    ''' <summary>
    ''' IsNullable makes XmlSerializer write a Nothing host name as an element with xsi:nil="true".
    ''' An empty string instead gives an empty element with no nil marker, so the two cases stay
    ''' distinct in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerHostName() As String
        Get
            Return Me.computerHostNameField
        End Get
        Set(ByVal value As String)
            Me.computerHostNameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerPrimaryNetworkAddress() As String
        Get
            Return Me.computerPrimaryNetworkAddressField
        End Get
        Set(ByVal value As String)
            Me.computerPrimaryNetworkAddressField = value
        End Set
    End Property

    Public Property operatingSystemType() As Long
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set(ByVal value As Long)
            Me.operatingSystemTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' A fresh instance returns the field type's default here with computerTypeSupplied False.
    ''' Check the flag before treating the value as chosen.
    ''' </summary>
    Public Property computerType() As ComputerType
        Get
            Return Me.computerTypeField
        End Get
        Set(ByVal value As ComputerType)
            Me.computerTypeField = value
        End Set
    End Property

    Public Property computerTypeSupplied() As Boolean
        Get
            Return Me.computerTypeSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.computerTypeSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerLabel() As String
        Get
            Return Me.computerLabelField
        End Get
        Set(ByVal value As String)
            Me.computerLabelField = value
        End Set
    End Property

    Public Property computerLabelSupplied() As Boolean
        Get
            Return Me.computerLabelSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.computerLabelSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property scalabilityServerName() As String
        Get
            Return Me.scalabilityServerNameField
        End Get
        Set(ByVal value As String)
            Me.scalabilityServerNameField = value
        End Set
    End Property

    Public Property scalabilityServerNameSupplied() As Boolean
        Get
            Return Me.scalabilityServerNameSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.scalabilityServerNameSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property createAgentComponents() As CreateAgentComponents
        Get
            Return Me.createAgentComponentsField
        End Get
        Set(ByVal value As CreateAgentComponents)
            Me.createAgentComponentsField = value
        End Set
    End Property

    ''' <summary>
    ''' The nested sdAgentProperties object is serialized as a child element using its own type's
    ''' mapping. sdAgentPropertiesSupplied, which follows it, is set separately by the caller.
    ''' </summary>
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

    ''' <summary>
    ''' user, phone, location and comment follow the same value-plus-flag pattern and appear with
    ''' the same names in the user-profile and set-computer property types. Each class keeps its own
    ''' copies, and the classes share no state.
    ''' </summary>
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

    ''' <summary>
    ''' The MAC address is free text. No separator style or length is checked, so any string,
    ''' including an empty one, is stored and serialized as given.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerPrimaryMACAddress() As String
        Get
            Return Me.computerPrimaryMACAddressField
        End Get
        Set(ByVal value As String)
            Me.computerPrimaryMACAddressField = value
        End Set
    End Property

    Public Property computerPrimaryMACAddressSupplied() As Boolean
        Get
            Return Me.computerPrimaryMACAddressSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.computerPrimaryMACAddressSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' osimImage and osimBootServerName have separate Supplied flags, and nothing here ties one to
    ''' the other, so a caller can flag either one alone.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property osimImage() As String
        Get
            Return Me.osimImageField
        End Get
        Set(ByVal value As String)
            Me.osimImageField = value
        End Set
    End Property

    Public Property osimImageSupplied() As Boolean
        Get
            Return Me.osimImageSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.osimImageSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property osimBootServerName() As String
        Get
            Return Me.osimBootServerNameField
        End Get
        Set(ByVal value As String)
            Me.osimBootServerNameField = value
        End Set
    End Property

    Public Property osimBootServerNameSupplied() As Boolean
        Get
            Return Me.osimBootServerNameSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.osimBootServerNameSuppliedField = value
        End Set
    End Property
End Class
