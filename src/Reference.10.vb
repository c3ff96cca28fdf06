' Defines the data classes that a client exchanges with a remote web service, each one matching
' one XML complex type in the service's namespace through XmlSerializer attributes. Every class is
' a flat set of private backing fields behind pass-through properties: no accessor validates,
' converts or derives anything, so whatever a caller or the deserializer stores is exactly what
' gets written or read back. Several classes pair a value with a Boolean Supplied flag, and the
' two Required classes hold one Boolean for each member of ComputerStatusInfo and
' DeploymentPackageProperties. Those pairings exist by name only, and nothing here keeps a flag in
' step with its value. Types nest through array properties and single references, which are stored
' and returned as the same object, so the only state shared between instances is whatever arrays
' or objects callers hand to more than one of them.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' The XmlType attribute puts this type and its elements in the service namespace, and any edit to
''' that string stops messages from matching the service's schema. Serializable lets binary
''' formatters persist the private fields. DebuggerStepThrough makes the debugger step over these
''' accessors. DesignerCategory("code") keeps the IDE opening the class in code view. The same
''' attribute set sits on every class below. This class reports one computer's identity, its status
''' in three forms and two Boolean facts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ComputerStatusInfo
    Inherits Object
    
    ''' <summary>
    ''' No property here sets an ElementName, so XmlSerializer names each element after the
    ''' property. Renaming a property changes the wire format. Renaming a backing field leaves the
    ''' XML alone but changes the binary form that Serializable produces, because that form is keyed
    ''' on field names.
    ''' </summary>
    Private computerNameField As String
    
    Private computerTypeField As String
    
    Private computerDescriptionField As String
    
    Private iPAddressField As String
    
    ''' <summary>
    ''' The status appears three ways: this DeploymentStatusCode, the raw Integer in
    ''' computerStatusCodeExField and the text in computerStatusMsgField. Nothing in this class
    ''' keeps the three consistent with one another.
    ''' </summary>
    Private eComputerStatusCodeField As DeploymentStatusCode
    
    ''' <summary>
    ''' An Integer starts at 0 and, as a value type, is written on every serialization, so a
    ''' receiver cannot tell an unset code from a real 0.
    ''' </summary>
    Private computerStatusCodeExField As Integer
    
    Private computerStatusMsgField As String
    
    ''' <summary>
    ''' These two Booleans start False and have no Supplied partner, unlike the optional fields of
    ''' the package classes, so False and "never set" look identical on the wire.
    ''' </summary>
    Private bDmPrimerExistsField As Boolean
    
    Private bCredentialsNecessaryField As Boolean
    
    ''' <summary>
    ''' IsNullable:=true makes XmlSerializer write a Nothing string as an empty element marked
    ''' xsi:nil="true" instead of omitting it, and read that element back as Nothing. An empty
    ''' String is written as an empty element without nil, so Nothing and "" survive a round trip as
    ''' different values.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerName() As String
        Get
            ' Returns the stored reference as it is, with no trimming or defaulting, so callers
            ' see exactly what was deserialized or last assigned.
            Return Me.computerNameField
        End Get
        Set
            Me.computerNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerType() As String
        Get
            Return Me.computerTypeField
        End Get
        Set
            Me.computerTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerDescription() As String
        Get
            Return Me.computerDescriptionField
        End Get
        Set
            Me.computerDescriptionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named IPAddress, after the property's casing, not iPAddress after the field.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property IPAddress() As String
        Get
            Return Me.iPAddressField
        End Get
        Set
            Me.iPAddressField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No XmlElement attribute applies here, so the member is serialized under its property name
    ''' with XmlSerializer's default rules for its type.
    ''' </summary>
    Public Property eComputerStatusCode() As DeploymentStatusCode
        Get
            Return Me.eComputerStatusCodeField
        End Get
        Set
            Me.eComputerStatusCodeField = value
        End Set
    End Property
    
    Public Property computerStatusCodeEx() As Integer
        Get
            Return Me.computerStatusCodeExField
        End Get
        Set
            Me.computerStatusCodeExField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The message text is nillable like the other strings, so a status with no message still
    ''' produces an element, carrying xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property computerStatusMsg() As String
        Get
            Return Me.computerStatusMsgField
        End Get
        Set
            Me.computerStatusMsgField = value
        End Set
    End Property
    
    Public Property bDmPrimerExists() As Boolean
        Get
            Return Me.bDmPrimerExistsField
        End Get
        Set
            Me.bDmPrimerExistsField = value
        End Set
    End Property
    
    Public Property bCredentialsNecessary() As Boolean
        Get
            Return Me.bCredentialsNecessaryField
        End Get
        Set
            Me.bCredentialsNecessaryField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds nine Boolean flags, one for each of the nine fields of ComputerStatusInfo, matched by
