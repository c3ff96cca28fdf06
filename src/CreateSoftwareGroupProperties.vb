' Bundles the inputs for creating a software group for XML serialization. A group name is always
' sent, while the comment and softwareGroupType values are each paired with a Supplied flag that
' the caller sets independently of the value.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSoftwareGroupProperties

    ''' <summary>
    ''' softwareGroupName has no Supplied flag, so it is always written. If it is Nothing,
    ''' IsNullable on its property makes it an xsi:nil element rather than a missing one.
    ''' </summary>
    Private softwareGroupNameField As String

    Private commentField As String

    Private commentSuppliedField As Boolean

    Private softwareGroupTypeField As SoftwareGroupType

    Private softwareGroupTypeSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property softwareGroupName() As String
        Get
            Return Me.softwareGroupNameField
        End Get
        Set(ByVal value As String)
            Me.softwareGroupNameField = value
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
    ''' A new instance returns the default softwareGroupType with softwareGroupTypeSupplied False.
    ''' Setting the type does not flip the flag, so both must be assigned to send a chosen type.
    ''' </summary>
    Public Property softwareGroupType() As SoftwareGroupType
        Get
            Return Me.softwareGroupTypeField
        End Get
        Set(ByVal value As SoftwareGroupType)
            Me.softwareGroupTypeField = value
        End Set
    End Property

    Public Property softwareGroupTypeSupplied() As Boolean
        Get
            Return Me.softwareGroupTypeSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.softwareGroupTypeSuppliedField = value
        End Set
    End Property
End Class
