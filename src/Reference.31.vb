' Declares the handler signatures for completion notifications, with one public delegate type for
' each named call. The calls are named for security areas and profiles, queries, software jobs and
' packages, domains, OS images, manager settings and distribution containers. Every delegate is a
' Sub that takes the raising object as Object and a second argument whose type name repeats the
' delegate's stem, with EventArgs in place of EventHandler, so the compiler pairs each
' notification with exactly one argument type. The declarations hold no state and call nothing;
' they run only when code elsewhere raises an event of one of these types. The Option settings
' apply to this file alone: with Explicit on every variable must be declared, and with Strict off
' implicit narrowing and late-bound calls compile here but fail only at run time.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Every declaration below carries this GeneratedCode attribute, which records the producing tool
''' for code analysis and similar tools and has no effect on how the delegate is invoked. The
''' delegates sit at namespace level rather than inside a class, so each name must be unique in the
''' project's namespace and is reachable from any code that imports it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityObjectsSecurityAreaLinkagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityObjectsSecurityAreaLinkagesCompletedEventArgs)

''' <summary>
''' Because sender is typed Object, a handler that needs the raising object's members must cast it
''' first, for example with DirectCast or TryCast. Under this file's Strict off setting a direct
''' member call on sender would also compile for handlers written here, and a misspelled member
''' would then fail only at run time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityClassesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityClassesCompletedEventArgs)

''' <summary>
''' Distinct delegate types never convert into one another, even when their signatures match. An
''' instance of this type cannot be stored in a variable of the next type, so a method meant to
''' serve both must be bound separately with AddressOf to each.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityClassPermissionsForAllSecurityProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityClassPermissionsForAllSecurityProfilesCompletedEventArgs)

''' <summary>
''' Example: Sub OnDone(ByVal s As Object, ByVal a As Object) binds with AddressOf both to this
''' delegate and to the one above, because GetSecurityClassPermissionsCompletedEventArgs and
''' GetSecurityClassPermissionsForAllSecurityProfilesCompletedEventArgs each widen to Object. Inside
''' OnDone, a must be cast back to its argument class before its members can be used.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityClassPermissionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityClassPermissionsCompletedEventArgs)

''' <summary>
''' A Sub delegate returns no value. When several handlers are combined on one event they run in the
''' order they were added, and an exception thrown by one keeps the later ones from running.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityAreaConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityAreaConfigurationCompletedEventArgs)

''' <summary>
''' The ByName form has its own argument type, separate from
''' GetSecurityAreaConfigurationCompletedEventArgs. Moving a caller from one lookup to the other
''' means changing both the delegate a handler is attached through and the type its second parameter
''' expects.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityAreaConfigurationByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityAreaConfigurationByNameCompletedEventArgs)

''' <summary>
''' Plural and singular forms, GetSecurityProfiles here and GetSecurityProfile next, are unrelated
''' delegate types, so each event declaration and AddHandler call must name its own type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityProfilesCompletedEventArgs)

''' <summary>
''' Delegates are immutable, so combining handlers produces a new instance rather than changing the
''' existing one. Code that keeps its own field of one of these types must store the result of
''' [Delegate].Combine, or it keeps the old handler list.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityProfileCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityProfileCompletedEventArgs)

''' <summary>
''' RemoveHandler detaches only a delegate equal to one that was added, meaning the same method on
''' the same target object. A lambda written out again at removal is a different method, so it must
''' be kept in a variable from the AddHandler call in order to be removed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityProfileByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityProfileByNameCompletedEventArgs)

''' <summary>
''' A delegate bound to an instance method holds a reference to that object, so a handler left
''' attached keeps its owner reachable for as long as the event source holds the delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityAreasCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityAreasCompletedEventArgs)

''' <summary>
''' Nothing in the signature rules out e being Nothing. A handler that reads members of e without a
''' check throws NullReferenceException if a raiser passes Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityAreaCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityAreaCompletedEventArgs)

