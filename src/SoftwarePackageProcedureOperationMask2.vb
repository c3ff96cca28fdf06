Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Each procedure option is a separate Boolean element, not a bit in one integer. All fifteen are
''' always written, so a new instance sends every option as false and none can be left out.
''' </summary>
<System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class SoftwarePackageProcedureOperationMask2
    
    ''' <summary>
    ''' Fields default to False. Nothing here checks one option against another, so combinations
    ''' such as prompt with noPromptCancel are sent exactly as set.
    ''' </summary>
    Private offlineField As Boolean
    
    ''' <summary>
    ''' Each field backs exactly one property with no side effects, so setting one option never
    ''' changes another. Under SerializableAttribute, these private field names also belong to the
    ''' serialized form.
    ''' </summary>
    Private promptField As Boolean
    
    Private calendarControlField As Boolean
    
    Private shieldField As Boolean
    
    Private lockField As Boolean
    
    Private noPromptCancelField As Boolean
    
    Private backgroundField As Boolean
    
    Private rerunField As Boolean
    
    Private permActAreaField As Boolean
    
    Private execPromptTimeoutField As Boolean
    
    Private resolveQueryGroupsField As Boolean
    
    Private autoDeliverItemField As Boolean
    
    Private defaultItemProcField As Boolean
    
    Private renewFailedOnlyField As Boolean
    
    Private useDefaultJobMessageField As Boolean
    
    ''' <summary>
    ''' The element names come from the property names under the namespace set by XmlTypeAttribute,
    ''' so renaming a property changes what the service reads.
    ''' </summary>
    Public Property offline() As Boolean
        Get
            Return Me.offlineField
        End Get
        Set
            Me.offlineField = value
        End Set
    End Property
    
    Public Property prompt() As Boolean
        Get
            Return Me.promptField
        End Get
        Set
            Me.promptField = value
        End Set
    End Property
    
    Public Property calendarControl() As Boolean
        Get
            Return Me.calendarControlField
        End Get
        Set
            Me.calendarControlField = value
        End Set
    End Property
    
    Public Property shield() As Boolean
        Get
            Return Me.shieldField
        End Get
        Set
            Me.shieldField = value
        End Set
    End Property
    
    Public Property lock() As Boolean
        Get
            Return Me.lockField
        End Get
        Set
            Me.lockField = value
        End Set
    End Property
    
    Public Property noPromptCancel() As Boolean
        Get
            Return Me.noPromptCancelField
        End Get
        Set
            Me.noPromptCancelField = value
        End Set
    End Property
    
    Public Property background() As Boolean
        Get
            Return Me.backgroundField
        End Get
        Set
            Me.backgroundField = value
        End Set
    End Property
    
    Public Property rerun() As Boolean
        Get
            Return Me.rerunField
        End Get
        Set
            Me.rerunField = value
        End Set
    End Property
    
    Public Property permActArea() As Boolean
        Get
            Return Me.permActAreaField
        End Get
        Set
            Me.permActAreaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This is only an on or off switch. No timeout length is stored in this class.
    ''' </summary>
    Public Property execPromptTimeout() As Boolean
        Get
            Return Me.execPromptTimeoutField
        End Get
        Set
            Me.execPromptTimeoutField = value
        End Set
    End Property
    
    Public Property resolveQueryGroups() As Boolean
        Get
            Return Me.resolveQueryGroupsField
        End Get
        Set
            Me.resolveQueryGroupsField = value
        End Set
    End Property
    
    Public Property autoDeliverItem() As Boolean
        Get
            Return Me.autoDeliverItemField
        End Get
        Set
            Me.autoDeliverItemField = value
        End Set
    End Property
    
    Public Property defaultItemProc() As Boolean
        Get
            Return Me.defaultItemProcField
        End Get
        Set
            Me.defaultItemProcField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other options, this is written as true or false every time. A false here cannot be
    ''' told apart from an option the caller never touched.
    ''' </summary>
    Public Property renewFailedOnly() As Boolean
        Get
            Return Me.renewFailedOnlyField
        End Get
        Set
            Me.renewFailedOnlyField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because no option can be omitted, changing one option while keeping the rest means setting
    ''' all fifteen to their intended values. Any option left at its default is sent as false, not
    ''' left out.
    ''' </summary>
    Public Property useDefaultJobMessage() As Boolean
        Get
            Return Me.useDefaultJobMessageField
        End Get
        Set
            Me.useDefaultJobMessageField = value
        End Set
    End Property
End Class
