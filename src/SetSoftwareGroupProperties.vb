' Holds the changes to an existing software group, a new name and a comment, each paired with a
' Supplied flag, as an XML-serializable object. Unlike in the create-side type, the name here has
' its own flag.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetSoftwareGroupProperties

    Private softwareGroupNameField As String

    ''' <summary>
    ''' The name's setter leaves this flag unchanged, so a caller sending a new name must assign
    ''' both. With the flag False, the name element is still written, as xsi:nil if the name is
    ''' Nothing.
    ''' </summary>
    Private softwareGroupNameSuppliedField As Boolean

    Private commentField As String

    Private commentSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareGroupName() As String
        Get
            Return Me.softwareGroupNameField
        End Get
        Set(ByVal value As String)
            Me.softwareGroupNameField = value
        End Set
    End Property

    Public Property softwareGroupNameSupplied() As Boolean
        Get
            Return Me.softwareGroupNameSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.softwareGroupNameSuppliedField = value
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
