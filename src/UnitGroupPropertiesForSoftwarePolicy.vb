' Holds unit group settings as an XML-serializable record: a group name, a parent group name, a
' comment, a query name, an engine name and an evaluation period. unitGroupName stands alone, and
' the other five members each pair with a Boolean ...Supplied property that is stored
' independently of its value. String members marked IsNullable serialize as nil elements when
' Nothing. evaluationPeriod is a value type, so it is always written.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System



<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class UnitGroupPropertiesForSoftwarePolicy
    
    ''' <summary>
    ''' unitGroupName is the only member with no Supplied flag, so it appears in every serialized
    ''' record, as a nil element when Nothing.
    ''' </summary>
    Private unitGroupNameField As String
    
    ''' <summary>
    ''' parentUnitGroupName is plain text with no lookup or check here; its flag must be set
    ''' separately from the name.
    ''' </summary>
    Private parentUnitGroupNameField As String
    
    Private parentUnitGroupNameSuppliedField As Boolean
    
    Private commentField As String
    
    Private commentSuppliedField As Boolean
    
    Private queryNameField As String
    
    Private queryNameSuppliedField As Boolean
    
    Private engineNameField As String
    
    Private engineNameSuppliedField As Boolean
    
    ''' <summary>
    ''' evaluationPeriod defaults to 0 and is always written; evaluationPeriodSupplied false is what
    ''' separates an unset period from an explicit 0.
    ''' </summary>
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unitGroupName() As String
        Get
            Return Me.unitGroupNameField
        End Get
        Set
            Me.unitGroupNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, parentUnitGroupName = Nothing with parentUnitGroupNameSupplied = True writes a
    ''' nil parentUnitGroupName plus parentUnitGroupNameSupplied true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property parentUnitGroupName() As String
        Get
            Return Me.parentUnitGroupNameField
        End Get
        Set
            Me.parentUnitGroupNameField = value
        End Set
    End Property
    
    Public Property parentUnitGroupNameSupplied() As Boolean
        Get
            Return Me.parentUnitGroupNameSuppliedField
        End Get
        Set
            Me.parentUnitGroupNameSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property comment() As String
        Get
            Return Me.commentField
        End Get
        Set
            Me.commentField = value
        End Set
    End Property
    
    Public Property commentSupplied() As Boolean
        Get
            Return Me.commentSuppliedField
        End Get
        Set
            Me.commentSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' queryName is stored and returned unchanged; a Nothing query name becomes an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set
            Me.queryNameField = value
        End Set
    End Property
    
    Public Property queryNameSupplied() As Boolean
        Get
            Return Me.queryNameSuppliedField
        End Get
        Set
            Me.queryNameSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property engineName() As String
        Get
            Return Me.engineNameField
        End Get
        Set
            Me.engineNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' engineNameSupplied keeps its own value; assigning engineName does not change it.
    ''' </summary>
    Public Property engineNameSupplied() As Boolean
        Get
            Return Me.engineNameSuppliedField
        End Get
        Set
            Me.engineNameSuppliedField = value
        End Set
    End Property
    
    Public Property evaluationPeriod() As Long
        Get
            Return Me.evaluationPeriodField
        End Get
        Set
            Me.evaluationPeriodField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like every flag here, evaluationPeriodSupplied starts False and changes only through its own
    ''' setter.
    ''' </summary>
    Public Property evaluationPeriodSupplied() As Boolean
        Get
            Return Me.evaluationPeriodSuppliedField
        End Get
        Set
            Me.evaluationPeriodSuppliedField = value
        End Set
    End Property
End Class
