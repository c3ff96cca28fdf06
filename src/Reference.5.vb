' Describes asset script jobs and their scheduling as a tree of XmlSerializer data objects in one
' XML namespace. GetAssetScriptJobsProperties and AssetScriptJobProperties each carry a job's
' name, description and script, plus a SchedulingOptions tree. That tree fans out to Scheduling,
' Conditions, Dependency, PreJob, PostJob and Miscellaneous, which nest down to leaf classes such
' as FileDependency and NetWorkDrive. AssetScriptJobPropertiesRequired is a flat set of four
' Booleans, one for each of name, description, script and scheduling options. Across the tree, a
' Boolean b... flag is declared beside the object or value it sits with, but no code links the
' pair, so callers set both.
Option Strict On
Option Explicit On



''' <summary>
''' Pairs a job's identifiers (assetJobUid, domainId, jobId) with its content. Unlike
''' AssetScriptJobProperties, it has no Supplied flags, so every member is written whenever it is
''' serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class GetAssetScriptJobsProperties
    
    Private assetJobUidField As String
    
    ''' <summary>
    ''' Long fields default to 0 and are always serialized, so a domainId or jobId that was never
    ''' set is sent as 0.
    ''' </summary>
    Private domainIdField As Long
    
    Private jobIdField As Long
    
    Private jobNameField As String
    
    Private jobDescriptionField As String
    
    Private jobScriptField As String
    
    Private schedulingOptionsField As SchedulingOptions
    
    ''' <summary>
    ''' Every IsNullable:=True string in this file turns Nothing into a nil element rather than
    ''' dropping it, so a new instance still writes each string element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property assetJobUid() As String
        Get
            Return Me.assetJobUidField
        End Get
        Set
            Me.assetJobUidField = value
        End Set
    End Property
    
    Public Property domainId() As Long
        Get
            Return Me.domainIdField
        End Get
        Set
            Me.domainIdField = value
        End Set
    End Property
    
    Public Property jobId() As Long
        Get
            Return Me.jobIdField
        End Get
        Set
            Me.jobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set
            Me.jobNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobDescription() As String
        Get
            Return Me.jobDescriptionField
        End Get
        Set
            Me.jobDescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobScript() As String
        Get
            Return Me.jobScriptField
        End Get
        Set
            Me.jobScriptField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When this is Nothing, the whole scheduling subtree collapses to a single nil
    ''' schedulingOptions element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property schedulingOptions() As SchedulingOptions
        Get
            Return Me.schedulingOptionsField
        End Get
        Set
            Me.schedulingOptionsField = value
        End Set
    End Property
End Class