''' name. bPrimerExistsRequired pairs with bDmPrimerExists and bComputerDescRequired with
''' computerDescription. Neither class refers to the other, so adding a field to one without a flag
''' in the other goes unnoticed here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ComputerStatusInfoRequired
    Inherits Object
    
    ''' <summary>
    ''' Every flag defaults to False, so a newly constructed instance has all nine cleared until the
    ''' caller sets the ones it wants.
    ''' </summary>
    Private bComputerNameRequiredField As Boolean
    
    Private bComputerTypeRequiredField As Boolean
    
    Private bComputerDescRequiredField As Boolean
    
    Private bIPAddressRequiredField As Boolean
    
    Private bComputerStatusCodeRequiredField As Boolean
    
    Private bComputerStatusCodeExRequiredField As Boolean
    
    Private bComputerStatusMsgRequiredField As Boolean
    
    ''' <summary>
    ''' The flag name drops the Dm that appears in ComputerStatusInfo.bDmPrimerExists; the match is
    ''' by meaning of the remaining name, not by exact text.
    ''' </summary>
    Private bPrimerExistsRequiredField As Boolean
    
    Private bCredentialsNecessaryRequiredField As Boolean
    
    ''' <summary>
    ''' Each setter stores its flag independently. Setting one never changes another, and no
    ''' combination is rejected, including all True or all False.
    ''' </summary>
    Public Property bComputerNameRequired() As Boolean
        Get
            Return Me.bComputerNameRequiredField
        End Get
        Set
            Me.bComputerNameRequiredField = value
        End Set
    End Property
    
    Public Property bComputerTypeRequired() As Boolean
        Get
            Return Me.bComputerTypeRequiredField
        End Get
        Set
            Me.bComputerTypeRequiredField = value
        End Set
    End Property
    
    Public Property bComputerDescRequired() As Boolean
        Get
            Return Me.bComputerDescRequiredField
        End Get
        Set
            Me.bComputerDescRequiredField = value
        End Set
    End Property
    
    Public Property bIPAddressRequired() As Boolean
        Get
            Return Me.bIPAddressRequiredField
        End Get
        Set
            Me.bIPAddressRequiredField = value
        End Set
    End Property
    
    Public Property bComputerStatusCodeRequired() As Boolean
        Get
            Return Me.bComputerStatusCodeRequiredField
        End Get
        Set
            Me.bComputerStatusCodeRequiredField = value
        End Set
    End Property
    
    Public Property bComputerStatusCodeExRequired() As Boolean
        Get
            Return Me.bComputerStatusCodeExRequiredField
        End Get
        Set
            Me.bComputerStatusCodeExRequiredField = value
        End Set
    End Property
    
    Public Property bComputerStatusMsgRequired() As Boolean
        Get
            Return Me.bComputerStatusMsgRequiredField
        End Get
        Set
            Me.bComputerStatusMsgRequiredField = value
        End Set
    End Property
    
    Public Property bPrimerExistsRequired() As Boolean
        Get
            Return Me.bPrimerExistsRequiredField
        End Get
        Set
            Me.bPrimerExistsRequiredField = value
        End Set
    End Property
    
    Public Property bCredentialsNecessaryRequired() As Boolean
        Get
            Return Me.bCredentialsNecessaryRequiredField
        End Get
        Set
            Me.bCredentialsNecessaryRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' A single name/value pair of strings. Instances are the items of
''' DeploymentPackageInfo.arrayOfParameterValues. Both parts are nillable, so a pair with a name and
''' a Nothing value still serializes with an explicit nil value element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ParameterValue
    Inherits Object
    
    Private paramNameField As String
    
    Private valueField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property paramName() As String
        Get
            Return Me.paramNameField
        End Get
        Set
            Me.paramNameField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named value, after the property.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property value() As String
        Get
            Return Me.valueField
        End Get
        Set
            ' Inside this setter, the name value resolves to the implicit setter parameter, which
            ' shadows the property of the same name. The assignment therefore stores the incoming
            ' string and does not call the property again.
            Me.valueField = value
        End Set
    End Property
End Class

''' <summary>
''' Names a package to deploy by productName and packageName, and adds four optional parts: version,
''' platform, language and parameter values, each beside a Boolean Supplied flag. The first eight
''' members have the same names and types as ScanPackageInfo, so code that fills one can fill the
''' other field for field, except for the parameter array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DeploymentPackageInfo
    Inherits Object
    
    Private productNameField As String
    
    Private packageNameField As String
    
    Private packageVersionField As String
    
    ''' <summary>
    ''' Setting packageVersion does not set this flag, and clearing the flag does not clear the
    ''' version. If packageVersion is "x" and the flag is left False, both "x" and False are
    ''' serialized, so callers must set each pair together.
    ''' </summary>
    Private bPackageVersionSuppliedField As Boolean
    
    Private platformField As String
    
    Private bPlatformSuppliedField As Boolean
    
    Private languageField As String
    
    Private bLanguageSuppliedField As Boolean
    
    ''' <summary>
    ''' Holds the caller's array reference, not a copy. Changing an element of the array after
    ''' assignment changes what this object serializes.
    ''' </summary>
    Private arrayOfParameterValuesField() As ParameterValue
    
    Private bParamValuesSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property productName() As String
        Get
            Return Me.productNameField
        End Get
        Set
            Me.productNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageName() As String
        Get
            Return Me.packageNameField
        End Get
        Set
            Me.packageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageVersion() As String
        Get
            Return Me.packageVersionField
        End Get
        Set
            Me.packageVersionField = value
        End Set
    End Property
    
    Public Property bPackageVersionSupplied() As Boolean
        Get
            Return Me.bPackageVersionSuppliedField
        End Get
        Set
            Me.bPackageVersionSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property platform() As String
        Get
            Return Me.platformField
        End Get
        Set
            Me.platformField = value
        End Set
    End Property
    
    Public Property bPlatformSupplied() As Boolean
        Get
            Return Me.bPlatformSuppliedField
        End Get
        Set
            Me.bPlatformSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
    
    Public Property bLanguageSupplied() As Boolean
        Get
            Return Me.bLanguageSuppliedField
        End Get
        Set
            Me.bLanguageSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With IsNullable:=true on the array, Nothing is written as a nil wrapper element and an empty
    ''' array as an empty wrapper. Each entry becomes a parameterValueArray element. Because the
    ''' items have IsNullable:=false, Nothing entries are skipped rather than written as nil: a
    ''' three-slot array with one Nothing serializes as two items and deserializes with length 2.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("parameterValueArray", IsNullable:=false)>  _
    Public Property arrayOfParameterValues() As ParameterValue()
        Get
            Return Me.arrayOfParameterValuesField
        End Get
        Set
            Me.arrayOfParameterValuesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The flag is separate from the array, so an empty array with this flag True and a Nothing
    ''' array with it False are both possible.
    ''' </summary>
    Public Property bParamValuesSupplied() As Boolean
        Get
            Return Me.bParamValuesSuppliedField
        End Get
        Set
            Me.bParamValuesSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Gathers the credentials and server choice for a deployment: a target user and password, a server
