' Defines the XML data types and the asynchronous completion argument types for a set of web
' service calls. QueryProperties holds the fields of one query, and QueryPropertiesRequired holds
' one Boolean for each of those fields; both map into the XML namespace set on their XmlType
' attribute. Each ...CompletedEventArgs class wraps the Object array of values returned by one
' asynchronous call, along with its error, cancellation flag and caller state, and exposes typed
' read-only properties that index into that array. Each of those properties calls
' RaiseExceptionIfNecessary first, so a failed or cancelled call shows up as an exception when a
' value is read. The Open...List results share a four-slot layout (handle, its Specified flag,
' total, its Specified flag), and the Find... results share a three-slot layout (array, total,
' flag).
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

''' <summary>
''' Serializable lets runtime formatters copy instances. XmlType puts every element of this type in
''' the namespace it names, so editing that namespace changes the element names the serializer
''' writes and accepts. DebuggerStepThrough makes the debugger step over these property bodies.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class QueryProperties

    ''' <summary>
    ''' Each private ...Field backs the public property whose name lacks the Field suffix.
    ''' XmlSerializer reads and writes through the public properties, not these fields. Fields that
    ''' are not set stay Nothing, and queryTypeField keeps the default value of QueryType.
    ''' </summary>
    Private queryIdField As String

    Private queryNameField As String

    Private queryTableField As String

    Private queryTypeField As QueryType

    Private queryTableLabelFieldField As String

    Private queryTableLabelPrimaryKeyField As String

    Private queryTableLabelSecondaryKeyField As String

    ''' <summary>
    ''' The array is stored by reference in both directions, so a caller that changes entries after
    ''' setting or getting queryFragments changes what this object serializes.
    ''' </summary>
    Private queryFragmentsField() As QueryFragment

    ''' <summary>
    ''' With IsNullable True, a Nothing queryId is written as an empty element marked xsi:nil="true"
    ''' rather than being left out. Reading such an element back yields Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property queryId() As String
        Get
            Return Me.queryIdField
        End Get
        Set(ByVal value As String)
            Me.queryIdField = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same nil rule as queryId: a Nothing name goes out as a nil element, and an empty
    ''' string goes out as an empty element that is not nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property queryName() As String
        Get
            Return Me.queryNameField
        End Get
        Set(ByVal value As String)
            Me.queryNameField = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same nil handling as the other string members. No check ties this value to
    ''' queryName or queryType.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property queryTable() As String
        Get
            Return Me.queryTableField
        End Get
        Set(ByVal value As String)
            Me.queryTableField = value
        End Set
    End Property

    ''' <summary>
    ''' This member has no XmlElement settings. It uses the default element name queryType and gets
    ''' none of the nil handling that the string members have.
    ''' </summary>
    Public Property queryType() As QueryType
        Get
            Return Me.queryTypeField
        End Get
        Set(ByVal value As QueryType)
            Me.queryTypeField = value
        End Set
    End Property

    ''' <summary>
    ''' Because the property name already ends in Field, the backing field ends in FieldField. Keep
    ''' that doubled suffix if the member is renamed, or the getter and setter will point at
    ''' different storage.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property queryTableLabelField() As String
        Get
            Return Me.queryTableLabelFieldField
        End Get
        Set(ByVal value As String)
            Me.queryTableLabelFieldField = value
        End Set
    End Property

    ''' <summary>
    ''' Nil rule as above. The primary and secondary key values are stored independently, and
    ''' nothing here requires one when the other is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property queryTableLabelPrimaryKey() As String
        Get
            Return Me.queryTableLabelPrimaryKeyField
        End Get
        Set(ByVal value As String)
            Me.queryTableLabelPrimaryKeyField = value
        End Set
    End Property

    ''' <summary>
    ''' Nil rule as above. A Nothing secondary key is sent as nil even when the primary key is set.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
    Public Property queryTableLabelSecondaryKey() As String
        Get
            Return Me.queryTableLabelSecondaryKeyField
        End Get
        Set(ByVal value As String)
            Me.queryTableLabelSecondaryKeyField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArray IsNullable True writes a Nothing array as a nil queryFragments element, and an
    ''' empty array as an empty wrapper. XmlArrayItem names each child queryFragmentsArray, and
    ''' IsNullable False means Nothing entries are not written. For example, three entries with the
    ''' middle one Nothing produce a wrapper with two children, which read back as a two-element
    ''' array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("queryFragmentsArray", IsNullable:=False), _
     System.Xml.Serialization.XmlArrayAttribute(IsNullable:=True)> _
    Public Property queryFragments() As QueryFragment()
        Get
            Return Me.queryFragmentsField
        End Get
        Set(ByVal value As QueryFragment())
            Me.queryFragmentsField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs one Boolean with each member of QueryProperties, named after that member with Required
''' added. All start False, and this object has no link to any QueryProperties instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")> _
Public Class QueryPropertiesRequired

    ''' <summary>
    ''' These are plain Booleans with no ...Specified companions and no nil setting, so the
    ''' serializer writes every one of them, including False values.
    ''' </summary>
    Private queryIdRequiredField As Boolean

    Private queryNameRequiredField As Boolean

    Private queryTableRequiredField As Boolean

    Private queryTypeRequiredField As Boolean

    Private queryTableLabelFieldRequiredField As Boolean

    Private queryTableLabelPrimaryKeyRequiredField As Boolean

    Private queryTableLabelSecondaryKeyRequiredField As Boolean

    Private queryFragmentsRequiredField As Boolean

    ''' <summary>
    ''' Each property is a plain get and set with no validation. Setting it changes only this
    ''' object.
    ''' </summary>
    Public Property queryIdRequired() As Boolean
        Get
            Return Me.queryIdRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.queryIdRequiredField = value
        End Set
    End Property

    Public Property queryNameRequired() As Boolean
        Get
            Return Me.queryNameRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.queryNameRequiredField = value
        End Set
    End Property

    Public Property queryTableRequired() As Boolean
        Get
            Return Me.queryTableRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.queryTableRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Pairs with queryType, which is the one member of QueryProperties without the IsNullable
    ''' setting.
    ''' </summary>
    Public Property queryTypeRequired() As Boolean
        Get
            Return Me.queryTypeRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.queryTypeRequiredField = value
        End Set
    End Property

    Public Property queryTableLabelFieldRequired() As Boolean
        Get
            Return Me.queryTableLabelFieldRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.queryTableLabelFieldRequiredField = value
        End Set
    End Property

    Public Property queryTableLabelPrimaryKeyRequired() As Boolean
        Get
            Return Me.queryTableLabelPrimaryKeyRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.queryTableLabelPrimaryKeyRequiredField = value
        End Set
    End Property

    Public Property queryTableLabelSecondaryKeyRequired() As Boolean
        Get
            Return Me.queryTableLabelSecondaryKeyRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.queryTableLabelSecondaryKeyRequiredField = value
        End Set
    End Property

    ''' <summary>
    ''' Refers to the queryFragments property as a whole, which is serialized as an array wrapper.
    ''' </summary>
    Public Property queryFragmentsRequired() As Boolean
        Get
            Return Me.queryFragmentsRequiredField
        End Get
        Set(ByVal value As Boolean)
            Me.queryFragmentsRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the outcome of the asynchronous call this class is named for. The base class keeps the
''' error, cancellation flag and user state, and results keeps the raw return values. Unlike the
''' data classes, it is not marked Serializable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class LoginCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the same array reference the constructor received, with no copy taken. Index 0 holds
    ''' the single String value.
    ''' </summary>
    Private results() As Object

    ''' <summary>
    ''' Friend limits construction to code in this assembly. The base constructor stores exception,
    ''' cancelled and userState, which are then exposed through Error, Cancelled and UserState.
    ''' </summary>
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
            ' Error is set, and an InvalidOperationException when Cancelled is True. Running it
            ' before indexing means a failed call whose results array is Nothing never gets to
            ' results(0).
            Me.RaiseExceptionIfNecessary()
            ' CType returns Nothing when the slot is Nothing. Any other value is converted by
            ' Visual Basic rules, so a boxed Integer 5 would come back as "5".
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Same shape as LoginCompletedEventArgs: one String at index 0, read only after the error and
''' cancellation check passes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class Login2CompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' Reading Result from a cancelled call throws here, even when results(0) holds a
            ' value.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single String at index 0. A Nothing slot gives Nothing rather than an empty string.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class CreateUnitGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String
        Get
            ' The check comes first, so a caller that catches nothing sees the call's own error
            ' wrapped in TargetInvocationException.
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), String)
        End Get
    End Property
