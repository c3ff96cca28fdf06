' Holds the settings for creating a unit group as an XML-serializable record whose properties
' simply store and return their fields. groupLabel stands alone. groupDescription, queryUUID,
' engineName and evaluationPeriod are each paired with a Boolean ...Supplied property that the
' caller sets separately. The flags are serialized as ordinary elements beside their values.
' CreateUnitGroupPropertiesByName has the same shape but names the query by queryName instead of
' queryUUID.
Imports System.Diagnostics
Imports System.Xml.Serialization
Imports System



<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateUnitGroupProperties2
    
    ''' <summary>
    ''' groupLabel is the only member without a Supplied flag; because its property is marked
    ''' IsNullable, a Nothing label is written as a nil element.
    ''' </summary>
    Private groupLabelField As String
    
    Private groupDescriptionField As String
    
    Private groupDescriptionSuppliedField As Boolean
    
    ''' <summary>
    ''' queryUUID is kept as plain text; no format check is made, so any string given to the setter
    ''' is stored and serialized unchanged.
    ''' </summary>
    Private queryUUIDField As String
    
    Private queryUUIDSuppliedField As Boolean
    
    Private engineNameField As String
    
    Private engineNameSuppliedField As Boolean
    
    ''' <summary>
    ''' evaluationPeriod defaults to 0 and, as a value type, is always written;
    ''' evaluationPeriodSupplied is what differs between an unset period and an explicit 0.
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
    
    ''' <summary>
    ''' A Nothing queryUUID is written as xsi:nil="true", whatever queryUUIDSupplied holds; the flag
    ''' is serialized as its own element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryUUID() As String
        Get
            Return Me.queryUUIDField
        End Get
        Set
            Me.queryUUIDField = value
        End Set
    End Property
    
    Public Property queryUUIDSupplied() As Boolean
        Get
            Return Me.queryUUIDSuppliedField
        End Get
        Set
            Me.queryUUIDSuppliedField = value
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
    ''' engineNameSupplied is independent of engineName; assigning a name leaves this flag False
    ''' until it is set directly.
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
    
    Public Property evaluationPeriodSupplied() As Boolean
        Get
            Return Me.evaluationPeriodSuppliedField
        End Get
        Set
            Me.evaluationPeriodSuppliedField = value
        End Set
    End Property
End Class