''' with its own user and password, and an array of MachineCredentials. Each of the six values is
''' paired with its own Supplied flag. As in the other classes, every value and flag is written on
''' serialization regardless of the other half of its pair.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DeploymentInfo
    Inherits Object
    
    Private targetUserNameField As String
    
    Private bTargetUserSuppliedField As Boolean
    
    ''' <summary>
    ''' The password is an ordinary nillable String, serialized as element text like every other
    ''' string member.
    ''' </summary>
    Private targetPasswordField As String
    
    Private bTargetPwdSuppliedField As Boolean
    
    Private scalabilityServerField As String
    
    Private bScalabilityServerSuppliedField As Boolean
    
    Private scalabilityServerUserNameField As String
    
    Private bSSUserNameSuppliedField As Boolean
    
    ''' <summary>
    ''' Same value-plus-flag pattern as the target credentials; bSSPasswordSupplied is its partner.
    ''' </summary>
    Private scalabilityServerPasswordField As String
    
    Private bSSPasswordSuppliedField As Boolean
    
    ''' <summary>
    ''' Array items are MachineCredentials objects; the array reference is stored and returned
    ''' unchanged.
    ''' </summary>
    Private arrayOfTargetMachineCredentialsField() As MachineCredentials
    
    Private bTargetMachCredentialsSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetUserName() As String
        Get
            Return Me.targetUserNameField
        End Get
        Set
            Me.targetUserNameField = value
        End Set
    End Property
    
    Public Property bTargetUserSupplied() As Boolean
        Get
            Return Me.bTargetUserSuppliedField
        End Get
        Set
            Me.bTargetUserSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property targetPassword() As String
        Get
            Return Me.targetPasswordField
        End Get
        Set
            Me.targetPasswordField = value
        End Set
    End Property
    
    Public Property bTargetPwdSupplied() As Boolean
        Get
            Return Me.bTargetPwdSuppliedField
        End Get
        Set
            Me.bTargetPwdSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property scalabilityServer() As String
        Get
            Return Me.scalabilityServerField
        End Get
        Set
            Me.scalabilityServerField = value
        End Set
    End Property
    
    Public Property bScalabilityServerSupplied() As Boolean
        Get
            Return Me.bScalabilityServerSuppliedField
        End Get
        Set
            Me.bScalabilityServerSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property scalabilityServerUserName() As String
        Get
            Return Me.scalabilityServerUserNameField
        End Get
        Set
            Me.scalabilityServerUserNameField = value
        End Set
    End Property
    
    Public Property bSSUserNameSupplied() As Boolean
        Get
            Return Me.bSSUserNameSuppliedField
        End Get
        Set
            Me.bSSUserNameSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property scalabilityServerPassword() As String
        Get
            Return Me.scalabilityServerPasswordField
        End Get
        Set
            Me.scalabilityServerPasswordField = value
        End Set
    End Property
    
    Public Property bSSPasswordSupplied() As Boolean
        Get
            Return Me.bSSPasswordSuppliedField
        End Get
        Set
            Me.bSSPasswordSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items are written as machineCredentialsArray elements. IsNullable:=false on items means
    ''' Nothing entries are dropped from the output, while a Nothing array is written as a nil
    ''' wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("machineCredentialsArray", IsNullable:=false)>  _
    Public Property arrayOfTargetMachineCredentials() As MachineCredentials()
        Get
            Return Me.arrayOfTargetMachineCredentialsField
        End Get
        Set
            Me.arrayOfTargetMachineCredentialsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A True flag with a Nothing or empty array is accepted here; no check ties the flag to the
    ''' array's contents.
    ''' </summary>
    Public Property bTargetMachCredentialsSupplied() As Boolean
        Get
            Return Me.bTargetMachCredentialsSuppliedField
        End Get
        Set
            Me.bTargetMachCredentialsSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Identifies a package by product and package name, with optional version, platform and language,
