' Holds five independent Boolean install flags as one XML-serializable record in the namespace
' declared on the type. Each public property only reads or writes its own private backing field,
' with no checks or side effects, so setting one flag never changes another and the flags share no
' state.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class Components

    ''' <summary>
    ''' All five backing fields start False on a new instance, and XmlSerializer writes each one as
    ''' an element even when it was never set. An unset flag therefore cannot be told apart from an
    ''' explicit False.
    ''' </summary>
    Private isAMInstalledField As Boolean

    Private isSDInstalledField As Boolean

    Private isRCInstalledField As Boolean

    Private isBABLDInstalledField As Boolean

    Private isSDESKInstalledField As Boolean

    Public Property isAMInstalled() As Boolean
        Get
            Return Me.isAMInstalledField
        End Get
        Set(ByVal value As Boolean)
            Me.isAMInstalledField = value
        End Set
    End Property

    Public Property isSDInstalled() As Boolean
        Get
            Return Me.isSDInstalledField
        End Get
        Set(ByVal value As Boolean)
            Me.isSDInstalledField = value
        End Set
    End Property

    Public Property isRCInstalled() As Boolean
        Get
            Return Me.isRCInstalledField
        End Get
        Set(ByVal value As Boolean)
            Me.isRCInstalledField = value
        End Set
    End Property

    Public Property isBABLDInstalled() As Boolean
        Get
            Return Me.isBABLDInstalledField
        End Get
        Set(ByVal value As Boolean)
            Me.isBABLDInstalledField = value
        End Set
    End Property

    Public Property isSDESKInstalled() As Boolean
        Get
            Return Me.isSDESKInstalledField
        End Get
        Set(ByVal value As Boolean)
            Me.isSDESKInstalledField = value
        End Set
    End Property
End Class
