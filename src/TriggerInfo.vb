' Carries four trigger values as an XmlSerializer data object: an Integer component code, a
' TriggerUnitType, a string id and a wake flag. Each accessor only reads or writes its field. The
' Integer and Boolean members are always written, so their defaults of 0 and False are sent unless
' changed.
Option Strict On
Imports System.Xml
Imports System.Xml.Serialization


<System.SerializableAttribute()> _
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")> _
<System.ComponentModel.DesignerCategoryAttribute("code")> _
<System.Diagnostics.DebuggerStepThroughAttribute()> _
<System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class TriggerInfo
    Inherits Object
    Private nCFComponentCodeField As Integer

    Private nUnitTypeField As TriggerUnitType

    Private objDbUuidField As String

    Private wakeOnLANField As Boolean

    Public Property nCFComponentCode() As Integer
        Get
            Return Me.nCFComponentCodeField
        End Get
        Set(value As Integer)
            Me.nCFComponentCodeField = value
        End Set
    End Property

    Public Property nUnitType() As TriggerUnitType
        Get
            Return Me.nUnitTypeField
        End Get
        Set(value As TriggerUnitType)
            Me.nUnitTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' A Nothing objDbUuid is sent as a nil element instead of being left out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property objDbUuid() As String
        Get
            Return Me.objDbUuidField
        End Get
        Set(value As String)
            Me.objDbUuidField = value
        End Set
    End Property

    Public Property wakeOnLAN() As Boolean
        Get
            Return Me.wakeOnLANField
        End Get
        Set(value As Boolean)
            Me.wakeOnLANField = value
        End Set
    End Property

End Class