End Class

''' <summary>
''' Uses the four-slot list layout: index 0 is the handle, 1 its Specified flag, 2 the total count,
''' and 3 the count's Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OpenQueryListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    ''' <summary>
    ''' CType of Nothing to Nullable(Of Long) gives a value with HasValue False. A boxed Long 42
    ''' gives 42, and a boxed value of another type is converted or throws InvalidCastException.
    ''' </summary>
    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Nullable(Of Long))
        End Get
    End Property

    ''' <summary>
    ''' Follows the XmlSerializer ...Specified naming convention for saying whether the matching
    ''' value was present. CType of a Nothing slot to Boolean gives False.
    ''' </summary>
    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), Boolean)
        End Get
    End Property

    ''' <summary>
    ''' The count sits at index 2, after the handle pair, so its index moves if the handle pair's
    ''' layout changes.
    ''' </summary>
    Public ReadOnly Property totalNoOfQueries() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), System.Nullable(Of Long))
        End Get
    End Property

    ''' <summary>
    ''' The flag for the count is the last slot. A results array with fewer than four entries makes
    ''' this getter throw IndexOutOfRangeException.
    ''' </summary>
    Public ReadOnly Property totalNoOfQueriesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(3), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of QueryProperties at index 0. When the slot holds an array of another type,
''' the cast throws InvalidCastException when Result is read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetQueriesCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As QueryProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            ' No copy is taken, so changes to the returned array or its QueryProperties entries
            ' are seen by every later reader of Result.
            Return CType(Me.results(0), QueryProperties())
        End Get
    End Property
