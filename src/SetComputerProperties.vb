' Carries the changes to apply to an existing computer as an XML-serializable object. Each of its
' six values (primary network address, sdAgentProperties, user, phone, location and comment) has a
' Supplied flag, so a caller can flag any subset. Unlike in the create-side type, the network
' address has a flag here. Accessors only move data to and from backing fields, and values and
' flags are set independently but are always serialized together.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization

''' <summary>
''' Option Strict and Option Explicit at the top apply to this file only. Implicit narrowing
''' conversions and undeclared variables are compile errors here, so a value assigned to a Boolean
''' ...Supplied property must already be Boolean.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetComputerProperties

    Private computerPrimaryNetworkAddressField As String

    ''' <summary>
    ''' Setting computerPrimaryNetworkAddress does not set this flag. With the flag False, the
    ''' address element is still written, as xsi:nil if the value is Nothing, so the flag and not
    ''' the element's presence marks whether the address was supplied.
    ''' </summary>
    Private computerPrimaryNetworkAddressSuppliedField As Boolean

    Private sdAgentPropertiesField As SDAgentProperties

    Private sdAgentPropertiesSuppliedField As Boolean

    ''' <summary>
    ''' The class keeps three request shapes apart and never collapses them: Nothing with the flag
    ''' True, an empty string with the flag True, and any value with the flag False.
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
    Public Property computerPrimaryNetworkAddress() As String
        Get
            Return Me.computerPrimaryNetworkAddressField
        End Get
        Set(ByVal value As String)
            Me.computerPrimaryNetworkAddressField = value
        End Set
    End Property

    Public Property computerPrimaryNetworkAddressSupplied() As Boolean
        Get
            Return Me.computerPrimaryNetworkAddressSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.computerPrimaryNetworkAddressSuppliedField = value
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