''' <summary>
''' Each of the six child references stays Nothing until assigned, and each is marked nullable. A
''' freshly created instance therefore serializes as six nil child elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class SchedulingOptions
    
    Private schedulingField As Scheduling
    
    Private conditionsField As Conditions
    
    Private dependencyField As Dependency
    
    Private preJobField As PreJob
    
    Private postJobField As PostJob
    
    Private miscellaneousField As Miscellaneous
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property scheduling() As Scheduling
        Get
            Return Me.schedulingField
        End Get
        Set
            Me.schedulingField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property conditions() As Conditions
        Get
            Return Me.conditionsField
        End Get
        Set
            Me.conditionsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependency() As Dependency
        Get
            Return Me.dependencyField
        End Get
        Set
            Me.dependencyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property preJob() As PreJob
        Get
            Return Me.preJobField
        End Get
        Set
            Me.preJobField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property postJob() As PostJob
        Get
            Return Me.postJobField
        End Get
        Set
            Me.postJobField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property miscellaneous() As Miscellaneous
        Get
            Return Me.miscellaneousField
        End Get
        Set
            Me.miscellaneousField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds a single Integer, 0 by default. As a value type, it is written even if never set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class Scheduling
    
    Private scheduleField As Integer
    
    Public Property schedule() As Integer
        Get
            Return Me.scheduleField
        End Get
        Set
            Me.scheduleField = value
        End Set
    End Property
End Class

''' <summary>
''' Declares two flag-and-structure pairs next to each other: bRunOnlyOnTheseDays before
''' dayOfTheWeekDependency, and bIsPeriodDepen before periodicDependency. The flags and the
''' structures are stored independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class Conditions
    
    Private dateTimeRestrictionsField As DateTimeRestrictions
    
    Private bRunOnlyOnTheseDaysField As Boolean
    
    ''' <summary>
    ''' The setter stores the caller's array reference without copying it, so later changes to that
    ''' array's entries show through this property.
    ''' </summary>
    Private dayOfTheWeekDependencyField() As DayOfTheWeekDependency
    
    Private bIsPeriodDepenField As Boolean
    
    Private periodicDependencyField As PeriodicDependency
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dateTimeRestrictions() As DateTimeRestrictions
        Get
            Return Me.dateTimeRestrictionsField
        End Get
        Set
            Me.dateTimeRestrictionsField = value
        End Set
    End Property
    
    Public Property bRunOnlyOnTheseDays() As Boolean
        Get
            Return Me.bRunOnlyOnTheseDaysField
        End Get
        Set
            Me.bRunOnlyOnTheseDaysField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The array is written as a dayOfTheWeekDependency wrapper element with one
    ''' dayOfTheWeekDependencyValueArray child per entry. For example, two entries give one wrapper
    ''' with two children. A Nothing array gives a nil wrapper, an empty array gives an empty
    ''' wrapper, and IsNullable:=false on the items means a Nothing entry is never written as a nil
    ''' child.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("dayOfTheWeekDependencyValueArray", IsNullable:=false),  _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
    Public Property dayOfTheWeekDependency() As DayOfTheWeekDependency()
        Get
            Return Me.dayOfTheWeekDependencyField
        End Get
        Set
            Me.dayOfTheWeekDependencyField = value
        End Set
    End Property
    
    Public Property bIsPeriodDepen() As Boolean
        Get
            Return Me.bIsPeriodDepenField
        End Get
        Set
            Me.bIsPeriodDepenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property periodicDependency() As PeriodicDependency
        Get
            Return Me.periodicDependencyField
        End Get
        Set
            Me.periodicDependencyField = value
        End Set
    End Property
End Class

''' <summary>
''' The two flags share one start and end pair. Nothing here checks that startDateTime is before
''' endDateTime, so the values are sent exactly as set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class DateTimeRestrictions
    
    Private bRunOnlyWhenWithinDateRangeField As Boolean
    
    Private bRunOnlyWhenWithinTimeRangeField As Boolean
    
    ''' <summary>
    ''' Both DateTime fields start at DateTime.MinValue and, being value types, carry that value
    ''' into the XML unless assigned.
    ''' </summary>
    Private startDateTimeField As DateTime
    
    Private endDateTimeField As DateTime
    
    Public Property bRunOnlyWhenWithinDateRange() As Boolean
        Get
            Return Me.bRunOnlyWhenWithinDateRangeField
        End Get
        Set
            Me.bRunOnlyWhenWithinDateRangeField = value
        End Set
    End Property
    
    Public Property bRunOnlyWhenWithinTimeRange() As Boolean
        Get
            Return Me.bRunOnlyWhenWithinTimeRangeField
        End Get
        Set
            Me.bRunOnlyWhenWithinTimeRangeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property startDateTime() As DateTime
        Get
            Return Me.startDateTimeField
        End Get
        Set
            Me.startDateTimeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property endDateTime() As DateTime
        Get
            Return Me.endDateTimeField
        End Get
        Set
            Me.endDateTimeField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps a single WeekDay value. Conditions holds an array of these, so several entries are needed
''' to list several values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class DayOfTheWeekDependency
    
    Private weekDaysField As WeekDay
    
    Public Property weekDays() As WeekDay
        Get
            Return Me.weekDaysField
        End Get
        Set
            Me.weekDaysField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a PeriodType with an Integer period. Both hold their type's default until set, and both
''' are always serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class PeriodicDependency
    
    Private periodTypeField As PeriodType
    
    Private periodField As Integer
    
    Public Property periodType() As PeriodType
        Get
            Return Me.periodTypeField
        End Get
        Set
            Me.periodTypeField = value
        End Set
    End Property
    
    Public Property period() As Integer
        Get
            Return Me.periodField
        End Get
        Set
            Me.periodField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups three switches with what they sit beside: bJobDependency with jobDependency,
