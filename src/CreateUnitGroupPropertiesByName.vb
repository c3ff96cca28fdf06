' Holds the settings for creating a unit group as an XML-serializable record, with the query named
' by queryName. Each property is a direct pass-through to its private field, with no validation.
' Every member except groupLabel has a Boolean ...Supplied companion that serializes as a separate
' element, and nothing links a value to its flag. The shape matches CreateUnitGroupProperties2,
' apart from the query key.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System



<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateUnitGroupPropertiesByName
    
    ''' <summary>
    ''' groupLabel carries no Supplied flag, so it is serialized in every record, as a nil element
    ''' when left as Nothing.
    ''' </summary>
    Private groupLabelField As String
    
    Private groupDescriptionField As String
    
    Private groupDescriptionSuppliedField As Boolean
    
    ''' <summary>
    ''' queryName is stored exactly as given; no trimming, case change or lookup happens here.
    ''' </summary>
    Private queryNameField As String
    
    Private queryNameSuppliedField As Boolean
    
    Private engineNameField As String
    
    Private engineNameSuppliedField As Boolean
    
    ''' <summary>
    ''' An unset evaluationPeriod is 0 and still appears in the XML; evaluationPeriodSupplied false
    ''' is what separates it from a deliberate 0.
    ''' </summary>
    Private evaluationPeriodField As Long
    
    Private evaluationPeriodSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property
    
    ''' <summary>
    ''' For example, groupDescription = Nothing with groupDescriptionSupplied = True serializes as a
    ''' nil groupDescription plus groupDescriptionSupplied true.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupDescription() As String
        Get
            Return Me.groupDescriptionField
        End Get
        Set
            Me.groupDescriptionField = value
        End Set
    End Property
    
    Public Property groupDescriptionSupplied() As Boolean
        Get
            Return Me.groupDescriptionSuppliedField
        End Get
        Set
            Me.groupDescriptionSuppliedField = value
        End Set
    End Property
    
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
    
    ''' <summary>
    ''' IsNullable:=true writes a Nothing engineName as a nil element rather than dropping it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property engineName() As String
        Get
            Return Me.engineNameField
        End Get
        Set
            Me.engineNameField = value
        End Set
    End Property
    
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
    ''' The flag defaults to False on construction and changes only through its own setter.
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