''' <summary>
''' RaiseEvent on an event of one of these types does nothing when no handler is attached, whereas
''' calling Invoke on a delegate variable that holds Nothing throws NullReferenceException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityAreaByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityAreaByNameCompletedEventArgs)

''' <summary>
''' Besides Invoke, each delegate type gets BeginInvoke and EndInvoke from the runtime on the .NET
''' Framework. EndInvoke rethrows any exception the handler raised, so a call started with
''' BeginInvoke must be ended for a failure to be seen.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetServiceDeskTemplatesCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceDeskTemplatesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetServiceDeskRequestURLForContainerCompletedEventHandler(ByVal sender As Object, ByVal e As GetServiceDeskRequestURLForContainerCompletedEventArgs)

''' <summary>
''' The spellings differ within this permissions group:
''' GetSecurityGroupPermissionsForAllSecurityProfiles uses Group, while GetSecurityGroupsPermissions
''' further down uses Groups. Each name must be written exactly as declared, or it refers to a
''' different type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityObjectPermissionsForAllSecurityProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityObjectPermissionsForAllSecurityProfilesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityGroupPermissionsForAllSecurityProfilesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityGroupPermissionsForAllSecurityProfilesCompletedEventArgs)

''' <summary>
''' The object-permission notification and its String variant below are separate types with separate
''' argument classes. A handler typed for GetSecurityObjectPermissionsCompletedEventArgs is attached
''' to the String variant only by binding it again through that variant's delegate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityObjectPermissionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityObjectPermissionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityObjectPermissionsStringCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityObjectPermissionsStringCompletedEventArgs)

''' <summary>
''' VB names are case-insensitive, so GetSecurityObjectOwnershipCompletedEventHandler in any casing
''' refers to this type, and no second type that differs only in case may be declared in the same
''' namespace.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityObjectOwnerShipCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityObjectOwnerShipCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSecurityGroupsPermissionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSecurityGroupsPermissionsCompletedEventArgs)

''' <summary>
''' The query group declares four types: GetQueries, GetQueries2, GetQuery and GetQuery2. A numbered
''' form is its own type, so adding another numbered call needs a new delegate paired with its own
''' argument class in the same way.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetQueriesCompletedEventHandler(ByVal sender As Object, ByVal e As GetQueriesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetQueries2CompletedEventHandler(ByVal sender As Object, ByVal e As GetQueries2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetQueryCompletedEventHandler(ByVal sender As Object, ByVal e As GetQueryCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetQuery2CompletedEventHandler(ByVal sender As Object, ByVal e As GetQuery2CompletedEventArgs)

''' <summary>
''' GetQueryFolderId, GetQueryFolders and GetQueryResults each pass a different argument class. A
''' shared handler must therefore take Object for e and test the actual type, for example with
''' TypeOf, before casting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetQueryFolderIdCompletedEventHandler(ByVal sender As Object, ByVal e As GetQueryFolderIdCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetQueryFoldersCompletedEventHandler(ByVal sender As Object, ByVal e As GetQueryFoldersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetQueryResultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetQueryResultsCompletedEventArgs)

''' <summary>
''' Here the unsuffixed parent-container form is declared after the 2 form and before the 3 form.
''' Namespace-level declaration order has no meaning, so types are found by name, not by position.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetParentSoftwareJobContainers2CompletedEventHandler(ByVal sender As Object, ByVal e As GetParentSoftwareJobContainers2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetParentSoftwareJobContainersCompletedEventHandler(ByVal sender As Object, ByVal e As GetParentSoftwareJobContainersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetParentSoftwareJobContainers3CompletedEventHandler(ByVal sender As Object, ByVal e As GetParentSoftwareJobContainers3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetParentSoftwarePackageProcedureGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetParentSoftwarePackageProcedureGroupsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetParentSoftwarePackageGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetParentSoftwarePackageGroupsCompletedEventArgs)

''' <summary>
''' The output-file pair follows the same pairing rule:
''' GetSoftwareJobOutputFile2CompletedEventHandler accepts only
''' GetSoftwareJobOutputFile2CompletedEventArgs for e, and none of its instances can stand in for
''' the unsuffixed delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobOutputFileCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobOutputFileCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobOutputFile2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobOutputFile2CompletedEventArgs)

''' <summary>
''' The software-job lookups declare six types, three plural and three singular, numbered none, 2
''' and 3. Switching a caller from GetSoftwareJob to GetSoftwareJob3 changes the delegate type its
''' handlers are declared against.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobs2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobs2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobs3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobs3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJob2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJob2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJob3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJob3CompletedEventArgs)

''' <summary>
''' The recursive container listings repeat the none, 2 and 3 numbering of the plain container
''' listings below, but neither set shares a type with the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainersRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainersRecursiveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainersRecursive2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainersRecursive2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainersRecursive3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainersRecursive3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainersCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainers2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainers2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainers3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainers3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainer2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainer2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainer3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainer3CompletedEventArgs)

''' <summary>
''' The container job listings come in three numbered forms, while the unit job listings that follow
''' come in two, GetSoftwareJobUnitSoftwareJobs and GetSoftwareJobUnitSoftwareJobs2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainerSoftwareJobsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainerSoftwareJobsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainerSoftwareJobs2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainerSoftwareJobs2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobContainerSoftwareJobs3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobContainerSoftwareJobs3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobUnitSoftwareJobsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobUnitSoftwareJobsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwareJobUnitSoftwareJobs2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwareJobUnitSoftwareJobs2CompletedEventArgs)

''' <summary>
''' GetSDFileCopyOperationStatus and GetScalabilityServers are standalone signatures with no
''' numbered siblings among these declarations.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSDFileCopyOperationStatusCompletedEventHandler(ByVal sender As Object, ByVal e As GetSDFileCopyOperationStatusCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetScalabilityServersCompletedEventHandler(ByVal sender As Object, ByVal e As GetScalabilityServersCompletedEventArgs)

''' <summary>
''' The recursive and plain procedure-group listings are separate delegate types, even though both
''' are named for procedure groups.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupsRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupsRecursiveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupProcedureListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupProcedureListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupProcedureList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupProcedureList2CompletedEventArgs)

