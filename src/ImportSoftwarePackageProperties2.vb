' Collects the inputs for importing a software package into an XML-serializable object. A source
' path is always sent, while regInfoPath, a base package id and the sourceOnManager switch each
' have their own Supplied flag, which the caller sets separately from the value.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ImportSoftwarePackageProperties2

    ''' <summary>
    ''' sourcePath and regInfoPath are plain strings with no path syntax, existence or separator
    ''' handling. Relative, UNC and empty paths all pass through unchanged.
    ''' </summary>
    Private sourcePathField As String

    Private regInfoPathField As String

    Private regInfoPathSuppliedField As Boolean

    ''' <summary>
    ''' The base package id is a string, not a parsed identifier, so any text is accepted. Leaving
    ''' basedOnSoftwarePackageIdSupplied False does not clear the id, which is still serialized.
    ''' </summary>
    Private basedOnSoftwarePackageIdField As String

    Private basedOnSoftwarePackageIdSuppliedField As Boolean

    ''' <summary>
    ''' sourceOnManager defaults to False. Both a never-set value and an explicit False serialize as
    ''' &lt;sourceOnManager&gt;false&lt;/sourceOnManager&gt;, so only sourceOnManagerSupplied tells
    ''' them apart.
    ''' </summary>
    Private sourceOnManagerField As Boolean

    Private sourceOnManagerSuppliedField As Boolean

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sourcePath() As String
        Get
            Return Me.sourcePathField
        End Get
        Set(ByVal value As String)
            Me.sourcePathField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property regInfoPath() As String
        Get
            Return Me.regInfoPathField
        End Get
        Set(ByVal value As String)
            Me.regInfoPathField = value
        End Set
    End Property

    Public Property regInfoPathSupplied() As Boolean
        Get
            Return Me.regInfoPathSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.regInfoPathSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property basedOnSoftwarePackageId() As String
        Get
            Return Me.basedOnSoftwarePackageIdField
        End Get
        Set(ByVal value As String)
            Me.basedOnSoftwarePackageIdField = value
        End Set
    End Property

    Public Property basedOnSoftwarePackageIdSupplied() As Boolean
        Get
            Return Me.basedOnSoftwarePackageIdSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.basedOnSoftwarePackageIdSuppliedField = value
        End Set
    End Property

    Public Property sourceOnManager() As Boolean
        Get
            Return Me.sourceOnManagerField
        End Get
        Set(ByVal value As Boolean)
            Me.sourceOnManagerField = value
        End Set
    End Property

    Public Property sourceOnManagerSupplied() As Boolean
        Get
            Return Me.sourceOnManagerSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.sourceOnManagerSuppliedField = value
        End Set
    End Property
End Class