''' bFileDependency with fileDependency, and bJobConLimit with allowOnlyNumExecutionsAtATime.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class Dependency
    
    Private bJobDependencyField As Boolean
    
    Private jobDependencyField As JobDependency
    
    Private bFileDependencyField As Boolean
    
    Private fileDependencyField As FileDependency
    
    Private bJobConLimitField As Boolean
    
    ''' <summary>
    ''' An Integer defaulting to 0. No range check is made, so negative or zero counts are stored
    ''' and sent unchanged.
    ''' </summary>
    Private allowOnlyNumExecutionsAtATimeField As Integer
    
    Public Property bJobDependency() As Boolean
        Get
            Return Me.bJobDependencyField
        End Get
        Set
            Me.bJobDependencyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobDependency() As JobDependency
        Get
            Return Me.jobDependencyField
        End Get
        Set
            Me.jobDependencyField = value
        End Set
    End Property
    
    Public Property bFileDependency() As Boolean
        Get
            Return Me.bFileDependencyField
        End Get
        Set
            Me.bFileDependencyField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property fileDependency() As FileDependency
        Get
            Return Me.fileDependencyField
        End Get
        Set
            Me.fileDependencyField = value
        End Set
    End Property
    
    Public Property bJobConLimit() As Boolean
        Get
            Return Me.bJobConLimitField
        End Get
        Set
            Me.bJobConLimitField = value
        End Set
    End Property
    
    Public Property allowOnlyNumExecutionsAtATime() As Integer
        Get
            Return Me.allowOnlyNumExecutionsAtATimeField
        End Get
        Set
            Me.allowOnlyNumExecutionsAtATimeField = value
        End Set
    End Property
End Class

''' <summary>
''' Refers to another job through three keys: domain id, job id and uid. They are stored separately,
''' and no code checks that they point at the same job.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class JobDependency
    
    Private dependentJobDomainIdField As Long
    
    Private dependentJobIdField As Long
    
    Private dependentJobUidField As String
    
    ''' <summary>
    ''' Defaults to False. It is independent of the three keys above.
    ''' </summary>
    Private bCurrentJobAttachedToRelatedAssetField As Boolean
    
    Public Property dependentJobDomainId() As Long
        Get
            Return Me.dependentJobDomainIdField
        End Get
        Set
            Me.dependentJobDomainIdField = value
        End Set
    End Property
    
    Public Property dependentJobId() As Long
        Get
            Return Me.dependentJobIdField
        End Get
        Set
            Me.dependentJobIdField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property dependentJobUid() As String
        Get
            Return Me.dependentJobUidField
        End Get
        Set
            Me.dependentJobUidField = value
        End Set
    End Property
    
    Public Property bCurrentJobAttachedToRelatedAsset() As Boolean
        Get
            Return Me.bCurrentJobAttachedToRelatedAssetField
        End Get
        Set
            Me.bCurrentJobAttachedToRelatedAssetField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs bFileExists with filePath. The path is stored as given, with no check on format or on
''' whether it exists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class FileDependency
    
    Private bFileExistsField As Boolean
    
    Private filePathField As String
    
    Public Property bFileExists() As Boolean
        Get
            Return Me.bFileExistsField
        End Get
        Set
            Me.bFileExistsField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property filePath() As String
        Get
            Return Me.filePathField
        End Get
        Set
            Me.filePathField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds two flag-and-object pairs: bJobExecProperties with jobExecProperties, and
''' bNetWorkDriveInfo with netWorkDrive. Either object may be Nothing whatever its flag says, and is
''' then written as nil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class PreJob
    
    Private bJobExecPropertiesField As Boolean
    
    Private jobExecPropertiesField As JobExecProperties
    
    Private bNetWorkDriveInfoField As Boolean
    
    Private netWorkDriveField As NetWorkDrive
    
    Public Property bJobExecProperties() As Boolean
        Get
            Return Me.bJobExecPropertiesField
        End Get
        Set
            Me.bJobExecPropertiesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobExecProperties() As JobExecProperties
        Get
            Return Me.jobExecPropertiesField
        End Get
        Set
            Me.jobExecPropertiesField = value
        End Set
    End Property
    
    Public Property bNetWorkDriveInfo() As Boolean
        Get
            Return Me.bNetWorkDriveInfoField
        End Get
        Set
            Me.bNetWorkDriveInfoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property netWorkDrive() As NetWorkDrive
        Get
            Return Me.netWorkDriveField
        End Get
        Set
            Me.netWorkDriveField = value
        End Set
    End Property
End Class

