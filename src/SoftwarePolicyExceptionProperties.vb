' Describes one policy exception target as an XML-serializable record of a unit UUID, a unit name
' and a unit type. None of these has a Supplied flag, and the two strings serialize as xsi:nil
' when they are Nothing.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePolicyExceptionProperties

    ''' <summary>
    ''' unitUUID and unitName are independent strings. Nothing here checks that the name matches the
    ''' UUID or that the UUID is well-formed.
    ''' </summary>
    Private unitUUIDField As String

    Private unitNameField As String

    Private unitTypeField As UnitType

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitUUID() As String
        Get
            Return Me.unitUUIDField
        End Get
        Set(ByVal value As String)
            Me.unitUUIDField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitName() As String
        Get
            Return Me.unitNameField
        End Get
        Set(ByVal value As String)
            Me.unitNameField = value
        End Set
    End Property

    Public Property unitType() As UnitType
        Get
            Return Me.unitTypeField
        End Get
        Set(ByVal value As UnitType)
            Me.unitTypeField = value
        End Set
    End Property
End Class
