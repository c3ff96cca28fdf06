' Wraps a single Long timeout value for XML serialization; it has no Supplied flag, so it is
' always written, reads 0 until set, and gets no unit conversion or bounds check.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetTimeoutProperties

    Private setTimeoutValueField As Long

    Public Property setTimeoutValue() As Long
        Get
            Return Me.setTimeoutValueField
        End Get
        Set(ByVal value As Long)
            Me.setTimeoutValueField = value
        End Set
    End Property
End Class
