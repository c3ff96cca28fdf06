' Defines the data classes exchanged as XML: flag sets made only of Boolean properties, filters
' that pair a property selector with a string and a numeric search value, a change set that pairs
' each value with a Supplied flag, and records of unit-group and query-result data. Every public
' property reads or writes its own private backing field. There is no validation, no defaulting
' and no link between fields, so an instance holds exactly what a caller or XmlSerializer put into
' it. No member calls another, so no call order is needed. The XmlTypeAttribute on each class
' places its elements in one schema namespace.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class UserProfilePropertiesRequired
    Inherits Object
    
    ''' <summary>
    ''' Every one of the 31 fields in this class is a Boolean, so a new instance starts with all
    ''' flags False and XmlSerializer writes each one as an element holding false. Nothing in the
    ''' class sets a flag on its own. A caller must set True on each flag it wants. Because no flag
    ''' is derived from another, turning one on never changes the others.
    ''' </summary>
    Private userProfileUUIDRequiredField As Boolean
    
    Private userAccountUUIDRequiredField As Boolean
    
    Private computerUUIDRequiredField As Boolean
    
    ''' <summary>
    ''' Only a user-profile label flag exists here. Unlike ComputerPropertiesRequired, this class
    ''' has no computerLabelRequired, so code that copies flags from that class into this one has no
    ''' target for that flag.
    ''' </summary>
    Private userProfileLabelRequiredField As Boolean
    
    ''' <summary>
    ''' Like its neighbours, this is a plain Boolean. The reference count it is named after is not
    ''' held or computed here; only the flag travels in the message.
    ''' </summary>
    Private userProfileReferenceCountRequiredField As Boolean
    
    Private userProfileUsageListRequiredField As Boolean
    
    Private computerDomainUUIDRequiredField As Boolean
    
    Private userProfileCreationUserRequiredField As Boolean
    
    Private userProfileCreationDateRequiredField As Boolean
    
    Private userProfileLastUpdatedUserRequiredField As Boolean
    
    Private userProfileLastUpdatedDateRequiredField As Boolean
    
    Private userProfileVersionNumberRequiredField As Boolean
    
    ''' <summary>
    ''' From this field down to computerVersionNumberRequiredField, the computer flag names and
    ''' their order match ComputerPropertiesRequired from computerPrimaryNetworkAddressRequired
    ''' onward. computerUUIDRequired and computerDomainUUIDRequired appear earlier in this class,
    ''' among the user-profile flags. Code that maps between the two classes by name still works.
    ''' Code that maps by position must take those two earlier entries into account.
    ''' </summary>
    Private computerPrimaryNetworkAddressRequiredField As Boolean
    
    Private computerHostUUIDRequiredField As Boolean
    
    Private computerAssetSourceUUIDRequiredField As Boolean
    
    Private computerHostNameRequiredField As Boolean
    
    Private computerSerialNumberRequiredField As Boolean
    
    Private computerDiscSerialNumberRequiredField As Boolean
    
    Private computerPrimaryMACAddressRequiredField As Boolean
    
    Private computerAssetTagRequiredField As Boolean
    
    Private computerClassIDRequiredField As Boolean
    
    Private computerUsageListRequiredField As Boolean
    
    Private computerURIRequiredField As Boolean
    
    Private computerSystemIDRequiredField As Boolean
    
    Private computerVendorNameRequiredField As Boolean
    
    Private computerDomainLabelRequiredField As Boolean
    
    Private computerCreationUserRequiredField As Boolean
    
    Private computerCreationDateRequiredField As Boolean
    
    Private computerLastUpdatedUserRequiredField As Boolean
    
    Private computerLastUpdatedDateRequiredField As Boolean
    
    Private computerVersionNumberRequiredField As Boolean
    
    '''<remarks/>
    Public Property userProfileUUIDRequired() As Boolean
        Get
            ' The getter returns the stored flag unchanged. The same pattern holds for every
            ' property in this class, so reading a flag never has a side effect and reading before
            ' any assignment gives False.
            Return Me.userProfileUUIDRequiredField
        End Get
        Set
            ' Under Option Strict Off, callers may assign values that are not Boolean; VB converts
            ' them at run time before storing. A number becomes False only when it is 0, so 5 or
            ' -1 store True. The strings "True", "False" or "0" also convert, while a string such
            ' as "yes" raises InvalidCastException before the field changes.
            Me.userProfileUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userAccountUUIDRequired() As Boolean
        Get
            Return Me.userAccountUUIDRequiredField
        End Get
        Set
            Me.userAccountUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerUUIDRequired() As Boolean
        Get
            Return Me.computerUUIDRequiredField
        End Get
        Set
            Me.computerUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userProfileLabelRequired() As Boolean
        Get
            Return Me.userProfileLabelRequiredField
        End Get
        Set
            Me.userProfileLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userProfileReferenceCountRequired() As Boolean
        Get
            Return Me.userProfileReferenceCountRequiredField
        End Get
        Set
            Me.userProfileReferenceCountRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userProfileUsageListRequired() As Boolean
        Get
            Return Me.userProfileUsageListRequiredField
        End Get
        Set
            Me.userProfileUsageListRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDomainUUIDRequired() As Boolean
        Get
            Return Me.computerDomainUUIDRequiredField
        End Get
        Set
            Me.computerDomainUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userProfileCreationUserRequired() As Boolean
        Get
            Return Me.userProfileCreationUserRequiredField
        End Get
        Set
            Me.userProfileCreationUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userProfileCreationDateRequired() As Boolean
        Get
            Return Me.userProfileCreationDateRequiredField
        End Get
        Set
            Me.userProfileCreationDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userProfileLastUpdatedUserRequired() As Boolean
        Get
            Return Me.userProfileLastUpdatedUserRequiredField
        End Get
        Set
            Me.userProfileLastUpdatedUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userProfileLastUpdatedDateRequired() As Boolean
        Get
            Return Me.userProfileLastUpdatedDateRequiredField
        End Get
        Set
            Me.userProfileLastUpdatedDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property userProfileVersionNumberRequired() As Boolean
        Get
            Return Me.userProfileVersionNumberRequiredField
        End Get
        Set
            Me.userProfileVersionNumberRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerPrimaryNetworkAddressRequired() As Boolean
        Get
            Return Me.computerPrimaryNetworkAddressRequiredField
        End Get
        Set
            Me.computerPrimaryNetworkAddressRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerHostUUIDRequired() As Boolean
        Get
            Return Me.computerHostUUIDRequiredField
        End Get
        Set
            Me.computerHostUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerAssetSourceUUIDRequired() As Boolean
        Get
            Return Me.computerAssetSourceUUIDRequiredField
        End Get
        Set
            Me.computerAssetSourceUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerHostNameRequired() As Boolean
        Get
            Return Me.computerHostNameRequiredField
        End Get
        Set
            Me.computerHostNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerSerialNumberRequired() As Boolean
        Get
            Return Me.computerSerialNumberRequiredField
        End Get
        Set
            Me.computerSerialNumberRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDiscSerialNumberRequired() As Boolean
        Get
            Return Me.computerDiscSerialNumberRequiredField
        End Get
        Set
            Me.computerDiscSerialNumberRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerPrimaryMACAddressRequired() As Boolean
        Get
            Return Me.computerPrimaryMACAddressRequiredField
        End Get
        Set
            Me.computerPrimaryMACAddressRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerAssetTagRequired() As Boolean
        Get
            Return Me.computerAssetTagRequiredField
        End Get
        Set
            Me.computerAssetTagRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerClassIDRequired() As Boolean
        Get
            Return Me.computerClassIDRequiredField
        End Get
        Set
            Me.computerClassIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerUsageListRequired() As Boolean
        Get
            Return Me.computerUsageListRequiredField
        End Get
        Set
            Me.computerUsageListRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerURIRequired() As Boolean
        Get
            Return Me.computerURIRequiredField
        End Get
        Set
            Me.computerURIRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerSystemIDRequired() As Boolean
        Get
            Return Me.computerSystemIDRequiredField
        End Get
        Set
            Me.computerSystemIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerVendorNameRequired() As Boolean
        Get
            Return Me.computerVendorNameRequiredField
        End Get
        Set
            Me.computerVendorNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDomainLabelRequired() As Boolean
        Get
            Return Me.computerDomainLabelRequiredField
        End Get
        Set
            Me.computerDomainLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerCreationUserRequired() As Boolean
        Get
            Return Me.computerCreationUserRequiredField
        End Get
        Set
            Me.computerCreationUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerCreationDateRequired() As Boolean
        Get
            Return Me.computerCreationDateRequiredField
        End Get
        Set
            Me.computerCreationDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLastUpdatedUserRequired() As Boolean
        Get
            Return Me.computerLastUpdatedUserRequiredField
        End Get
        Set
            Me.computerLastUpdatedUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLastUpdatedDateRequired() As Boolean
        Get
            Return Me.computerLastUpdatedDateRequiredField
        End Get
        Set
            Me.computerLastUpdatedDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerVersionNumberRequired() As Boolean
        Get
            Return Me.computerVersionNumberRequiredField
        End Get
        Set
            ' This is the last flag in the class. XmlSerializer picks up every public read/write
            ' property. Adding another field-and-property pair therefore adds another element to
            ' the serialized form, and removing or renaming one changes the element names that the
            ' other side of the exchange reads.
            Me.computerVersionNumberRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class UnitPropertyFilter
    Inherits Object
    
    ''' <summary>
    ''' This filter's three values are independent: which UnitProperty to search on, a text value
    ''' and a numeric value. Nothing here checks that the value suiting the chosen property is the
    ''' one filled in. Both search values are always written, searchString as nil when it is Nothing
    ''' and searchValue as 0 when left unset. An enum field that is never assigned holds the enum's
    ''' zero value.
    ''' </summary>
    Private unitPropertyField As UnitProperty
    
    ''' <summary>
    ''' Because of IsNullable:=true on the property, a Nothing value is written as an element marked
    ''' xsi:nil="true" rather than left out. An empty string is written as an empty element instead,
    ''' so Nothing and "" reach the XML differently.
    ''' </summary>
    Private searchStringField As String
    
    ''' <summary>
    ''' This is a 64-bit Long. Under Option Strict Off, a Double assigned to the property is rounded
    ''' to the nearest even integer, so 2.5 stores 2 and 3.5 stores 4. A value outside the Long
    ''' range raises OverflowException, and a non-numeric string such as "abc" raises
    ''' InvalidCastException.
    ''' </summary>
    Private searchValueField As Long
    
    '''<remarks/>
    Public Property unitProperty() As UnitProperty
        Get
            ' XmlSerializer writes an enum as the name of its member. A value cast from an integer
            ' that matches no defined member makes serialization fail with an
            ' InvalidOperationException, even though this getter returns it without complaint.
            Return Me.unitPropertyField
        End Get
        Set
            Me.unitPropertyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            ' The string is stored exactly as given, with no trimming or case change. Characters
            ' special to XML are escaped by the serializer when it writes the element, not by this
            ' setter.
            Me.searchStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchValue() As Long
        Get
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class UnitGroupPropertiesRequired
    Inherits Object
    
    ''' <summary>
    ''' These 23 flags follow the 23 properties of UnitGroupProperties one for one, in the same
    ''' order, with Required appended to each name. The one difference is the spelling noted on
    ''' evaluationFrequenceRequiredField. As in the other flag classes, all flags start False and
    ''' are only set by callers.
    ''' </summary>
    Private groupUUIDRequiredField As Boolean
    
    Private domainUUIDRequiredField As Boolean
    
    Private groupLabelRequiredField As Boolean
    
    Private groupInheritanceRequiredField As Boolean
    
    Private groupSystemRequiredField As Boolean
    
    Private groupFlagRequiredField As Boolean
    
    Private evaluationUUIDRequiredField As Boolean
    
    ''' <summary>
    ''' The name is spelled evaluationFrequence here but evaluationFrequency in UnitGroupProperties
    ''' and SetUnitGroupProperties. XmlSerializer takes element names from property names, so
    ''' renaming either property changes the element written and the one expected when reading. Code
    ''' that pairs flags with values by name must match this spelling exactly.
    ''' </summary>
    Private evaluationFrequenceRequiredField As Boolean
    
    Private lastEvaluationDateTimeRequiredField As Boolean
    
    Private queryUUIDRequiredField As Boolean
    
    Private memberTypeRequiredField As Boolean
    
    Private groupDescriptionRequiredField As Boolean
    
    Private securityGroupRequiredField As Boolean
    
    Private queryLabelRequiredField As Boolean
    
    Private queryTypeRequiredField As Boolean
    
    Private engineLabelRequiredField As Boolean
    
    Private engineHostnameRequiredField As Boolean
    
    Private engineDescriptionRequiredField As Boolean
    
    Private creationUserAccountRequiredField As Boolean
    
    ''' <summary>
    ''' The lower-case d in creationdate matches UnitGroupProperties.creationdate. Pairing code that
    ''' builds names from one class to find members in the other relies on that matching case.
    ''' </summary>
    Private creationdateRequiredField As Boolean
    
    Private lastUpdatedUserAccountRequiredField As Boolean
    
    Private lastUpdatedDateRequiredField As Boolean
    
    Private groupVersionNumberRequiredField As Boolean
    
    '''<remarks/>
    Public Property groupUUIDRequired() As Boolean
        Get
            Return Me.groupUUIDRequiredField
        End Get
        Set
            Me.groupUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property domainUUIDRequired() As Boolean
        Get
            Return Me.domainUUIDRequiredField
        End Get
        Set
            Me.domainUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupLabelRequired() As Boolean
        Get
            Return Me.groupLabelRequiredField
        End Get
        Set
            Me.groupLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupInheritanceRequired() As Boolean
        Get
            Return Me.groupInheritanceRequiredField
        End Get
        Set
            Me.groupInheritanceRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupSystemRequired() As Boolean
        Get
            Return Me.groupSystemRequiredField
        End Get
        Set
            Me.groupSystemRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupFlagRequired() As Boolean
        Get
            Return Me.groupFlagRequiredField
        End Get
        Set
            Me.groupFlagRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationUUIDRequired() As Boolean
        Get
            Return Me.evaluationUUIDRequiredField
        End Get
        Set
            Me.evaluationUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationFrequenceRequired() As Boolean
        Get
            Return Me.evaluationFrequenceRequiredField
        End Get
        Set
            Me.evaluationFrequenceRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastEvaluationDateTimeRequired() As Boolean
        Get
            Return Me.lastEvaluationDateTimeRequiredField
        End Get
        Set
            Me.lastEvaluationDateTimeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryUUIDRequired() As Boolean
        Get
            Return Me.queryUUIDRequiredField
        End Get
        Set
            Me.queryUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property memberTypeRequired() As Boolean
        Get
            Return Me.memberTypeRequiredField
        End Get
        Set
            Me.memberTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupDescriptionRequired() As Boolean
        Get
            Return Me.groupDescriptionRequiredField
        End Get
        Set
            Me.groupDescriptionRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityGroupRequired() As Boolean
        Get
            Return Me.securityGroupRequiredField
        End Get
        Set
            Me.securityGroupRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryLabelRequired() As Boolean
        Get
            Return Me.queryLabelRequiredField
        End Get
        Set
            Me.queryLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryTypeRequired() As Boolean
        Get
            Return Me.queryTypeRequiredField
        End Get
        Set
            Me.queryTypeRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property engineLabelRequired() As Boolean
        Get
            Return Me.engineLabelRequiredField
        End Get
        Set
            Me.engineLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property engineHostnameRequired() As Boolean
        Get
            Return Me.engineHostnameRequiredField
        End Get
        Set
            Me.engineHostnameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property engineDescriptionRequired() As Boolean
        Get
            Return Me.engineDescriptionRequiredField
        End Get
        Set
            Me.engineDescriptionRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationUserAccountRequired() As Boolean
        Get
            Return Me.creationUserAccountRequiredField
        End Get
        Set
            Me.creationUserAccountRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationdateRequired() As Boolean
        Get
            Return Me.creationdateRequiredField
        End Get
        Set
            Me.creationdateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUpdatedUserAccountRequired() As Boolean
        Get
            Return Me.lastUpdatedUserAccountRequiredField
        End Get
        Set
            Me.lastUpdatedUserAccountRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUpdatedDateRequired() As Boolean
        Get
            Return Me.lastUpdatedDateRequiredField
        End Get
        Set
            Me.lastUpdatedDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupVersionNumberRequired() As Boolean
        Get
            Return Me.groupVersionNumberRequiredField
        End Get
        Set
            ' Each setter only stores its value. No flag here is checked against the record that
            ' UnitGroupProperties holds, so a True flag says nothing about whether the matching
            ' value in a record was ever filled.
            Me.groupVersionNumberRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class QueryResultProperties
    Inherits Object
    
    ''' <summary>
    ''' Each result entry is a numeric class code plus an identifier string. objectClass is a Long
    ''' value type, so it is always written, as 0 when never assigned. When an incoming element is
    ''' absent, deserialization leaves the field at 0. This class does not map the code to a
    ''' meaning.
    ''' </summary>
    Private objectClassField As Long
    
    ''' <summary>
    ''' This identifier is nullable in the XML, so an entry with no identifier reads back as Nothing
    ''' rather than an empty string. Code consuming results should test for Nothing before using the
    ''' value.
    ''' </summary>
    Private objectUUIDField As String
    
    '''<remarks/>
    Public Property objectClass() As Long
        Get
            Return Me.objectClassField
        End Get
        Set
            Me.objectClassField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property objectUUID() As String
        Get
            Return Me.objectUUIDField
        End Get
        Set
            Me.objectUUIDField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class QueryResultPropertiesRequired
    Inherits Object
    
    ''' <summary>
    ''' These are the two flags for the two fields of QueryResultProperties, named the same with
    ''' Required appended. Both start False.
    ''' </summary>
    Private objectClassRequiredField As Boolean
    
    Private objectUUIDRequiredField As Boolean
    
    '''<remarks/>
    Public Property objectClassRequired() As Boolean
        Get
            Return Me.objectClassRequiredField
        End Get
        Set
            Me.objectClassRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property objectUUIDRequired() As Boolean
        Get
            Return Me.objectUUIDRequiredField
        End Get
        Set
            Me.objectUUIDRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class UserProfilePropertyFilter
    Inherits Object
    
    ''' <summary>
    ''' This filter has the same three-part shape as UnitPropertyFilter and the other filters, but
    ''' its selector is a UserProfileProperty. Filters of different kinds cannot be swapped, because
    ''' each selector is its own enum type and its own element name.
    ''' </summary>
    Private userProfilePropertyField As UserProfileProperty
    
    Private searchStringField As String
    
    ''' <summary>
    ''' When XML is read back, the element text must parse as a 64-bit integer. Text such as 1.5, or
    ''' a number beyond 9223372036854775807, makes XmlSerializer throw instead of storing a
    ''' truncated value.
    ''' </summary>
    Private searchValueField As Long
    
    '''<remarks/>
    Public Property userProfileProperty() As UserProfileProperty
        Get
            Return Me.userProfilePropertyField
        End Get
        Set
            Me.userProfilePropertyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchValue() As Long
        Get
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class UserAccountPropertyFilter
    Inherits Object
    
    ''' <summary>
    ''' This filter selects by UserAccountProperty and otherwise matches the other filters: a
    ''' selector, a nullable searchString and a Long searchValue. Each is written every time,
    ''' whichever one the chosen property actually uses.
    ''' </summary>
    Private userAccountPropertyField As UserAccountProperty
    
    Private searchStringField As String
    
    Private searchValueField As Long
    
    '''<remarks/>
    Public Property userAccountProperty() As UserAccountProperty
        Get
            Return Me.userAccountPropertyField
        End Get
        Set
            Me.userAccountPropertyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            ' The value given is kept as is. Leading or trailing spaces stay in the field and are
            ' written into the element, so the text sent is exactly the text assigned.
            Me.searchStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchValue() As Long
        Get
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class ComputerPropertiesRequired
    Inherits Object
    
    ''' <summary>
    ''' The 22 Boolean flags here all start False and are independent of one another. Their order
    ''' matches the computer flags in UserProfilePropertiesRequired, with computerLabelRequired as
    ''' the one extra entry.
    ''' </summary>
    Private computerUUIDRequiredField As Boolean
    
    ''' <summary>
    ''' This flag has no counterpart in UserProfilePropertiesRequired, which carries only a
    ''' user-profile label flag.
    ''' </summary>
    Private computerLabelRequiredField As Boolean
    
    Private computerDomainUUIDRequiredField As Boolean
    
    Private computerPrimaryNetworkAddressRequiredField As Boolean
    
    Private computerHostUUIDRequiredField As Boolean
    
    Private computerAssetSourceUUIDRequiredField As Boolean
    
    Private computerHostNameRequiredField As Boolean
    
    Private computerSerialNumberRequiredField As Boolean
    
    Private computerDiscSerialNumberRequiredField As Boolean
    
    Private computerPrimaryMACAddressRequiredField As Boolean
    
    Private computerAssetTagRequiredField As Boolean
    
    Private computerClassIDRequiredField As Boolean
    
    Private computerUsageListRequiredField As Boolean
    
    Private computerURIRequiredField As Boolean
    
    Private computerSystemIDRequiredField As Boolean
    
    Private computerVendorNameRequiredField As Boolean
    
    Private computerDomainLabelRequiredField As Boolean
    
    Private computerCreationUserRequiredField As Boolean
    
    Private computerCreationDateRequiredField As Boolean
    
    Private computerLastUpdatedUserRequiredField As Boolean
    
    Private computerLastUpdatedDateRequiredField As Boolean
    
    Private computerVersionNumberRequiredField As Boolean
    
    '''<remarks/>
    Public Property computerUUIDRequired() As Boolean
        Get
            Return Me.computerUUIDRequiredField
        End Get
        Set
            Me.computerUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLabelRequired() As Boolean
        Get
            Return Me.computerLabelRequiredField
        End Get
        Set
            Me.computerLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDomainUUIDRequired() As Boolean
        Get
            Return Me.computerDomainUUIDRequiredField
        End Get
        Set
            Me.computerDomainUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerPrimaryNetworkAddressRequired() As Boolean
        Get
            Return Me.computerPrimaryNetworkAddressRequiredField
        End Get
        Set
            Me.computerPrimaryNetworkAddressRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerHostUUIDRequired() As Boolean
        Get
            Return Me.computerHostUUIDRequiredField
        End Get
        Set
            Me.computerHostUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerAssetSourceUUIDRequired() As Boolean
        Get
            Return Me.computerAssetSourceUUIDRequiredField
        End Get
        Set
            Me.computerAssetSourceUUIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerHostNameRequired() As Boolean
        Get
            Return Me.computerHostNameRequiredField
        End Get
        Set
            Me.computerHostNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerSerialNumberRequired() As Boolean
        Get
            Return Me.computerSerialNumberRequiredField
        End Get
        Set
            Me.computerSerialNumberRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDiscSerialNumberRequired() As Boolean
        Get
            Return Me.computerDiscSerialNumberRequiredField
        End Get
        Set
            Me.computerDiscSerialNumberRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerPrimaryMACAddressRequired() As Boolean
        Get
            Return Me.computerPrimaryMACAddressRequiredField
        End Get
        Set
            Me.computerPrimaryMACAddressRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerAssetTagRequired() As Boolean
        Get
            Return Me.computerAssetTagRequiredField
        End Get
        Set
            Me.computerAssetTagRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerClassIDRequired() As Boolean
        Get
            Return Me.computerClassIDRequiredField
        End Get
        Set
            Me.computerClassIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerUsageListRequired() As Boolean
        Get
            Return Me.computerUsageListRequiredField
        End Get
        Set
            Me.computerUsageListRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerURIRequired() As Boolean
        Get
            Return Me.computerURIRequiredField
        End Get
        Set
            Me.computerURIRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerSystemIDRequired() As Boolean
        Get
            Return Me.computerSystemIDRequiredField
        End Get
        Set
            Me.computerSystemIDRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerVendorNameRequired() As Boolean
        Get
            Return Me.computerVendorNameRequiredField
        End Get
        Set
            Me.computerVendorNameRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerDomainLabelRequired() As Boolean
        Get
            Return Me.computerDomainLabelRequiredField
        End Get
        Set
            Me.computerDomainLabelRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerCreationUserRequired() As Boolean
        Get
            Return Me.computerCreationUserRequiredField
        End Get
        Set
            Me.computerCreationUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerCreationDateRequired() As Boolean
        Get
            Return Me.computerCreationDateRequiredField
        End Get
        Set
            Me.computerCreationDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLastUpdatedUserRequired() As Boolean
        Get
            Return Me.computerLastUpdatedUserRequiredField
        End Get
        Set
            Me.computerLastUpdatedUserRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerLastUpdatedDateRequired() As Boolean
        Get
            Return Me.computerLastUpdatedDateRequiredField
        End Get
        Set
            Me.computerLastUpdatedDateRequiredField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property computerVersionNumberRequired() As Boolean
        Get
            Return Me.computerVersionNumberRequiredField
        End Get
        Set
            Me.computerVersionNumberRequiredField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class ComputerPropertyFilter
    Inherits Object
    
    ''' <summary>
    ''' The ComputerProperty selector defaults to its enum's zero member when never assigned. A
    ''' filter built without choosing a property is therefore still serialized, with that zero
    ''' member as its selector.
    ''' </summary>
    Private computerPropertyField As ComputerProperty
    
    Private searchStringField As String
    
    Private searchValueField As Long
    
    '''<remarks/>
    Public Property computerProperty() As ComputerProperty
        Get
            Return Me.computerPropertyField
        End Get
        Set
            Me.computerPropertyField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property searchString() As String
        Get
            Return Me.searchStringField
        End Get
        Set
            Me.searchStringField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property searchValue() As Long
        Get
            Return Me.searchValueField
        End Get
        Set
            Me.searchValueField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class SetUnitGroupProperties
    Inherits Object
    
    ''' <summary>
    ''' The fields come in six pairs: a value, then a Boolean named with Supplied. Setting a value
    ''' never sets its Supplied partner, and setting a flag never touches the value. A caller
    ''' changing a group must set both halves of each pair it means to send. The Supplied flag is
    ''' what carries, in the message, whether a value was meant, including for the Long and Date
    ''' fields. Those cannot hold Nothing, so without the flag an untouched field and an explicit 0
    ''' look the same.
    ''' </summary>
    Private groupUUIDField As String
    
    ''' <summary>
    ''' This flag starts False. It stays False after groupUUID is assigned, because the two
    ''' properties share no code.
    ''' </summary>
    Private groupUUIDSuppliedField As Boolean
    
    Private groupLabelField As String
    
    Private groupLabelSuppliedField As Boolean
    
    ''' <summary>
    ''' For example, setting evaluationFrequency to 0 with evaluationFrequencySupplied True produces
    ''' the same number as never touching the field. Only the Supplied flag differs, so the flag
    ''' must be set on purpose whenever 0 is the intended value.
    ''' </summary>
    Private evaluationFrequencyField As Long
    
    Private evaluationFrequencySuppliedField As Boolean
    
    ''' <summary>
    ''' An unassigned Date holds DateTime.MinValue, so that value is written if the field is never
    ''' set. When written, the DateTime's Kind decides whether the text carries a local offset, a
    ''' trailing Z or no zone. Converting to one Kind before assigning keeps the output consistent.
    ''' </summary>
    Private lastEvaluationDateTimeField As Date
    
    Private lastEvaluationDateTimeSuppliedField As Boolean
    
    Private queryUUIDField As String
    
    Private queryUUIDSuppliedField As Boolean
    
    Private groupDescriptionField As String
    
    Private groupDescriptionSuppliedField As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupUUID() As String
        Get
            Return Me.groupUUIDField
        End Get
        Set
            ' The string is stored without checking its format, and Nothing is accepted. Because
            ' of IsNullable:=true, Nothing goes out as an element marked xsi:nil="true".
            ' groupUUIDSupplied is left as it was.
            Me.groupUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupUUIDSupplied() As Boolean
        Get
            Return Me.groupUUIDSuppliedField
        End Get
        Set
            Me.groupUUIDSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupLabelSupplied() As Boolean
        Get
            Return Me.groupLabelSuppliedField
        End Get
        Set
            Me.groupLabelSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationFrequency() As Long
        Get
            Return Me.evaluationFrequencyField
        End Get
        Set
            Me.evaluationFrequencyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationFrequencySupplied() As Boolean
        Get
            Return Me.evaluationFrequencySuppliedField
        End Get
        Set
            Me.evaluationFrequencySuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastEvaluationDateTime() As Date
        Get
            Return Me.lastEvaluationDateTimeField
        End Get
        Set
            Me.lastEvaluationDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastEvaluationDateTimeSupplied() As Boolean
        Get
            Return Me.lastEvaluationDateTimeSuppliedField
        End Get
        Set
            Me.lastEvaluationDateTimeSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryUUID() As String
        Get
            Return Me.queryUUIDField
        End Get
        Set
            Me.queryUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryUUIDSupplied() As Boolean
        Get
            Return Me.queryUUIDSuppliedField
        End Get
        Set
            Me.queryUUIDSuppliedField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupDescription() As String
        Get
            Return Me.groupDescriptionField
        End Get
        Set
            Me.groupDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupDescriptionSupplied() As Boolean
        Get
            Return Me.groupDescriptionSuppliedField
        End Get
        Set
            ' This is the last pair in the class. Adding another changeable value means adding
            ' both a value property and its Supplied property, since the flag is never inferred
            ' from the value.
            Me.groupDescriptionSuppliedField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Partial Public Class UnitGroupProperties
    Inherits Object
    
    ''' <summary>
    ''' These 23 fields hold one unit-group record, in the same order as the flags in
    ''' UnitGroupPropertiesRequired. String fields may be Nothing and travel as nil elements. The
    ''' Long, Date and enum fields cannot be Nothing, so they are always written, as 0,
    ''' DateTime.MinValue or the zero enum member when never assigned. When a record is read back,
    ''' any element absent from the XML leaves its field at that same default.
    ''' </summary>
    Private groupUUIDField As String
    
    Private domainUUIDField As String
    
    Private groupLabelField As String
    
    ''' <summary>
    ''' GroupInheritance, GroupSystem, GroupFlag and SecurityGroup are separate enum types. The
    ''' serializer writes them by member name, and an incoming name that matches no member makes
    ''' deserialization throw.
    ''' </summary>
    Private groupInheritanceField As GroupInheritance
    
    Private groupSystemField As GroupSystem
    
    Private groupFlagField As GroupFlag
    
    Private evaluationUUIDField As String
    
    Private evaluationFrequencyField As Long
    
    Private lastEvaluationDateTimeField As Date
    
    Private queryUUIDField As String
    
    ''' <summary>
    ''' memberType and queryType are plain Long values. No enum or lookup is applied to them here,
    ''' so any 64-bit value is stored and passed on as is.
    ''' </summary>
    Private memberTypeField As Long
    
    Private groupDescriptionField As String
    
    Private securityGroupField As SecurityGroup
    
    Private queryLabelField As String
    
    Private queryTypeField As Long
    
    Private engineLabelField As String
    
    Private engineHostnameField As String
    
    Private engineDescriptionField As String
    
    Private creationUserAccountField As String
    
    ''' <summary>
    ''' The field name keeps its lower-case d, matching creationdateRequired, while lastUpdatedDate
    ''' uses an upper-case D. Code that builds member names must follow each spelling as it stands.
    ''' </summary>
    Private creationdateField As Date
    
    Private lastUpdatedUserAccountField As String
    
    Private lastUpdatedDateField As Date
    
    ''' <summary>
    ''' This is a Long that the class only stores. Nothing here changes it when other fields change,
    ''' so any version tracking relies entirely on the value set by the caller or read from XML.
    ''' </summary>
    Private groupVersionNumberField As Long
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupUUID() As String
        Get
            Return Me.groupUUIDField
        End Get
        Set
            Me.groupUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property domainUUID() As String
        Get
            Return Me.domainUUIDField
        End Get
        Set
            Me.domainUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupInheritance() As GroupInheritance
        Get
            Return Me.groupInheritanceField
        End Get
        Set
            Me.groupInheritanceField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupSystem() As GroupSystem
        Get
            Return Me.groupSystemField
        End Get
        Set
            Me.groupSystemField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupFlag() As GroupFlag
        Get
            Return Me.groupFlagField
        End Get
        Set
            Me.groupFlagField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property evaluationUUID() As String
        Get
            Return Me.evaluationUUIDField
        End Get
        Set
            Me.evaluationUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property evaluationFrequency() As Long
        Get
            Return Me.evaluationFrequencyField
        End Get
        Set
            Me.evaluationFrequencyField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastEvaluationDateTime() As Date
        Get
            Return Me.lastEvaluationDateTimeField
        End Get
        Set
            Me.lastEvaluationDateTimeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryUUID() As String
        Get
            Return Me.queryUUIDField
        End Get
        Set
            Me.queryUUIDField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property memberType() As Long
        Get
            Return Me.memberTypeField
        End Get
        Set
            Me.memberTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupDescription() As String
        Get
            Return Me.groupDescriptionField
        End Get
        Set
            Me.groupDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property securityGroup() As SecurityGroup
        Get
            Return Me.securityGroupField
        End Get
        Set
            Me.securityGroupField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property queryLabel() As String
        Get
            Return Me.queryLabelField
        End Get
        Set
            Me.queryLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property queryType() As Long
        Get
            Return Me.queryTypeField
        End Get
        Set
            Me.queryTypeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property engineLabel() As String
        Get
            Return Me.engineLabelField
        End Get
        Set
            Me.engineLabelField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property engineHostname() As String
        Get
            Return Me.engineHostnameField
        End Get
        Set
            Me.engineHostnameField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property engineDescription() As String
        Get
            Return Me.engineDescriptionField
        End Get
        Set
            Me.engineDescriptionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property creationUserAccount() As String
        Get
            Return Me.creationUserAccountField
        End Get
        Set
            Me.creationUserAccountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property creationdate() As Date
        Get
            Return Me.creationdateField
        End Get
        Set
            Me.creationdateField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lastUpdatedUserAccount() As String
        Get
            Return Me.lastUpdatedUserAccountField
        End Get
        Set
            Me.lastUpdatedUserAccountField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property lastUpdatedDate() As Date
        Get
            Return Me.lastUpdatedDateField
        End Get
        Set
            Me.lastUpdatedDateField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property groupVersionNumber() As Long
        Get
            Return Me.groupVersionNumberField
        End Get
        Set
            ' As with every property in the class, the setter only stores the value and raises no
            ' change notification. Code that edits a record has to track its own edits, because
            ' this class keeps no record of which fields were changed.
            Me.groupVersionNumberField = value
        End Set
    End Property
End Class