''' each paired with a Supplied flag. It matches the first eight members of DeploymentPackageInfo
''' but carries no parameter values.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ScanPackageInfo
    Inherits Object
    
    Private productNameField As String
    
    Private packageNameField As String
    
    Private packageVersionField As String
    
    Private bPackageVersionSuppliedField As Boolean
    
    Private platformField As String
    
    Private bPlatformSuppliedField As Boolean
    
    Private languageField As String
    
    Private bLanguageSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property productName() As String
        Get
            Return Me.productNameField
        End Get
        Set
            Me.productNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageName() As String
        Get
            Return Me.packageNameField
        End Get
        Set
            Me.packageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageVersion() As String
        Get
            Return Me.packageVersionField
        End Get
        Set
            Me.packageVersionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' A version set with this flag left False is still serialized alongside the False flag; the
    ''' two are independent.
    ''' </summary>
    Public Property bPackageVersionSupplied() As Boolean
        Get
            Return Me.bPackageVersionSuppliedField
        End Get
        Set
            Me.bPackageVersionSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property platform() As String
        Get
            Return Me.platformField
        End Get
        Set
            Me.platformField = value
        End Set
    End Property
    
    Public Property bPlatformSupplied() As Boolean
        Get
            Return Me.bPlatformSuppliedField
        End Get
        Set
            Me.bPlatformSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
    
    Public Property bLanguageSupplied() As Boolean
        Get
            Return Me.bLanguageSuppliedField
        End Get
        Set
            Me.bLanguageSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes which machines to scan. Its five target selectors are an explicit machine list, a
