' Holds three Boolean flags, one named after each member of SoftwarePolicyExceptionProperties, as
' an XML-serializable record. The class only stores the flags and holds no reference to that type.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SoftwarePolicyExceptionPropertiesRequired

    ''' <summary>
    ''' A new instance has all three flags False. Each setter writes only its own field, so turning
    ''' on unitNameRequired leaves unitUUIDRequired and unitTypeRequired as they were.
    ''' </summary>
    Private unitUUIDRequiredField As Boolean

    Private unitNameRequiredField As Boolean

    Private unitTypeRequiredField As Boolean

    Public Property unitUUIDRequired() As Boolean
        Get
            Return Me.unitUUIDRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.unitUUIDRequiredField = value
        End Set
    End Property

    Public Property unitNameRequired() As Boolean
        Get
            Return Me.unitNameRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.unitNameRequiredField = value
        End Set
    End Property

    Public Property unitTypeRequired() As Boolean
        Get
            Return Me.unitTypeRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.unitTypeRequiredField = value
        End Set
    End Property
End Class