End Class

''' <summary>
''' Uses the same four-slot layout as OpenQueryListCompletedEventArgs, but the count property is
''' named totalNoOfQueryResults.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OpenQueryResultListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            ' Trace: results {7L, True, 120L, True} gives OpenListHandle 7,
            ' OpenListHandleSpecified True, and totalNoOfQueryResults 120.
            Return CType(Me.results(0), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), Boolean)
        End Get
    End Property

    Public ReadOnly Property totalNoOfQueryResults() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property totalNoOfQueryResultsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            ' Returns False for a Nothing slot, the same as a missing flag.
            Return CType(Me.results(3), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of QueryResultProperties at index 0, with no count slot, unlike the Find...
''' classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetQueryResultsCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As QueryResultProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), QueryResultProperties())
        End Get
    End Property
End Class

''' <summary>
''' Uses the four-slot list layout, with the count named totalNoOfUnitGroups.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OpenUnitGroupUnitGroupMembersListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), Boolean)
        End Get
    End Property

    ''' <summary>
    ''' Declared as Nullable(Of Long), so a slot holding Nothing reads as no value rather than 0.
    ''' </summary>
    Public ReadOnly Property totalNoOfUnitGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property totalNoOfUnitGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(3), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of UnitGroupProperties at index 0. GetUnitGroupCompletedEventArgs returns one
''' UnitGroupProperties rather than an array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUnitGroupUnitGroupMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UnitGroupProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UnitGroupProperties())
        End Get
    End Property
End Class

''' <summary>
''' Uses the four-slot list layout, with the count named totalNoOfUserAccounts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OpenUnitGroupUserAccountMembersListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), Boolean)
        End Get
    End Property

    Public ReadOnly Property totalNoOfUserAccounts() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), System.Nullable(Of Long))
        End Get
    End Property

    ''' <summary>
    ''' A True flag with an empty totalNoOfUserAccounts is possible from the slots alone, because
    ''' nothing here checks that the two agree.
    ''' </summary>
    Public ReadOnly Property totalNoOfUserAccountsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(3), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of UserAccountProperties at index 0. FindUserAccountCompletedEventArgs
''' returns the same array type plus a count.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUnitGroupUserAccountMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UserAccountProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UserAccountProperties())
        End Get
    End Property
End Class

''' <summary>
''' Uses the four-slot list layout, with the count named totalNoOfComputers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OpenUnitGroupComputerMembersListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), Boolean)
        End Get
    End Property

    Public ReadOnly Property totalNoOfComputers() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), System.Nullable(Of Long))
        End Get
    End Property

    ''' <summary>
    ''' Index 3, the last of the four slots, like every other Open...List class in this file.
    ''' </summary>
    Public ReadOnly Property totalNoOfComputersSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(3), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of ComputerProperties at index 0, cast by reference with no copy.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUnitGroupComputerMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As ComputerProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), ComputerProperties())
        End Get
    End Property
End Class

''' <summary>
''' Uses the four-slot list layout, with the count named totalNoOfUserProfiles.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OpenUnitGroupUserProfileMembersListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), Boolean)
        End Get
    End Property

    ''' <summary>
    ''' Trace: results {Nothing, False, 3L, True} gives an empty OpenListHandle,
    ''' OpenListHandleSpecified False, and totalNoOfUserProfiles 3.
    ''' </summary>
    Public ReadOnly Property totalNoOfUserProfiles() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property totalNoOfUserProfilesSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(3), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of UserProfileProperties at index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUnitGroupUserProfileMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UserProfileProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UserProfileProperties())
        End Get
    End Property
End Class