''' domain name, a start and end IP address, a named query and a URI. Two Boolean options follow,
''' and every member has a Supplied flag. No rule here makes the selectors exclusive, so several can
''' be filled and flagged at once. For the two option Booleans, value and flag give four
''' combinations, such as bScanStagedPackages True with bScanStagedPackagesSupplied False.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ScanParameters
    Inherits Object
    
    ''' <summary>
    ''' The array is kept by reference, so later edits to the caller's array show up in this object.
    ''' </summary>
    Private arrayOfTargetMachinesField() As String
    
    Private bTargetMachinesSuppliedField As Boolean
    
    Private domainNameField As String
    
    Private bDomainNameSuppliedField As Boolean
    
    ''' <summary>
    ''' The start and end addresses are independent strings. Nothing here parses them, checks their
    ''' format or requires the start to come before the end.
    ''' </summary>
    Private startIPAddressField As String
    
    Private bStartIPAddressSuppliedField As Boolean
    
    Private endIPAddressField As String
    
    Private bEndIPAddressSuppliedField As Boolean
    
    Private queryNameField As String
    
    Private bQueryNameSuppliedField As Boolean
    
    Private uRIField As String
    
    Private bURISuppliedField As Boolean
    
    ''' <summary>
    ''' A Boolean option rather than a string, yet still given its own Supplied flag, so its default
    ''' False can be told apart from an explicit False only through that flag.
    ''' </summary>
    Private bDeploymentPackageFromSSField As Boolean
    
    Private bDeploymentPackageFromSSSuppliedField As Boolean
    
    Private bScanStagedPackagesField As Boolean
    
    Private bScanStagedPackagesSuppliedField As Boolean
    
    ''' <summary>
    ''' Each machine name is written as a stringElements item inside the arrayOfTargetMachines
    ''' wrapper, and a Nothing array is written as a nil wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("stringElements")>  _
    Public Property arrayOfTargetMachines() As String()
        Get
            Return Me.arrayOfTargetMachinesField
        End Get
        Set
            Me.arrayOfTargetMachinesField = value
        End Set
    End Property
    
    Public Property bTargetMachinesSupplied() As Boolean
        Get
            Return Me.bTargetMachinesSuppliedField
        End Get
        Set
            Me.bTargetMachinesSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property domainName() As String
        Get
            Return Me.domainNameField
        End Get
        Set
            Me.domainNameField = value
        End Set
    End Property
    
    Public Property bDomainNameSupplied() As Boolean
        Get
            Return Me.bDomainNameSuppliedField
        End Get
        Set
            Me.bDomainNameSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property startIPAddress() As String
        Get
            Return Me.startIPAddressField
        End Get
        Set
            Me.startIPAddressField = value
        End Set
    End Property
    
    Public Property bStartIPAddressSupplied() As Boolean
        Get
            Return Me.bStartIPAddressSuppliedField
        End Get
        Set
            Me.bStartIPAddressSuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property endIPAddress() As String
        Get
            Return Me.endIPAddressField
        End Get
        Set
            Me.endIPAddressField = value
        End Set
    End Property
    
    Public Property bEndIPAddressSupplied() As Boolean
        Get
            Return Me.bEndIPAddressSuppliedField
        End Get
        Set
            Me.bEndIPAddressSuppliedField = value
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
    
    Public Property bQueryNameSupplied() As Boolean
        Get
            Return Me.bQueryNameSuppliedField
        End Get
        Set
            Me.bQueryNameSuppliedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named URI after the property, while the field is uRIField.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property URI() As String
        Get
            Return Me.uRIField
        End Get
        Set
            Me.uRIField = value
        End Set
    End Property
    
    Public Property bURISupplied() As Boolean
        Get
            Return Me.bURISuppliedField
        End Get
        Set
            Me.bURISuppliedField = value
        End Set
    End Property
    
    Public Property bDeploymentPackageFromSS() As Boolean
        Get
            Return Me.bDeploymentPackageFromSSField
        End Get
        Set
            Me.bDeploymentPackageFromSSField = value
        End Set
    End Property
    
    Public Property bDeploymentPackageFromSSSupplied() As Boolean
        Get
            Return Me.bDeploymentPackageFromSSSuppliedField
        End Get
        Set
            Me.bDeploymentPackageFromSSSuppliedField = value
        End Set
    End Property
    
    Public Property bScanStagedPackages() As Boolean
        Get
            Return Me.bScanStagedPackagesField
        End Get
        Set
            Me.bScanStagedPackagesField = value
        End Set
    End Property
    
    Public Property bScanStagedPackagesSupplied() As Boolean
        Get
            Return Me.bScanStagedPackagesSuppliedField
        End Get
        Set
            Me.bScanStagedPackagesSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes one package parameter: its name, an Integer type code, a value, a description and a
''' formatValidation string. All of these are stored verbatim. Nothing in this class interprets
''' paramType or applies formatValidation to paramValue.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class ParameterInfo
    Inherits Object
    
    Private paramNameField As String
    
    ''' <summary>
    ''' Being an Integer, the type code is always serialized and defaults to 0 on a new instance.
    ''' </summary>
    Private paramTypeField As Integer
    
    Private paramValueField As String
    
    Private paramDescriptionField As String
    
    ''' <summary>
    ''' Kept only as text; no matching against paramValue happens in this class.
    ''' </summary>
    Private formatValidationField As String
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property paramName() As String
        Get
            Return Me.paramNameField
        End Get
        Set
            Me.paramNameField = value
        End Set
    End Property
    
    Public Property paramType() As Integer
        Get
            Return Me.paramTypeField
        End Get
        Set
            Me.paramTypeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property paramValue() As String
        Get
            Return Me.paramValueField
        End Get
        Set
            Me.paramValueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property paramDescription() As String
        Get
            Return Me.paramDescriptionField
        End Get
        Set
            Me.paramDescriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property formatValidation() As String
        Get
            Return Me.formatValidationField
        End Get
        Set
            Me.formatValidationField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries the descriptive properties of one deployment package: identity, display names, an
