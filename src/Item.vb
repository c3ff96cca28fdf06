' Pairs an item UUID string with an integer item type as a small XML-serializable record. A
' Nothing UUID is written as an xsi:nil element.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class Item

    Private itemUuidField As String

    ''' <summary>
    ''' itemType is a 32-bit Integer, written as xs:int, unlike the Long values in other property
    ''' types. No mapping from number to meaning is defined here.
    ''' </summary>
    Private itemTypeField As Integer

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property itemUuid() As String
        Get
            Return Me.itemUuidField
        End Get
        Set(ByVal value As String)
            Me.itemUuidField = value
        End Set
    End Property

    Public Property itemType() As Integer
        Get
            Return Me.itemTypeField
        End Get
        Set(ByVal value As Integer)
            Me.itemTypeField = value
        End Set
    End Property
End Class