''' <summary>
''' Combines three nullable message strings with three setting groups. bAutoSelect is declared
''' before bAutoSelectValue and autoSelectAfterSecond. bForceExecutionAfterNumCancellations is
''' declared before its count, and bForceExecutionAfterDate before its date. Each group is only
''' stored; none of the values depends on another in code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class JobExecProperties
    
    Private promptMessageField As String
    
    Private messageOKField As String
    
    Private messageCancelField As String
    
    Private bDefaultMessageField As Boolean
    
    Private bAutoSelectField As Boolean
    
    ''' <summary>
    ''' A separate Boolean from bAutoSelect. The two can be set in any combination.
    ''' </summary>
    Private bAutoSelectValueField As Boolean
    
    ''' <summary>
    ''' A Long defaulting to 0, with no range check.
    ''' </summary>
    Private autoSelectAfterSecondField As Long
    
    Private bForceExecutionAfterNumCancellationsField As Boolean
    
    ''' <summary>
    ''' An Integer defaulting to 0. It is sent even while its flag is False.
    ''' </summary>
    Private forceExecutionAfterNumCancellationsField As Integer
    
    Private bForceExecutionAfterDateField As Boolean
    
    ''' <summary>
    ''' Starts at DateTime.MinValue and is written with that value unless assigned.
    ''' </summary>
    Private forceExecutionAfterDateField As DateTime
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property promptMessage() As String
        Get
            Return Me.promptMessageField
        End Get
        Set
            Me.promptMessageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property messageOK() As String
        Get
            Return Me.messageOKField
        End Get
        Set
            Me.messageOKField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property messageCancel() As String
        Get
            Return Me.messageCancelField
        End Get
        Set
            Me.messageCancelField = value
        End Set
    End Property
    
    Public Property bDefaultMessage() As Boolean
        Get
            Return Me.bDefaultMessageField
        End Get
        Set
            Me.bDefaultMessageField = value
        End Set
    End Property
    
    Public Property bAutoSelect() As Boolean
        Get
            Return Me.bAutoSelectField
        End Get
        Set
            Me.bAutoSelectField = value
        End Set
    End Property
    
    Public Property bAutoSelectValue() As Boolean
        Get
            Return Me.bAutoSelectValueField
        End Get
        Set
            Me.bAutoSelectValueField = value
        End Set
    End Property
    
    Public Property autoSelectAfterSecond() As Long
        Get
            Return Me.autoSelectAfterSecondField
        End Get
        Set
            Me.autoSelectAfterSecondField = value
        End Set
    End Property
    
    Public Property bForceExecutionAfterNumCancellations() As Boolean
        Get
            Return Me.bForceExecutionAfterNumCancellationsField
        End Get
        Set
            Me.bForceExecutionAfterNumCancellationsField = value
        End Set
    End Property
    
    Public Property forceExecutionAfterNumCancellations() As Integer
        Get
            Return Me.forceExecutionAfterNumCancellationsField
        End Get
        Set
            Me.forceExecutionAfterNumCancellationsField = value
        End Set
    End Property
    
    Public Property bForceExecutionAfterDate() As Boolean
        Get
            Return Me.bForceExecutionAfterDateField
        End Get
        Set
            Me.bForceExecutionAfterDateField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property forceExecutionAfterDate() As DateTime
        Get
            Return Me.forceExecutionAfterDateField
        End Get
        Set
            Me.forceExecutionAfterDateField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds two strings stored as given, with no format check, plus a Boolean defaulting to False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class NetWorkDrive
    
    Private driveField As String
    
    Private sharePathField As String
    
    Private bDisconnectWhenDoneField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property drive() As String
        Get
            Return Me.driveField
        End Get
        Set
            Me.driveField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property sharePath() As String
        Get
            Return Me.sharePathField
        End Get
        Set
            Me.sharePathField = value
        End Set
    End Property
    
    Public Property bDisconnectWhenDone() As Boolean
        Get
            Return Me.bDisconnectWhenDoneField
        End Get
        Set
            Me.bDisconnectWhenDoneField = value
        End Set
    End Property
End Class

''' <summary>
''' Element names are taken from property names, so renaming bDeleteJobWhenSucceseded changes the
''' element the other side receives.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class PostJob
    
    Private bPostJobPropertiesField As Boolean
    
    Private postJobPropertiesField As PostJobProperties
    
    Private bDeleteJobWhenSuccesededField As Boolean
    
    Public Property bPostJobProperties() As Boolean
        Get
            Return Me.bPostJobPropertiesField
        End Get
        Set
            Me.bPostJobPropertiesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property postJobProperties() As PostJobProperties
        Get
            Return Me.postJobPropertiesField
        End Get
        Set
            Me.postJobPropertiesField = value
        End Set
    End Property
    
    Public Property bDeleteJobWhenSucceseded() As Boolean
        Get
            Return Me.bDeleteJobWhenSuccesededField
        End Get
        Set
            Me.bDeleteJobWhenSuccesededField = value
        End Set
    End Property
End Class