''' <summary>
''' The procedure-group procedure listings run from the unsuffixed form through 4, four types in
''' all, each tied to its own argument class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureGroupCompletedEventArgs)

''' <summary>
''' The single-procedure notification has five types: 2, 3, 4, 5 and the unsuffixed form declared
''' last. A handler kept across a change of numbered call must be re-declared against the new
''' delegate type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedure2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedure2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedure3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedure3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedure4CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedure4CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedure5CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedure5CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureList2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureList2CompletedEventArgs)

''' <summary>
''' The dependencies notification stands alone. Its argument class is
''' GetSoftwarePackageProcedureDependenciesCompletedEventArgs, not one of the procedure or
''' procedure-list argument classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageProcedureDependenciesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageProcedureDependenciesCompletedEventArgs)

''' <summary>
''' The single-package notification has three types, 2, 3 and unsuffixed, declared in that order, as
''' the procedure family above is also declared with the unsuffixed form last.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackage2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackage2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackage3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackage3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageGroupCompletedEventArgs)

''' <summary>
''' The package-group listings pair plain and recursive forms, each with a 2 variant, so four
''' distinct delegate types cover them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageGroupSoftwarePackages2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageGroupSoftwarePackages2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageGroupSoftwarePackagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageGroupSoftwarePackagesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageGroupSoftwarePackagesRecursive2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageGroupSoftwarePackagesRecursive2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageGroupSoftwarePackagesRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageGroupSoftwarePackagesRecursiveCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageGroupsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageGroupsRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageGroupsRecursiveCompletedEventArgs)

''' <summary>
''' The installation list and the two installations forms pass three different argument classes,
''' even though their names differ by little more than a suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageInstallationListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageInstallationListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageInstallations2CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageInstallations2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageInstallationsCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageInstallationsCompletedEventArgs)

