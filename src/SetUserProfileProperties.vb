' Holds the profile settings for a user as an XML-serializable record: an SDAgentProperties object
' plus user, phone, location and comment strings. Every member is paired with a Boolean
' ...Supplied property, and values and flags are stored separately with no link between them. Each
' string property is marked IsNullable, so a Nothing value is written as a nil element rather than
' left out. The flags serialize as ordinary elements next to their values.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System



<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetUserProfileProperties
    
    ''' <summary>
    ''' Held by reference: the getter returns the stored SDAgentProperties instance, so changes made
    ''' through it affect this record.
    ''' </summary>
    Private sdAgentPropertiesField As SDAgentProperties
    
    Private sdAgentPropertiesSuppliedField As Boolean
    
    ''' <summary>
    ''' The string fields start as Nothing and their flags as False, so an untouched record writes
    ''' four nil elements, each with a false flag.
    ''' </summary>
    Private userField As String
    
    Private userSuppliedField As Boolean
    
    Private phoneField As String
    
    Private phoneSuppliedField As Boolean
    
    Private locationField As String
    
    Private locationSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    ''' <summary>
    ''' IsNullable:=true writes a Nothing sdAgentProperties as an xsi:nil element; it also means the
    ''' declared type is a reference type, since the serializer rejects this setting on value types.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sdAgentProperties() As SDAgentProperties
        Get
            Return Me.sdAgentPropertiesField
        End Get
        Set
            Me.sdAgentPropertiesField = value
        End Set
    End Property
    
    Public Property sdAgentPropertiesSupplied() As Boolean
        Get
            Return Me.sdAgentPropertiesSuppliedField
        End Get
        Set
            Me.sdAgentPropertiesSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property user() As String
        Get
            Return Me.userField
        End Get
        Set
            Me.userField = value
        End Set
    End Property
    
    Public Property userSupplied() As Boolean
        Get
            Return Me.userSuppliedField
        End Get
        Set
            Me.userSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' phone is stored exactly as given; no format or length check is made.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property phone() As String
        Get
            Return Me.phoneField
        End Get
        Set
            Me.phoneField = value
        End Set
    End Property
    
    Public Property phoneSupplied() As Boolean
        Get
            Return Me.phoneSuppliedField
        End Get
        Set
            Me.phoneSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property location() As String
        Get
            Return Me.locationField
        End Get
        Set
            Me.locationField = value
        End Set
    End Property
    
    Public Property locationSupplied() As Boolean
        Get
            Return Me.locationSuppliedField
        End Get
        Set
            Me.locationSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, comment = "x" with commentSupplied left False still serializes the comment
    ''' text, alongside commentSupplied false.
    ''' </summary>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
End Class