''' <summary>
''' bMessageAndTimeOut is declared before messageBeforReboot and messageTimeout, and bRestartOS is a
''' separate flag. All are stored and sent independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class PostJobProperties
    
    Private bMessageAndTimeOutField As Boolean
    
    Private messageBeforRebootField As String
    
    ''' <summary>
    ''' An Integer defaulting to 0, with no range check.
    ''' </summary>
    Private messageTimeoutField As Integer
    
    Private bRestartOSField As Boolean
    
    Public Property bMessageAndTimeOut() As Boolean
        Get
            Return Me.bMessageAndTimeOutField
        End Get
        Set
            Me.bMessageAndTimeOutField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property messageBeforReboot() As String
        Get
            Return Me.messageBeforRebootField
        End Get
        Set
            Me.messageBeforRebootField = value
        End Set
    End Property
    
    Public Property messageTimeout() As Integer
        Get
            Return Me.messageTimeoutField
        End Get
        Set
            Me.messageTimeoutField = value
        End Set
    End Property
    
    Public Property bRestartOS() As Boolean
        Get
            Return Me.bRestartOSField
        End Get
        Set
            Me.bRestartOSField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one Boolean, False by default and always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class Miscellaneous
    
    Private bJobIsAllowedToRunUnattendedField As Boolean
    
    Public Property bJobIsAllowedToRunUnattended() As Boolean
        Get
            Return Me.bJobIsAllowedToRunUnattendedField
        End Get
        Set
            Me.bJobIsAllowedToRunUnattendedField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds four Booleans that all start False, so a new instance has every flag off until the caller
''' sets them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class AssetScriptJobPropertiesRequired
    
    Private assetJobNameRequiredField As Boolean
    
    Private assetJobDescriptionRequiredField As Boolean
    
    Private assetJobScriptRequiredField As Boolean
    
    Private assetJobSchedulingOptionsRequiredField As Boolean
    
    Public Property assetJobNameRequired() As Boolean
        Get
            Return Me.assetJobNameRequiredField
        End Get
        Set
            Me.assetJobNameRequiredField = value
        End Set
    End Property
    
    Public Property assetJobDescriptionRequired() As Boolean
        Get
            Return Me.assetJobDescriptionRequiredField
        End Get
        Set
            Me.assetJobDescriptionRequiredField = value
        End Set
    End Property
    
    Public Property assetJobScriptRequired() As Boolean
        Get
            Return Me.assetJobScriptRequiredField
        End Get
        Set
            Me.assetJobScriptRequiredField = value
        End Set
    End Property
    
    Public Property assetJobSchedulingOptionsRequired() As Boolean
        Get
            Return Me.assetJobSchedulingOptionsRequiredField
        End Get
        Set
            Me.assetJobSchedulingOptionsRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' jobName has no Supplied flag and is always sent. Description, script and scheduling options each
''' follow a Supplied flag declared just before them, so the flag and its value travel together in
''' the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.SerializableAttribute()>  _
Public Class AssetScriptJobProperties
    
    Private jobNameField As String
    
    ''' <summary>
    ''' Each Supplied field defaults to False. The value beside it is still serialized, as text or
    ''' as nil, whatever the flag says.
    ''' </summary>
    Private bJobDescriptionSuppliedField As Boolean
    
    Private jobDescriptionField As String
    
    Private bJobScriptSuppliedField As Boolean
    
    Private jobScriptField As String
    
    Private bSchedulingOptionsSuppliedField As Boolean
    
    Private schedulingOptionsField As SchedulingOptions
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobName() As String
        Get
            Return Me.jobNameField
        End Get
        Set
            Me.jobNameField = value
        End Set
    End Property
    
    Public Property bJobDescriptionSupplied() As Boolean
        Get
            Return Me.bJobDescriptionSuppliedField
        End Get
        Set
            Me.bJobDescriptionSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobDescription() As String
        Get
            Return Me.jobDescriptionField
        End Get
        Set
            Me.jobDescriptionField = value
        End Set
    End Property
    
    Public Property bJobScriptSupplied() As Boolean
        Get
            Return Me.bJobScriptSuppliedField
        End Get
        Set
            Me.bJobScriptSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property jobScript() As String
        Get
            Return Me.jobScriptField
        End Get
        Set
            Me.jobScriptField = value
        End Set
    End Property
    
    Public Property bSchedulingOptionsSupplied() As Boolean
        Get
            Return Me.bSchedulingOptionsSuppliedField
        End Get
        Set
            Me.bSchedulingOptionsSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When this is Nothing, it is written as a nil element even if bSchedulingOptionsSupplied is
    ''' True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property schedulingOptions() As SchedulingOptions
        Get
            Return Me.schedulingOptionsField
        End Get
        Set
            Me.schedulingOptionsField = value
        End Set
    End Property
End Class
