' Gathers the settings for a software job order policy as an XML-serializable object in which
' every value, whether numeric, custom-typed or string, has its own Boolean Supplied flag. The
' properties are plain field accessors, so nothing validates ranges, merges masks or links a value
' to its flag. The caller sets each pair, and XmlSerializer writes every value, including those
' whose flag is False.
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class CreateSoftwareJobOrderPolicyProperties

    ''' <summary>
    ''' timeoutHours and promptTimeoutHours are stored as Long with no conversion or bounds. Zero,
    ''' negative or very large numbers pass through unchanged; for example, setting timeoutHours to
    ''' -5 serializes &lt;timeoutHours&gt;-5&lt;/timeoutHours&gt;.
    ''' </summary>
    Private timeoutHoursField As Long

    Private timeoutHoursSuppliedField As Boolean

    Private startWhenField As SoftwareJobStartupTime

    Private startWhenSuppliedField As Boolean

    Private jobNameField As String

    Private jobNameSuppliedField As Boolean

    ''' <summary>
    ''' bootBeforeMask and bootAfterMask share the SoftwareJobBootMask type but have separate fields
    ''' and separate flags. Supplying one says nothing about the other.
    ''' </summary>
    Private bootBeforeMaskField As SoftwareJobBootMask

    Private bootBeforeMaskSuppliedField As Boolean

    Private bootAfterMaskField As SoftwareJobBootMask

    Private bootAfterMaskSuppliedField As Boolean

    ''' <summary>
    ''' The operationMask setter stores exactly the value it receives and does not merge it with an
    ''' earlier one. Assigning twice keeps only the second value, so any combining must happen
    ''' before assignment.
    ''' </summary>
    Private operationMaskField As SoftwareJobOperationMask

    Private operationMaskSuppliedField As Boolean

    ''' <summary>
    ''' userParameters is an opaque string: no parsing, quoting or length limit is applied here. A
    ''' Nothing value becomes an xsi:nil element because of IsNullable on its property.
    ''' </summary>
    Private userParametersField As String

    Private userParametersSuppliedField As Boolean

    Private promptTimeoutHoursField As Long

    Private promptTimeoutHoursSuppliedField As Boolean

    ''' <summary>
    ''' deliveryCalendar is held as text, and nothing here checks its content.
    ''' </summary>
    Private deliveryCalendarField As String

    Private deliveryCalendarSuppliedField As Boolean

    Public Property timeoutHours() As Long
        Get
            Return Me.timeoutHoursField
        End Get
        Set(ByVal value As Long)
            Me.timeoutHoursField = value
        End Set
    End Property

    Public Property timeoutHoursSupplied() As Boolean
        Get
            Return Me.timeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.timeoutHoursSuppliedField = value
        End Set
    End Property

    ''' <summary>
    ''' When startWhenSupplied is left False, the default startWhen value is still serialized, so a
    ''' reader has to go by the flag rather than by the element's presence.
    ''' </summary>
    Public Property startWhen() As SoftwareJobStartupTime
        Get
            Return Me.startWhenField
        End Get
        Set(ByVal value As SoftwareJobStartupTime)
            Me.startWhenField = value
        End Set
    End Property

    Public Property startWhenSupplied() As Boolean
        Get
            Return Me.startWhenSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.startWhenSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set(ByVal value As String)
            Me.jobNameField = value
        End Set
    End Property

    ''' <summary>
    ''' An empty jobName with jobNameSupplied True is a different request from Nothing with the flag
    ''' False. The class keeps these cases apart and normalizes neither.
    ''' </summary>
    Public Property jobNameSupplied() As Boolean
        Get
            Return Me.jobNameSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.jobNameSuppliedField = value
        End Set
    End Property

    Public Property bootBeforeMask() As SoftwareJobBootMask
        Get
            Return Me.bootBeforeMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask)
            Me.bootBeforeMaskField = value
        End Set
    End Property

    Public Property bootBeforeMaskSupplied() As Boolean
        Get
            Return Me.bootBeforeMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.bootBeforeMaskSuppliedField = value
        End Set
    End Property

    Public Property bootAfterMask() As SoftwareJobBootMask
        Get
            Return Me.bootAfterMaskField
        End Get
        Set(ByVal value As SoftwareJobBootMask)
            Me.bootAfterMaskField = value
        End Set
    End Property

    Public Property bootAfterMaskSupplied() As Boolean
        Get
            Return Me.bootAfterMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.bootAfterMaskSuppliedField = value
        End Set
    End Property

    Public Property operationMask() As SoftwareJobOperationMask
        Get
            Return Me.operationMaskField
        End Get
        Set(ByVal value As SoftwareJobOperationMask)
            Me.operationMaskField = value
        End Set
    End Property

    Public Property operationMaskSupplied() As Boolean
        Get
            Return Me.operationMaskSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.operationMaskSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property userParameters() As String
        Get
            Return Me.userParametersField
        End Get
        Set(ByVal value As String)
            Me.userParametersField = value
        End Set
    End Property

    Public Property userParametersSupplied() As Boolean
        Get
            Return Me.userParametersSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.userParametersSuppliedField = value
        End Set
    End Property

    Public Property promptTimeoutHours() As Long
        Get
            Return Me.promptTimeoutHoursField
        End Get
        Set(ByVal value As Long)
            Me.promptTimeoutHoursField = value
        End Set
    End Property

    Public Property promptTimeoutHoursSupplied() As Boolean
        Get
            Return Me.promptTimeoutHoursSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.promptTimeoutHoursSuppliedField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property deliveryCalendar() As String
        Get
            Return Me.deliveryCalendarField
        End Get
        Set(ByVal value As String)
            Me.deliveryCalendarField = value
        End Set
    End Property

    Public Property deliveryCalendarSupplied() As Boolean
        Get
            Return Me.deliveryCalendarSuppliedField
        End Get
        Set(ByVal value As Boolean)
            Me.deliveryCalendarSuppliedField = value
        End Set
    End Property
End Class