''' <summary>
''' Result is a single UnitGroupProperties at index 0, not an array. Casting an array stored there
''' throws InvalidCastException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUnitGroupCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UnitGroupProperties
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UnitGroupProperties)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single UserAccountProperties at index 0, and a Nothing slot reads as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUserAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UserAccountProperties
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UserAccountProperties)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single ComputerProperties at index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetComputerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As ComputerProperties
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), ComputerProperties)
        End Get
    End Property
End Class

''' <summary>
''' Result is a single UserProfileProperties at index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUserProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UserProfileProperties
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UserProfileProperties)
        End Get
    End Property
End Class

''' <summary>
''' Uses the four-slot list layout, with the count named totalNoOfUnits.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OpenUnitGroupUnitMembersListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), Boolean)
        End Get
    End Property

    Public ReadOnly Property totalNoOfUnits() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), System.Nullable(Of Long))
        End Get
    End Property

    ''' <summary>
    ''' CType to Boolean of a non-Boolean value follows Visual Basic conversion, so a boxed nonzero
    ''' number would read as True.
    ''' </summary>
    Public ReadOnly Property totalNoOfUnitsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(3), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result is an array of UnitProperties at index 0, paired by name with the list opened through
''' OpenUnitGroupUnitMembersListCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class GetUnitGroupUnitMembersCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UnitProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UnitProperties())
        End Get
    End Property
End Class

''' <summary>
''' Uses three slots: 0 is the UserAccountProperties array, 1 the found count, and 2 its Specified
''' flag. For example, results {array of 2, 10L, True} reads as Result.Length 2,
''' totalNoOfUserAccountsFound 10, and Specified True. Nothing here requires the count to equal the
''' array length.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class FindUserAccountCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UserAccountProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UserAccountProperties())
        End Get
    End Property

    ''' <summary>
    ''' Index 1 here, not 2 as in the Open...List classes, because this layout has no handle pair.
    ''' </summary>
    Public ReadOnly Property totalNoOfUserAccountsFound() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property totalNoOfUserAccountsFoundSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Uses the same three-slot layout as FindUserAccountCompletedEventArgs, with ComputerProperties
''' elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class FindComputerCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As ComputerProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), ComputerProperties())
        End Get
    End Property

    Public ReadOnly Property totalNoOfComputersFound() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Nullable(Of Long))
        End Get
    End Property

    ''' <summary>
    ''' Index 2 is the last slot in this layout, so a two-element results array makes this getter
    ''' throw.
    ''' </summary>
    Public ReadOnly Property totalNoOfComputersFoundSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Result for SearchComputerProperty: the ids of the matching computers, an array at index 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class SearchComputerPropertyCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    ''' <summary>
    ''' Holds the raw values, of which only index 0 is read, through Result.
    ''' </summary>
    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As String()
        Get
            Me.RaiseExceptionIfNecessary()
            ' The cast targets String(). An array of another element type stored there throws
            ' InvalidCastException when Result is read.
            Return CType(Me.results(0), String())
        End Get
    End Property
End Class

''' <summary>
''' Uses the three-slot Find layout, with UserProfileProperties elements and the count named
''' totalNoOfUserProfilesFound.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class FindUserProfileCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property Result() As UserProfileProperties()
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), UserProfileProperties())
        End Get
    End Property

    Public ReadOnly Property totalNoOfUserProfilesFound() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), System.Nullable(Of Long))
        End Get
    End Property

    ''' <summary>
    ''' A Nothing slot reads as False.
    ''' </summary>
    Public ReadOnly Property totalNoOfUserProfilesFoundSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), Boolean)
        End Get
    End Property
End Class

''' <summary>
''' Has the same four-slot layout and the same count name, totalNoOfUnitGroups, as
''' OpenUnitGroupUnitGroupMembersListCompletedEventArgs. The two are still separate types with no
''' shared base below AsyncCompletedEventArgs, so one cannot be passed where the other is expected.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code")> _
Public Class OpenUnitUnitGroupListCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs

    Private results() As Object

    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub

    Public ReadOnly Property OpenListHandle() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(0), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property OpenListHandleSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(1), Boolean)
        End Get
    End Property

    Public ReadOnly Property totalNoOfUnitGroups() As System.Nullable(Of Long)
        Get
            Me.RaiseExceptionIfNecessary()
            Return CType(Me.results(2), System.Nullable(Of Long))
        End Get
    End Property

    Public ReadOnly Property totalNoOfUnitGroupsSpecified() As Boolean
        Get
            Me.RaiseExceptionIfNecessary()
            ' Index 3 holds the count's flag, read only after the error and cancellation check
            ' like every other getter in this file.
            Return CType(Me.results(3), Boolean)
        End Get
    End Property
End Class