''' extended version, a sort order, platform, language, description, a Windows and a Unix command,
''' an operating system type, two product codes and a ParameterInfo array. That makes sixteen
''' members, one for each flag in DeploymentPackagePropertiesRequired.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DeploymentPackageProperties
    Inherits Object
    
    Private productNameField As String
    
    Private packageNameField As String
    
    Private packageVersionField As String
    
    Private productDisplayNameField As String
    
    Private packageDisplayNameField As String
    
    Private packageVersionExtendedField As String
    
    ''' <summary>
    ''' An Integer that defaults to 0 and is always written. This class stores the number but does
    ''' no sorting with it.
    ''' </summary>
    Private displaySortOrderField As Integer
    
    Private platformField As String
    
    Private languageField As String
    
    Private descriptionField As String
    
    ''' <summary>
    ''' The Windows and Unix commands sit side by side. Nothing here uses operatingSystemType to
    ''' choose between them, and either or both may be Nothing.
    ''' </summary>
    Private windowsCommandField As String
    
    Private unixCommandField As String
    
    Private operatingSystemTypeField As String
    
    ''' <summary>
    ''' The two product codes are plain nillable strings, with no format checking in this class.
    ''' </summary>
    Private mSIProductCodeField As String
    
    Private pIFProductCodeField As String
    
    ''' <summary>
    ''' Holds the caller's ParameterInfo array reference.
    ''' </summary>
    Private arrayOfParamInfoField() As ParameterInfo
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property productName() As String
        Get
            Return Me.productNameField
        End Get
        Set
            Me.productNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageName() As String
        Get
            Return Me.packageNameField
        End Get
        Set
            Me.packageNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageVersion() As String
        Get
            Return Me.packageVersionField
        End Get
        Set
            Me.packageVersionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property productDisplayName() As String
        Get
            Return Me.productDisplayNameField
        End Get
        Set
            Me.productDisplayNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageDisplayName() As String
        Get
            Return Me.packageDisplayNameField
        End Get
        Set
            Me.packageDisplayNameField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property packageVersionExtended() As String
        Get
            Return Me.packageVersionExtendedField
        End Get
        Set
            Me.packageVersionExtendedField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always serialized, because Integer cannot be Nothing, so an unset sort order is sent as 0.
    ''' </summary>
    Public Property displaySortOrder() As Integer
        Get
            Return Me.displaySortOrderField
        End Get
        Set
            Me.displaySortOrderField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property platform() As String
        Get
            Return Me.platformField
        End Get
        Set
            Me.platformField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property language() As String
        Get
            Return Me.languageField
        End Get
        Set
            Me.languageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property description() As String
        Get
            Return Me.descriptionField
        End Get
        Set
            Me.descriptionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property windowsCommand() As String
        Get
            Return Me.windowsCommandField
        End Get
        Set
            Me.windowsCommandField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property unixCommand() As String
        Get
            Return Me.unixCommandField
        End Get
        Set
            Me.unixCommandField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property operatingSystemType() As String
        Get
            Return Me.operatingSystemTypeField
        End Get
        Set
            Me.operatingSystemTypeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element names come from the properties: MSIProductCode and PIFProductCode, in upper
    ''' case, not the lower-cased field names.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property MSIProductCode() As String
        Get
            Return Me.mSIProductCodeField
        End Get
        Set
            Me.mSIProductCodeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property PIFProductCode() As String
        Get
            Return Me.pIFProductCodeField
        End Get
        Set
            Me.pIFProductCodeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are written as parameterInfoArray elements inside the arrayOfParamInfo wrapper.
    ''' Nothing entries are skipped because items have IsNullable:=false, and a Nothing array
    ''' becomes a nil wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true),  _
     System.Xml.Serialization.XmlArrayItemAttribute("parameterInfoArray", IsNullable:=false)>  _
    Public Property arrayOfParamInfo() As ParameterInfo()
        Get
            Return Me.arrayOfParamInfoField
        End Get
        Set
            Me.arrayOfParamInfoField = value
        End Set
    End Property
End Class

''' <summary>
''' Sixteen Boolean flags, one per member of DeploymentPackageProperties, matched by name.
''' bPackageVersionExtRequired pairs with packageVersionExtended and bParameterInfoRequired with
''' arrayOfParamInfo. All default to False, and each setter affects only its own flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class DeploymentPackagePropertiesRequired
    Inherits Object
    
    Private bProductNameRequiredField As Boolean
    
    Private bPackageNameRequiredField As Boolean
    
    Private bPackageVersionRequiredField As Boolean
    
    Private bProductDisplayNameRequiredField As Boolean
    
    Private bPackageDisplayNameRequiredField As Boolean
    
    ''' <summary>
    ''' The shortened Ext in this name is the only mismatch with the packageVersionExtended member
    ''' it pairs with.
    ''' </summary>
    Private bPackageVersionExtRequiredField As Boolean
    
    Private bDisplaySortOrderRequiredField As Boolean
    
    Private bPlatformRequiredField As Boolean
    
    Private bLanguageRequiredField As Boolean
    
    Private bDescriptionRequiredField As Boolean
    
    Private bWindowsCommandRequiredField As Boolean
    
    Private bUnixCommandRequiredField As Boolean
    
    Private bOperatingSystemTypeRequiredField As Boolean
    
    Private bMSIProductCodeRequiredField As Boolean
    
    Private bPIFProductCodeRequiredField As Boolean
    
    ''' <summary>
    ''' Pairs with the whole arrayOfParamInfo array, not with individual ParameterInfo entries.
    ''' </summary>
    Private bParameterInfoRequiredField As Boolean
    
    Public Property bProductNameRequired() As Boolean
        Get
            Return Me.bProductNameRequiredField
        End Get
        Set
            Me.bProductNameRequiredField = value
        End Set
    End Property
    
    Public Property bPackageNameRequired() As Boolean
        Get
            Return Me.bPackageNameRequiredField
        End Get
        Set
            Me.bPackageNameRequiredField = value
        End Set
    End Property
    
    Public Property bPackageVersionRequired() As Boolean
        Get
            Return Me.bPackageVersionRequiredField
        End Get
        Set
            Me.bPackageVersionRequiredField = value
        End Set
    End Property
    
    Public Property bProductDisplayNameRequired() As Boolean
        Get
            Return Me.bProductDisplayNameRequiredField
        End Get
        Set
            Me.bProductDisplayNameRequiredField = value
        End Set
    End Property
    
    Public Property bPackageDisplayNameRequired() As Boolean
        Get
            Return Me.bPackageDisplayNameRequiredField
        End Get
        Set
            Me.bPackageDisplayNameRequiredField = value
        End Set
    End Property
    
    Public Property bPackageVersionExtRequired() As Boolean
        Get
            Return Me.bPackageVersionExtRequiredField
        End Get
        Set
            Me.bPackageVersionExtRequiredField = value
        End Set
    End Property
    
    Public Property bDisplaySortOrderRequired() As Boolean
        Get
            Return Me.bDisplaySortOrderRequiredField
        End Get
        Set
            Me.bDisplaySortOrderRequiredField = value
        End Set
    End Property
    
    Public Property bPlatformRequired() As Boolean
        Get
            Return Me.bPlatformRequiredField
        End Get
        Set
            Me.bPlatformRequiredField = value
        End Set
    End Property
    
    Public Property bLanguageRequired() As Boolean
        Get
            Return Me.bLanguageRequiredField
        End Get
        Set
            Me.bLanguageRequiredField = value
        End Set
    End Property
    
    Public Property bDescriptionRequired() As Boolean
        Get
            Return Me.bDescriptionRequiredField
        End Get
        Set
            Me.bDescriptionRequiredField = value
        End Set
    End Property
    
    Public Property bWindowsCommandRequired() As Boolean
        Get
            Return Me.bWindowsCommandRequiredField
        End Get
        Set
            Me.bWindowsCommandRequiredField = value
        End Set
    End Property
    
    Public Property bUnixCommandRequired() As Boolean
        Get
            Return Me.bUnixCommandRequiredField
        End Get
        Set
            Me.bUnixCommandRequiredField = value
        End Set
    End Property
    
    Public Property bOperatingSystemTypeRequired() As Boolean
        Get
            Return Me.bOperatingSystemTypeRequiredField
        End Get
        Set
            Me.bOperatingSystemTypeRequiredField = value
        End Set
    End Property
    
    Public Property bMSIProductCodeRequired() As Boolean
        Get
            Return Me.bMSIProductCodeRequiredField
        End Get
        Set
            Me.bMSIProductCodeRequiredField = value
        End Set
    End Property
    
    Public Property bPIFProductCodeRequired() As Boolean
        Get
            Return Me.bPIFProductCodeRequiredField
        End Get
        Set
            Me.bPIFProductCodeRequiredField = value
        End Set
    End Property
    
    Public Property bParameterInfoRequired() As Boolean
        Get
            Return Me.bParameterInfoRequiredField
        End Get
        Set
            Me.bParameterInfoRequiredField = value
        End Set
    End Property