''' <summary>
''' The package-list notification declares a 3 form and an unsuffixed form. Each is bound only to an
''' event declared with that exact type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageList3CompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageList3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetSoftwarePackageListCompletedEventHandler(ByVal sender As Object, ByVal e As GetSoftwarePackageListCompletedEventArgs)

''' <summary>
''' The domain notifications cover a domain, a domain group and the group's two membership listings.
''' Each passes its own argument class to handlers.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDomainCompletedEventHandler(ByVal sender As Object, ByVal e As GetDomainCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDomainGroupCompletedEventHandler(ByVal sender As Object, ByVal e As GetDomainGroupCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDomainGroupDomainGroupMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetDomainGroupDomainGroupMembersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDomainGroupDomainMembersCompletedEventHandler(ByVal sender As Object, ByVal e As GetDomainGroupDomainMembersCompletedEventArgs)

''' <summary>
''' GetEditableVolumeFileExtensions and GetOSTypesXML have single signatures. A handler for either
''' takes its matching argument class, or Object, as its second parameter.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetEditableVolumeFileExtensionsCompletedEventHandler(ByVal sender As Object, ByVal e As GetEditableVolumeFileExtensionsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSTypesXMLCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSTypesXMLCompletedEventArgs)

''' <summary>
''' The installation-request and installation-parameters notifications each have a ByName twin. That
''' gives four types, and a handler written for the id form is not implicitly one of the ByName
''' type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSInstallationRequestCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSInstallationRequestCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSInstallationRequestByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSInstallationRequestByNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSInstallationParametersCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSInstallationParametersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSInstallationParametersByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSInstallationParametersByNameCompletedEventArgs)

''' <summary>
''' The image listings, image parameters and deployed boot servers use four argument classes in all,
''' with GetOSImages and GetOSImages2 separated by their suffix.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSImagesCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSImagesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSImages2CompletedEventHandler(ByVal sender As Object, ByVal e As GetOSImages2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSImageParametersCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSImageParametersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSImageDeployedBootServersCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSImageDeployedBootServersCompletedEventArgs)

''' <summary>
''' The OSIM target notifications include the plain, 2, list, single and ByName forms, followed by
''' the parameter-default pair with its own ByName twin.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSIMTargetsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSIMTargetsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSIMTargets2CompletedEventHandler(ByVal sender As Object, ByVal e As GetOSIMTargets2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSIMTargetListCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSIMTargetListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSIMTargetCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSIMTargetCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSIMTargetByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSIMTargetByNameCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSIMParameterDefaultsCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSIMParameterDefaultsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetOSIMParameterDefaultsByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetOSIMParameterDefaultsByNameCompletedEventArgs)

''' <summary>
''' GetManagerDateTime2 is declared before GetManagerDateTime, with no effect on either type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetManagerPropertiesCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagerPropertiesCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetManagerDateTime2CompletedEventHandler(ByVal sender As Object, ByVal e As GetManagerDateTime2CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetManagerDateTimeCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagerDateTimeCompletedEventArgs)

''' <summary>
''' The configuration-parameter Value and Int notifications carry different argument classes. A
''' handler written for one cannot read the other's arguments without a cast, which compiles only
''' where the classes are related.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetManagerConfigurationParameterValueCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagerConfigurationParameterValueCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetManagerConfigurationParameterIntCompletedEventHandler(ByVal sender As Object, ByVal e As GetManagerConfigurationParameterIntCompletedEventArgs)

''' <summary>
''' The locale notification stands alone. The installed-components notifications that follow are
''' declared as unsuffixed, 3 and then 2.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetLocaleCompletedEventHandler(ByVal sender As Object, ByVal e As GetLocaleCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetInstalledComponentsCompletedEventHandler(ByVal sender As Object, ByVal e As GetInstalledComponentsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetInstalledComponents3CompletedEventHandler(ByVal sender As Object, ByVal e As GetInstalledComponents3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetInstalledComponents2CompletedEventHandler(ByVal sender As Object, ByVal e As GetInstalledComponents2CompletedEventArgs)

''' <summary>
''' The installation-request list and its ByName form are two types. Code choosing between the two
''' calls at run time needs a handler for each or one taking Object for e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetInstallationRequestListCompletedEventHandler(ByVal sender As Object, ByVal e As GetInstallationRequestListCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetInstallationRequestListByNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetInstallationRequestListByNameCompletedEventArgs)

''' <summary>
''' HardWareModelList keeps its mixed casing, though casing does not matter to the compiler, as with
''' the ownership delegate above.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetImageFlagDescriptionCompletedEventHandler(ByVal sender As Object, ByVal e As GetImageFlagDescriptionCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetHardWareModelListCompletedEventHandler(ByVal sender As Object, ByVal e As GetHardWareModelListCompletedEventArgs)

''' <summary>
''' The distribution-container notifications cover a single container, its domains, single orders in
''' unsuffixed and 3 forms, order listings in unsuffixed and 3 forms, and the container listing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributionContainerCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDistributionContainerDistributionDomainsCompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributionContainerDistributionDomainsCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDistributionContainerOrderCompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributionContainerOrderCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDistributionContainerOrders3CompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributionContainerOrders3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDistributionContainerOrdersCompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributionContainerOrdersCompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDistributionContainerOrder3CompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributionContainerOrder3CompletedEventArgs)

<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDistributionContainersCompletedEventHandler(ByVal sender As Object, ByVal e As GetDistributionContainersCompletedEventArgs)

''' <summary>
''' The last signature, GetDeploymentPackagesOnScalabilityServer, follows the same rule as every
''' other here: a Sub taking Object and its one matching argument class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.3038")>
Public Delegate Sub GetDeploymentPackagesOnScalabilityServerCompletedEventHandler(ByVal sender As Object, ByVal e As GetDeploymentPackagesOnScalabilityServerCompletedEventArgs)
