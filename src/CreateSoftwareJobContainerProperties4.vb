' Holds the settings for creating a software job container as plain data objects that
' XmlSerializer turns into XML elements in one namespace. Each accessor only reads or writes one
' private field, so no rule is enforced at runtime. Most optional values come in pairs: a value
' property and a Boolean ...Supplied property stored side by side. Nothing in the class links the
' two, so a caller must set both. The container mask is a nested SoftwareJobContainerPropertyMask
' object, written as a child element holding seven Booleans.
Option Strict On
Imports System.Xml
Imports System.Xml.Serialization


''' <summary>
''' XmlType places every element of this type in the given namespace, so a reader must use that same
''' namespace to match the elements. Serializable lets binary formatters copy the private fields
''' directly. DebuggerStepThrough makes the debugger step over these one-line accessors.
''' </summary>
<System.SerializableAttribute(), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
Public Class CreateSoftwareJobContainerProperties4
    Inherits Object
    ''' <summary>
    ''' Stays Nothing until it is set. The name value has no Supplied partner, so it is written on
    ''' every serialization.
    ''' </summary>
    Private nameField As String
    Private commentField As String
    ''' <summary>
    ''' Defaults to False, so comment counts as not supplied until this is set to True, even if
    ''' comment already holds text.
    ''' </summary>
    Private commentSuppliedField As Boolean
    ''' <summary>
    ''' A Long starts at 0, and as a value type it is always serialized. prioritySupplied is the
    ''' only way the receiver can tell an intended 0 from an unset one.
    ''' </summary>
    Private priorityField As Long
    Private prioritySuppliedField As Boolean
    Private parentSoftwareJobContainerIdField As String
    Private parentSoftwareJobContainerIdSuppliedField As Boolean
    ''' <summary>
    ''' Stays Nothing until a mask object is assigned. Its property has no IsNullable attribute, so
    ''' XmlSerializer leaves the element out entirely when the field is Nothing, unlike the nullable
    ''' string elements, which are written as nil.
    ''' </summary>
    Private softwareJobContainerPropertyMaskField As SoftwareJobContainerPropertyMask
    Private softwareJobContainerPropertyMaskSuppliedField As Boolean
    Private userMessageField As String
    Private userMessageSuppliedField As Boolean
    ''' <summary>
    ''' Has no Supplied partner, so its value, False by default, is always sent.
    ''' </summary>
    Private openTicketOnFailureField As Boolean
    ''' <summary>
    ''' Has no Supplied partner either. When it is Nothing it is still written, as a nil element.
    ''' </summary>
    Private templateIdField As String

    ''' <summary>
    ''' IsNullable:=True makes a Nothing value appear as an empty element marked xsi:nil="true"
    ''' instead of being omitted. For example, an unset name still produces a name element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property name() As String
        Get
            Return Me.nameField
        End Get
        Set(value As String)
            Me.nameField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set(value As String)
            Me.commentField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: with comment = "x" and commentSupplied left False, the XML carries both the comment
    ''' element with x and commentSupplied as false. The receiver has to decide from the flag.
    ''' </summary>
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set(value As Boolean)
            Me.commentSuppliedField = value
        End Set
    End Property

    Public Property priority() As Long
        Get
            Return Me.priorityField
        End Get
        Set(value As Long)
            Me.priorityField = value
        End Set
    End Property

    Public Property prioritySupplied() As Boolean
        Get
            Return Me.prioritySuppliedField
        End Get
        Set(value As Boolean)
            Me.prioritySuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property parentSoftwareJobContainerId() As String
        Get
            Return Me.parentSoftwareJobContainerIdField
        End Get
        Set(value As String)
            Me.parentSoftwareJobContainerIdField = value
        End Set
    End Property

    Public Property parentSoftwareJobContainerIdSupplied() As Boolean
        Get
            Return Me.parentSoftwareJobContainerIdSuppliedField
        End Get
        Set(value As Boolean)
            Me.parentSoftwareJobContainerIdSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' Element names come from the property names as declared, so renaming any property here
    ''' changes the XML the other side must match.
    ''' </summary>
    Public Property softwareJobContainerPropertyMask() As SoftwareJobContainerPropertyMask
        Get
            Return Me.softwareJobContainerPropertyMaskField
        End Get
        Set(value As SoftwareJobContainerPropertyMask)
            Me.softwareJobContainerPropertyMaskField = value
        End Set
    End Property

    Public Property softwareJobContainerPropertyMaskSupplied() As Boolean
        Get
            Return Me.softwareJobContainerPropertyMaskSuppliedField
        End Get
        Set(value As Boolean)
            Me.softwareJobContainerPropertyMaskSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property userMessage() As String
        Get
            Return Me.userMessageField
        End Get
        Set(value As String)
            Me.userMessageField = value
        End Set
    End Property

    Public Property userMessageSupplied() As Boolean
        Get
            Return Me.userMessageSuppliedField
        End Get
        Set(value As Boolean)
            Me.userMessageSuppliedField = value
        End Set
    End Property

    Public Property openTicketOnFailure() As Boolean
        Get
            Return Me.openTicketOnFailureField
        End Get
        Set(value As Boolean)
            Me.openTicketOnFailureField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property templateId() As String
        Get
            Return Me.templateIdField
        End Get
        Set(value As String)
            Me.templateIdField = value
        End Set
    End Property

End Class

''' <summary>
''' Holds seven independent Booleans, all False by default. The class does not keep linkageNone,
''' linkageSequence and linkageBatch mutually exclusive: setting several to True sends all of them
''' as true.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SoftwareJobContainerPropertyMask
    Inherits Object
    Private linkageNoneField As Boolean
    Private linkageSequenceField As Boolean
    Private linkageBatchField As Boolean
    Private rollbackField As Boolean
    Private cascadeField As Boolean
    Private buildOnlyField As Boolean
    Private renewedField As Boolean

    Public Property linkageNone() As Boolean
        Get
            Return Me.linkageNoneField
        End Get
        Set(value As Boolean)
            Me.linkageNoneField = value
        End Set
    End Property

    Public Property linkageSequence() As Boolean
        Get
            Return Me.linkageSequenceField
        End Get
        Set(value As Boolean)
            Me.linkageSequenceField = value
        End Set
    End Property

    Public Property linkageBatch() As Boolean
        Get
            Return Me.linkageBatchField
        End Get
        Set(value As Boolean)
            Me.linkageBatchField = value
        End Set
    End Property

    Public Property rollback() As Boolean
        Get
            Return Me.rollbackField
        End Get
        Set(value As Boolean)
            Me.rollbackField = value
        End Set
    End Property

    Public Property cascade() As Boolean
        Get
            Return Me.cascadeField
        End Get
        Set(value As Boolean)
            Me.cascadeField = value
        End Set
    End Property

    Public Property buildOnly() As Boolean
        Get
            Return Me.buildOnlyField
        End Get
        Set(value As Boolean)
            Me.buildOnlyField = value
        End Set
    End Property

    Public Property renewed() As Boolean
        Get
            Return Me.renewedField
        End Get
        Set(value As Boolean)
            Me.renewedField = value
        End Set
    End Property
End Class