End Class

''' <summary>
''' Carries a group's settings as seven value/flag pairs: label, evaluation frequency, last
''' evaluation time, query UUID, description, engine name and inherit-permissions. Here the flags
''' use a Supplied suffix without the b prefix found in the other classes. As elsewhere, assigning a
''' value leaves its flag unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SetUnitGroupProperties2
    Inherits Object
    
    Private groupLabelField As String
    
    Private groupLabelSuppliedField As Boolean
    
    ''' <summary>
    ''' A Long, that is a 64-bit integer, always serialized and 0 by default.
    ''' evaluationFrequencySupplied is the only way this class can mark it as absent.
    ''' </summary>
    Private evaluationFrequencyField As Long
    
    Private evaluationFrequencySuppliedField As Boolean
    
    ''' <summary>
    ''' DateTime is a value type, so this field holds DateTime.MinValue on a new instance and can
    ''' never be Nothing. Only lastEvaluationDateTimeSupplied distinguishes "not given" from that
    ''' value.
    ''' </summary>
    Private lastEvaluationDateTimeField As DateTime
    
    Private lastEvaluationDateTimeSuppliedField As Boolean
    
    ''' <summary>
    ''' The UUID is kept as a String, with no parsing or format check, so any text is accepted.
    ''' </summary>
    Private queryUUIDField As String
    
    Private queryUUIDSuppliedField As Boolean
    
    Private groupDescriptionField As String
    
    Private groupDescriptionSuppliedField As Boolean
    
    Private engineNameField As String
    
    Private engineNameSuppliedField As Boolean
    
    ''' <summary>
    ''' A Long like evaluationFrequency; whatever number is stored is passed through unchanged.
    ''' </summary>
    Private inheritPermissionsField As Long
    
    Private inheritPermissionsSuppliedField As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property groupLabel() As String
        Get
            Return Me.groupLabelField
        End Get
        Set
            Me.groupLabelField = value
        End Set
    End Property
    
    Public Property groupLabelSupplied() As Boolean
        Get
            Return Me.groupLabelSuppliedField
        End Get
        Set
            Me.groupLabelSuppliedField = value
        End Set
    End Property
    
    Public Property evaluationFrequency() As Long
        Get
            Return Me.evaluationFrequencyField
        End Get
        Set
            Me.evaluationFrequencyField = value
        End Set
    End Property
    
    Public Property evaluationFrequencySupplied() As Boolean
        Get
            Return Me.evaluationFrequencySuppliedField
        End Get
        Set
            Me.evaluationFrequencySuppliedField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property lastEvaluationDateTime() As DateTime
        Get
            Return Me.lastEvaluationDateTimeField
        End Get
        Set
            Me.lastEvaluationDateTimeField = value
        End Set
    End Property
    
    Public Property lastEvaluationDateTimeSupplied() As Boolean
        Get
            Return Me.lastEvaluationDateTimeSuppliedField
        End Get
        Set
            Me.lastEvaluationDateTimeSuppliedField = value
        End Set
    End Property
    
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
    
    Public Property inheritPermissions() As Long
        Get
            Return Me.inheritPermissionsField
        End Get
        Set
            Me.inheritPermissionsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' As with the other six pairs, this flag is independent of inheritPermissions, so a nonzero
    ''' value with the flag False is still serialized as given.
    ''' </summary>
    Public Property inheritPermissionsSupplied() As Boolean
        Get
            Return Me.inheritPermissionsSuppliedField
        End Get
        Set
            Me.inheritPermissionsSuppliedField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs one security profile, named by a UUID string, with a SecurityObjectPermissions value. A
''' collection of these objects can cover several profiles, one entry per profile. Neither member
''' has a Supplied flag, and nothing here checks that UUIDs are unique across entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Class SecurityObjectPermissionsForAllSecurityProfiles
    Inherits Object
    
    Private securityProfileUUIDField As String
    
    ''' <summary>
    ''' Stores whatever SecurityObjectPermissions the caller assigns and returns it unchanged
    ''' through the property.
    ''' </summary>
    Private securityObjectPermissionsField As SecurityObjectPermissions
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityProfileUUID() As String
        Get
            Return Me.securityProfileUUIDField
        End Get
        Set
            Me.securityProfileUUIDField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
    Public Property securityObjectPermissions() As SecurityObjectPermissions
        Get
            Return Me.securityObjectPermissionsField
        End Get
        Set
            Me.securityObjectPermissionsField = value
        End Set
    End Property
End Class
