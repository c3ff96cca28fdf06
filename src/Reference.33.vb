Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' A field never assigned holds 0, which is LOCALLY, so it goes on the wire as LOCALLY and not
''' as N0-PREFERENCE (value 2). LOCALLY and REPLICATE have no XmlEnum attribute, so the member
''' name itself is the wire text, and renaming either one changes what is sent and what is
''' accepted.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum ObjectPreference
    
    ''' <summary>
    ''' Value 0, and first in declaration order. Any ObjectPreference field that is never assigned
    ''' is sent as this member. Moving it below REPLICATE would make those unset fields go out as
    ''' REPLICATE with no other code changing.
    ''' </summary>
    LOCALLY
    
    ''' <summary>
    ''' Value 1. Reading matches the member name exactly, so only "REPLICATE" maps here. "Replicate"
    ''' or "replicate" in a response fails to read.
    ''' </summary>
    REPLICATE
    
    ''' <summary>
    ''' The wire text comes from this attribute, not from the member name. Renaming the member
    ''' leaves the XML unchanged. Incoming text must equal the attribute string exactly, case
    ''' included, or reading fails.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("N0-PREFERENCE")>  _
    N0PREFERENCE
End Enum

''' <summary>
''' This is the completion callback signature for the asynchronous asset script job list call. e
''' is typed for this call only.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenAssetScriptJobListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenAssetScriptJobListCompletedEventArgs)

''' <summary>
''' Handler type whose second parameter is fixed to
''' OpenDistributionContainerDistributionDomainListCompletedEventArgs. A method attached with
''' AddressOf must take that class for e. Under VB relaxed delegate conversion it may instead take a
''' wider type such as Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenDistributionContainerDistributionDomainListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenDistributionContainerDistributionDomainListCompletedEventArgs)

''' <summary>
''' The name differs from the previous handler by one word, but the args type here is a separate
''' class. A method written for the DistributionDomainList handler does not fit this one unless its
''' e parameter is widened to Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenDistributionContainerListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenDistributionContainerListCompletedEventArgs)

''' <summary>
''' Each AddHandler with this type adds one entry to the invocation list. Attaching the same method
''' twice makes it run twice per completion, and one RemoveHandler takes out only one of the two
''' entries.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenDistributionContainerOrderListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenDistributionContainerOrderListCompletedEventArgs)

''' <summary>
''' sender is typed Object, so a handler needs DirectCast or TryCast to reach the object that raised
''' the event. Nothing in this signature fixes that object's type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenDomainGroupDomainGroupMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenDomainGroupDomainGroupMembersListCompletedEventArgs)

''' <summary>
''' With several methods attached, the delegate runs them in attachment order. If one throws, the
''' exception leaves the invocation and the methods after it do not run for that completion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenDomainGroupDomainMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenDomainGroupDomainMembersListCompletedEventArgs)

''' <summary>
''' In .NET, delegate types with identical signatures are still distinct types. An instance of this
''' handler cannot be assigned to a variable of another handler type, though the same method can be
''' wrapped in each one with AddressOf.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenOSIMTargetListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenOSIMTargetListCompletedEventArgs)

''' <summary>
''' e is typed OpenOSImageListCompletedEventArgs for this call only. A single method that handles
''' several list completions has to declare e as Object and test its runtime type with TypeOf.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenOSImageListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenOSImageListCompletedEventArgs)

''' <summary>
''' The numbered variants 2 and 3 each have their own args type, separate from the unnumbered
''' call. A handler written for one of them is declared against that call's args type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenParentSoftwareJobContainerList2CompletedEventHandler(ByVal sender As Object, ByVal e As OpenParentSoftwareJobContainerList2CompletedEventArgs)

''' <summary>
''' Code shared between the unnumbered, 2 and 3 completions cannot take e directly as one declared
''' type. It has to take Object, or take the values pulled out of each args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenParentSoftwareJobContainerList3CompletedEventHandler(ByVal sender As Object, ByVal e As OpenParentSoftwareJobContainerList3CompletedEventArgs)

''' <summary>
''' This is the unnumbered form. Despite the shared prefix, nothing in these declarations relates
''' its args type to the List2 or List3 args types, so assume no conversion between them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenParentSoftwareJobContainerListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenParentSoftwareJobContainerListCompletedEventArgs)

''' <summary>
''' Invoking a variable of this delegate type is synchronous. Every attached method runs on the
''' calling thread before the call returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenParentSoftwarePackageGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenParentSoftwarePackageGroupListCompletedEventArgs)

''' <summary>
''' Calling a handler variable directly when no method is attached means invoking Nothing, which
''' throws NullReferenceException. VB RaiseEvent makes that check itself; a direct Invoke does not.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenParentSoftwarePackageProcedureGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenParentSoftwarePackageProcedureGroupListCompletedEventArgs)

''' <summary>
''' Handler for the OpenQueryList completion. e is OpenQueryListCompletedEventArgs, distinct from
''' OpenQueryResultListCompletedEventArgs on the next handler, so a method for one cannot receive
''' the other's completions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenQueryListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenQueryListCompletedEventArgs)

''' <summary>
''' RemoveHandler needs a delegate built from the same method and the same target instance. A lambda
''' written out twice creates two different delegates, so the second cannot remove the first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenQueryResultListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenQueryResultListCompletedEventArgs)

''' <summary>
''' A lambda attached here captures its enclosing local variables, not copies of them. If those
''' locals change before the completion fires, the handler sees the new values rather than the ones
''' at attach time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenScalabilityServerListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenScalabilityServerListCompletedEventArgs)

''' <summary>
''' The delegate is a Sub and returns nothing. Any result a handler computes has to be stored
''' elsewhere, for example in a field, before code outside the handler can use it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSecurityAreaListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSecurityAreaListCompletedEventArgs)

''' <summary>
''' sender and e are ByVal, so reassigning them inside one handler does not affect the next attached
''' method. Changes made through e's members do carry over, because every attached method receives
''' the same args object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSecurityClassListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSecurityClassListCompletedEventArgs)

''' <summary>
''' The type is Public, so any code that references this assembly can attach handlers. Beyond its
''' method and target, the delegate keeps no state of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSecurityProfileListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSecurityProfileListCompletedEventArgs)

''' <summary>
''' List, List2 and List3 each complete through their own handler and args types. Changing which
''' call is made means changing the handler's parameter type too.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobContainerList2CompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobContainerList2CompletedEventArgs)

''' <summary>
''' This shares its wording with OpenParentSoftwareJobContainerList3CompletedEventHandler but is a
''' different type with a different args class. Check the full name when picking which handler a
''' method is written against.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobContainerList3CompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobContainerList3CompletedEventArgs)

''' <summary>
''' This is the unnumbered variant. A method declared for the List2 or List3 args does not match it
''' unless e is declared as Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobContainerListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobContainerListCompletedEventArgs)

''' <summary>
''' The recursive list calls have handler and args types of their own, separate from the
''' non-recursive ones.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobContainerListRecursive2CompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobContainerListRecursive2CompletedEventArgs)

''' <summary>
''' Counting List, List2, List3 and the three Recursive forms, there are six separate handler and
''' args types for the software job container listing completions. Each one needs its own handler
''' signature.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobContainerListRecursive3CompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobContainerListRecursive3CompletedEventArgs)

''' <summary>
''' Attaching an instance method keeps that instance reachable for as long as the delegate is
''' referenced. A long-lived event source can therefore keep the receiving object from being
''' collected until RemoveHandler is called.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobContainerListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobContainerListRecursiveCompletedEventArgs)

''' <summary>
''' e is OpenSoftwareJobContainerSoftwareJobListCompletedEventArgs. Handlers written for
''' OpenSoftwareJobListCompletedEventArgs on the next line do not fit here, even though both names
''' end in SoftwareJobList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobContainerSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobContainerSoftwareJobListCompletedEventArgs)

''' <summary>
''' Several handlers in this file end in SoftwareJobListCompletedEventHandler: container, plain, job
''' unit, policy and unit forms. Only the declared e type decides which completion a method can
''' receive.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobListCompletedEventArgs)

''' <summary>
''' Sharing one handler across several completions by declaring e as Object loses compile-time
''' checks. A cast to the wrong args class then throws InvalidCastException at run time instead of
''' failing to build.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwareJobUnitSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwareJobUnitSoftwareJobListCompletedEventArgs)

''' <summary>
''' Attaching a handler inside a method that runs more than once adds one more invocation each time.
''' Without a matching RemoveHandler, a single completion later triggers the handler several times.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageGroupListCompletedEventArgs)

''' <summary>
''' The recursive package group listing completes through its own args type, not the
''' non-recursive one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageGroupListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageGroupListRecursiveCompletedEventArgs)

''' <summary>
''' This is the non-recursive member listing. The Recursive handler on the next line uses a
''' different args class, so switching to the recursive call means changing the handler's e type as
''' well.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageGroupSoftwarePackageListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageGroupSoftwarePackageListCompletedEventArgs)

''' <summary>
''' e is OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEventArgs, not the
''' non-recursive args class. The two cannot be passed in place of one another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEventArgs)

''' <summary>
''' If two calls of this kind overlap, both completions arrive through the same attached methods.
''' The delegate itself carries no call identity, so the handler has to tell them apart from e or
''' sender.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageInstallationListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageInstallationListCompletedEventArgs)

''' <summary>
''' This shares its name stem with the package group and installation listing handlers above. Only
''' the args type tells them apart at compile time.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageListCompletedEventArgs)

''' <summary>
''' This delegate accepts only OpenSoftwarePackageProcedureDependencyListCompletedEventArgs, not the
''' procedure or procedure group listing args. Each handler type here pairs with exactly one args
''' class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageProcedureDependencyListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageProcedureDependencyListCompletedEventArgs)

''' <summary>
''' Because this is a Sub delegate, VB can attach a Function method to it only through relaxed
''' delegate conversion. That conversion discards the function's return value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageProcedureGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageProcedureGroupListCompletedEventArgs)

''' <summary>
''' The recursive procedure group listing completes through its own args type, not the
''' non-recursive one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageProcedureGroupListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageProcedureGroupListRecursiveCompletedEventArgs)

''' <summary>
''' e is typed OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventArgs,
''' which differs from the plain procedure list args below. One method with a typed e cannot be
''' attached to both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventArgs)

''' <summary>
''' Under VB relaxed delegates, a lambda with no parameter list, such as Sub() ..., can also be
''' attached when the handler needs neither sender nor e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageProcedureListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageProcedureListCompletedEventArgs)

''' <summary>
''' e is OpenSoftwarePackageVolumeElementListCompletedEventArgs. The volume listing on the next line
''' has a separate args class, so one typed method cannot serve both.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageVolumeElementListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageVolumeElementListCompletedEventArgs)

''' <summary>
''' The signature allows invoking this handler with e as Nothing. A handler that reads e's members
''' without checking would then throw NullReferenceException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePackageVolumeListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePackageVolumeListCompletedEventArgs)

''' <summary>
''' The policy list variants 2 and 3 use separate handler and args types from
''' OpenSoftwarePolicyList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePolicyList2CompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePolicyList2CompletedEventArgs)

''' <summary>
''' [Delegate].Combine joins instances of this same type only. Combining an
''' OpenSoftwarePolicyList3CompletedEventHandler with a List2 or unnumbered handler instance throws
''' ArgumentException.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePolicyList3CompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePolicyList3CompletedEventArgs)

''' <summary>
''' Handler methods may be Shared or instance methods. A Shared method attached here keeps no object
''' alive, unlike an instance method, whose target the delegate references.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePolicyListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePolicyListCompletedEventArgs)

''' <summary>
''' The recursive policy listing completes through its own args type, separate from the numbered
''' variants.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePolicyListRecursiveCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePolicyListRecursiveCompletedEventArgs)

''' <summary>
''' e is OpenSoftwarePolicySoftwareJobListCompletedEventArgs. Methods written for the other
''' SoftwareJobList completions do not match it unless e is declared as Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePolicySoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePolicySoftwareJobListCompletedEventArgs)

''' <summary>
''' When methods of the same name differ only in e's type, VB treats them as overloads. AddressOf
''' then picks the overload whose parameters fit this delegate, here the one taking
''' OpenSoftwarePolicySoftwarePolicyExceptionListCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenSoftwarePolicySoftwarePolicyExceptionListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenSoftwarePolicySoftwarePolicyExceptionListCompletedEventArgs)

''' <summary>
''' With a Handles clause, VB attaches the method when the WithEvents field is assigned. It detaches
''' the method when that field is set to another object or to Nothing. The method signature must
''' still match this delegate.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitDiscoveredSoftwareListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitDiscoveredSoftwareListCompletedEventArgs)

''' <summary>
''' The numbered variant has its own args type, separate from OpenUnitGroupComputerMembersList.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitGroupComputerMembersList2CompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitGroupComputerMembersList2CompletedEventArgs)

''' <summary>
''' This is the unnumbered form. Its args class is separate from the List2 args and from those of
''' the UnitGroup user account, user profile and unit members handlers that follow.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitGroupComputerMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitGroupComputerMembersListCompletedEventArgs)

''' <summary>
''' e is typed OpenUnitGroupUnitGroupMembersListCompletedEventArgs. The similarly named
''' UnitMembersList handler on the next line takes a different class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitGroupUnitGroupMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitGroupUnitGroupMembersListCompletedEventArgs)

''' <summary>
''' This differs from the previous handler only by Unit instead of UnitGroup in the middle of the
''' name. The args classes differ too, so a slip in that word changes which completion a method can
''' serve.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitGroupUnitMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitGroupUnitMembersListCompletedEventArgs)

''' <summary>
''' A method can be attached only if its e parameter is
''' OpenUnitGroupUserAccountMembersListCompletedEventArgs or a type that class widens to, such as
''' Object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitGroupUserAccountMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitGroupUserAccountMembersListCompletedEventArgs)

''' <summary>
''' This is one of six OpenUnitGroup...MembersList handlers, counting ComputerMembersList2, and each
''' takes its own args class. A method written for one is not interchangeable with the others.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitGroupUserProfileMembersListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitGroupUserProfileMembersListCompletedEventArgs)

''' <summary>
''' The component group listing and the component listing on the next line have separate args
''' classes. A method for one cannot serve the other with a typed e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitInventoryComponentGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitInventoryComponentGroupListCompletedEventArgs)

''' <summary>
''' VB matches a method to this delegate by parameter count and types. The names sender and e play
''' no part, so a handler may call its parameters anything.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitInventoryComponentListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitInventoryComponentListCompletedEventArgs)

''' <summary>
''' This is distinct from the component group handler two lines above, despite the similar name:
''' InventoryGroupList versus InventoryComponentGroupList, each with its own args class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitInventoryGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitInventoryGroupListCompletedEventArgs)

''' <summary>
''' Delegate invocation is synchronous. Work done inside this handler delays every later attached
''' method and the code that raised the event, until the handler returns.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitInventoryItemListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitInventoryItemListCompletedEventArgs)

''' <summary>
''' e is OpenUnitQueryListCompletedEventArgs, not OpenQueryListCompletedEventArgs. Nothing in these
''' declarations makes one convertible to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitQueryListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitQueryListCompletedEventArgs)

''' <summary>
''' A handler attached with AddHandler and never removed stays attached for the life of the event
''' source. Detach it with RemoveHandler when the receiving object is finished with it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitUnitGroupListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitUnitGroupListCompletedEventArgs)

''' <summary>
''' The installation job listing and the plain software job listing on the next line are separate
''' handler types. A method written for one cannot be attached to the other with a typed e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitUnitSoftwareInstallationJobListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitUnitSoftwareInstallationJobListCompletedEventArgs)

''' <summary>
''' A delegate's invocation list is fixed once invocation starts. Calling RemoveHandler from inside
''' this handler stops later completions, but the current invocation still runs the remaining
''' attached methods.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub OpenUnitUnitSoftwareJobListCompletedEventHandler(ByVal sender As Object, ByVal e As OpenUnitUnitSoftwareJobListCompletedEventArgs)

''' <summary>
''' TypeName fixes the XML type name as PROPERTY-TYPE, so renaming this enum does not change the
''' schema name. The other enums here have no TypeName, and their XML type name follows the VB
''' name.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute(TypeName:="PROPERTY-TYPE", [Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum PROPERTYTYPE
    
    ''' <summary>
    ''' Value 0, text COMPUTER-MACADDRESS, with MACADDRESS as one word. Any PROPERTYTYPE field left
    ''' unassigned is sent as this member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-MACADDRESS")>  _
    COMPUTERMACADDRESS
    
    ''' <summary>
    ''' Value 1, text COMPUTER-NETWORK-ADDRESS. NETWORK and ADDRESS are hyphenated here, while
    ''' MACADDRESS above is not. Wire strings therefore cannot be built from member names by
    ''' inserting hyphens between words.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-NETWORK-ADDRESS")>  _
    COMPUTERNETWORKADDRESS
    
    ''' <summary>
    ''' Value 2, text COMPUTER-HOSTNAME. UserProfileProperty has a member with the same VB name, but
    ''' its text is COMPUTER-HOST-NAME and its value is 15. Converting between the two enums needs
    ''' an explicit mapping, not the name text or the integer.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-HOSTNAME")>  _
    COMPUTERHOSTNAME
    
    ''' <summary>
    ''' Value 3, text COMPUTER-SERIAL-NUMBER. UserProfileProperty.COMPUTERSERIALNUMBER has the same
    ''' text but value 16. CType(16, PROPERTYTYPE) is undefined here, and CType(3,
    ''' UserProfileProperty) lands on USERPROFILELABEL.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-SERIAL-NUMBER")>  _
    COMPUTERSERIALNUMBER
End Enum

''' <summary>
''' An unset field is 0, SOFTWAREPACKAGE, so an export whose type was never chosen goes out as a
''' software package.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum PackageExportType
    
    ''' <summary>
    ''' Value 0, text SOFTWARE-PACKAGE. Incoming SOFTWAREPACKAGE without the hyphen is not accepted,
    ''' because the attribute text replaces the member name for both reading and writing.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("SOFTWARE-PACKAGE")>  _
    SOFTWAREPACKAGE
    
    ''' <summary>
    ''' Value 1, text LIBRARY-IMAGE. It is the only nonzero member, so while the enum keeps two
    ''' members, a test of t &lt;&gt; 0 selects this member alone.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("LIBRARY-IMAGE")>  _
    LIBRARYIMAGE
End Enum

''' <summary>
''' REGULAR and VIRTUAL have no XmlEnum attribute, so the member names are the wire text. An
''' unset field is 0, REGULAR.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum PackageFormat
    
    ''' <summary>
    ''' Value 0. Matching against the member name is exact, so incoming "Regular" in any other case
    ''' fails to read.
    ''' </summary>
    REGULAR
    
    ''' <summary>
    ''' Value 1. Enum.Parse matches VB member names. For this member the name happens to equal the
    ''' wire text, but for members that carry XmlEnum attributes the two strings differ.
    ''' </summary>
    VIRTUAL
End Enum

''' <summary>
''' XmlSerializer throws InvalidOperationException when a response carries text not listed here.
''' It also throws when asked to write a value outside these members, such as CType(9,
''' PeriodType). A member added on one side only therefore breaks the exchange, not just the new
''' value. An unset field is 0, WSNONE.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum PeriodType
    
    ''' <summary>
    ''' Value 0, text WS-NONE. Enum.Parse would need "WSNONE", not "WS-NONE", because parsing uses
    ''' member names and ignores the XmlEnum text.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-NONE")>  _
    WSNONE
    
    ''' <summary>
    ''' Value 1. Numeric order follows declaration order, so WSDAY &lt; WSWEEK holds. Relational
    ''' comparisons on this enum compare these integers, and their results change if members are
    ''' reordered.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-DAY")>  _
    WSDAY
    
    ''' <summary>
    ''' Value 2, text WS-WEEK. ToString returns "WSWEEK", not the wire text, so logging or display
    ''' code shows a different string from the one the XML carries.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-WEEK")>  _
    WSWEEK
    
    ''' <summary>
    ''' Value 3. The integers do not scale with the length of the period: WSMONTH is 3 and WSWEEK is
    ''' 2, so arithmetic on them yields no duration.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-MONTH")>  _
    WSMONTH
    
    ''' <summary>
    ''' Value 4, the highest. [Enum].IsDefined(GetType(PeriodType), 5) is False, and that check made
    ''' before sending keeps an undefined value from reaching the serializer.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-YEAR")>  _
    WSYEAR
End Enum

''' <summary>
''' An unset field is 0, WSPTNOTINSTALLED, so a status that was never filled in cannot be told
''' apart by value from a reported "not installed".
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum ProtectionStatus
    
    ''' <summary>
    ''' Value 0, text WS-PT-NOTINSTALLED, with NOTINSTALLED as one word and no hyphen inside it.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-PT-NOTINSTALLED")>  _
    WSPTNOTINSTALLED
    
    ''' <summary>
    ''' Value 1, text WS-PT-NOTPROTECTED. It sits below WSPTPREREGISTERED (2) and WSPROTECTED (3),
    ''' so s &gt;= WSPTPREREGISTERED selects exactly those two members.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-PT-NOTPROTECTED")>  _
    WSPTNOTPROTECTED
    
    ''' <summary>
    ''' Value 2, text WS-PT-PREREGISTERED. Reading requires that exact text, case included.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-PT-PREREGISTERED")>  _
    WSPTPREREGISTERED
    
    ''' <summary>
    ''' Value 3, text WS-PROTECTED. It lacks the PT- segment the other three members carry, so text
    ''' built as WS-PT- plus a word would not match this member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-PROTECTED")>  _
    WSPROTECTED
End Enum

''' <summary>
''' Members are numbered 0 to 3 in declaration order. XML carries the text, but Serializable
''' also lets binary formatting store the integer, so inserting a member in the middle shifts
''' every later value in such stored data. An unset field is 0, QUERYFILTERWILDCARDEQ, which
''' means a wildcard match and not an exact one.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum QueryFilterCondition
    
    ''' <summary>
    ''' Value 0, text QUERY-FILTER-WILDCARD-EQ. In the current order the members pair as equal and
    ''' not-equal: 0/1 are wildcard and 2/3 are exact. The lowest bit therefore separates EQ (even)
    ''' from NE (odd).
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-FILTER-WILDCARD-EQ")>  _
    QUERYFILTERWILDCARDEQ
    
    ''' <summary>
    ''' Value 1, the negated wildcard form. Turning a wildcard filter from match into no-match moves
    ''' its value from 0 to 1.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-FILTER-WILDCARD-NE")>  _
    QUERYFILTERWILDCARDNE
    
    ''' <summary>
    ''' Value 2, text QUERY-FILTER-EQ. An exact match has to be assigned explicitly, because an
    ''' unset field holds 0, the wildcard form.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-FILTER-EQ")>  _
    QUERYFILTEREQ
    
    ''' <summary>
    ''' Value 3, exact inequality. Values 0 and 1 are wildcard and 2 and 3 are exact, so v &gt;= 2
    ''' tests for exact matching while the declared order stays as it is.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-FILTER-NE")>  _
    QUERYFILTERNE
End Enum

''' <summary>
''' SQL and DIRECTORY have no XmlEnum attribute, so the member names are the wire text, and
''' renaming them changes the XML.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum QueryFragmentType
    
    ''' <summary>
    ''' Value 0, also what an unset field sends. Its counterpart in QueryFragmentType2 is SQLQUERY,
    ''' with text SQL-QUERY and value 0.
    ''' </summary>
    SQL
    
    ''' <summary>
    ''' Value 1. QueryFragmentType2 has no single DIRECTORY member; it has seven directory members,
    ''' numbered 2 to 8. Mapping this value to that enum needs a choice among them.
    ''' </summary>
    DIRECTORY
End Enum

''' <summary>
''' This is a separate value set from QueryFragmentType, with different wire text ("SQL-QUERY"
''' where the other has "SQL"). Converting between the two by integer maps wrongly: DIRECTORY is
''' 1 in QueryFragmentType, and 1 here is LINKQUERY. Map them member by member instead.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum QueryFragmentType2
    
    ''' <summary>
    ''' Value 0, text SQL-QUERY. An unset field of this type sends this member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("SQL-QUERY")>  _
    SQLQUERY
    
    ''' <summary>
    ''' Value 1, text LINK-QUERY. Besides SQLQUERY, it is the only member whose text does not begin
    ''' with DIRECTORY-.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("LINK-QUERY")>  _
    LINKQUERY
    
    ''' <summary>
    ''' Value 2, the first of seven members whose text starts with DIRECTORY-. They run from 2 to 8,
    ''' so v &gt;= 2 selects exactly them in the current order.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIRECTORY-OU-USERS")>  _
    DIRECTORYOUUSERS
    
    ''' <summary>
    ''' Value 3, text DIRECTORY-GROUP-USERS. Members 2 to 5 alternate OU and GROUP, users first and
    ''' then computers: 2 is OU users, 3 group users, 4 OU computers and 5 group computers.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIRECTORY-GROUP-USERS")>  _
    DIRECTORYGROUPUSERS
    
    ''' <summary>
    ''' Value 4, text DIRECTORY-OU-COMPUTERS. ToString gives DIRECTORYOUCOMPUTERS with no hyphens,
    ''' which differs from the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIRECTORY-OU-COMPUTERS")>  _
    DIRECTORYOUCOMPUTERS
    
    ''' <summary>
    ''' Value 5, text DIRECTORY-GROUP-COMPUTERS. Inserting a member above it shifts it to 6 in any
    ''' integer-stored data, and the same holds for every later member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIRECTORY-GROUP-COMPUTERS")>  _
    DIRECTORYGROUPCOMPUTERS
    
    ''' <summary>
    ''' Value 6, text DIRECTORY-DIRECT-REPORTS. It is the only directory member whose text ends in
    ''' neither USERS nor COMPUTERS.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIRECTORY-DIRECT-REPORTS")>  _
    DIRECTORYDIRECTREPORTS
    
    ''' <summary>
    ''' Value 7, text DIRECTORY-LOCALGROUP-USERS, with LOCALGROUP written as one word.
    ''' DIRECTORY-LOCAL-GROUP-USERS would not read.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIRECTORY-LOCALGROUP-USERS")>  _
    DIRECTORYLOCALGROUPUSERS
    
    ''' <summary>
    ''' Value 8, the highest member. A value of 9 or more is undefined here and cannot be written as
    ''' XML.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DIRECTORY-LOCALGROUP-COMPUTERS")>  _
    DIRECTORYLOCALGROUPCOMPUTERS
End Enum

''' <summary>
''' Only these two properties exist. An unset field is 0, QUERYLABEL.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum QueryProperty
    
    ''' <summary>
    ''' Value 0, text QUERY-LABEL. A property selector left unassigned refers to this member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-LABEL")>  _
    QUERYLABEL
    
    ''' <summary>
    ''' Value 1, text QUERY-TARGET-TYPE. VB names ignore case, so an unqualified QUERYTARGETTYPE
    ''' reads as the QueryTargetType enum type. Write QueryProperty.QUERYTARGETTYPE to mean this
    ''' member.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-TARGET-TYPE")>  _
    QUERYTARGETTYPE
End Enum

''' <summary>
''' An unset field is 0, QUERYTARGETTYPECUSTOM, so a query whose target type was never set is
''' sent as custom rather than as computers.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum QueryTargetType
    
    ''' <summary>
    ''' Value 0, text QUERY-TARGET-TYPE-CUSTOM. Every member here begins with QUERY-TARGET-TYPE-,
    ''' but this enum is a separate XML type from QueryProperty, so their strings are not
    ''' interchangeable.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-TARGET-TYPE-CUSTOM")>  _
    QUERYTARGETTYPECUSTOM
    
    ''' <summary>
    ''' Value 1, text QUERY-TARGET-TYPE-COMPUTERS. Reaching it needs an explicit assignment, since
    ''' an unset field holds 0.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-TARGET-TYPE-COMPUTERS")>  _
    QUERYTARGETTYPECOMPUTERS
    
    ''' <summary>
    ''' Value 2, text QUERY-TARGET-TYPE-USERACCOUNTS, with USERACCOUNTS as one word, unlike the
    ''' USER-ACCOUNT- prefix used by UserAccountProperty.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-TARGET-TYPE-USERACCOUNTS")>  _
    QUERYTARGETTYPEUSERACCOUNTS
    
    ''' <summary>
    ''' Value 3, text QUERY-TARGET-TYPE-USERPROFILES, again one word at the end with no inner
    ''' hyphen.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-TARGET-TYPE-USERPROFILES")>  _
    QUERYTARGETTYPEUSERPROFILES
    
    ''' <summary>
    ''' Value 4, the highest, text QUERY-TARGET-TYPE-OSIMCOMPUTERS. A test of t =
    ''' QUERYTARGETTYPECOMPUTERS is False for this member, so code meant to cover both must check
    ''' both values.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("QUERY-TARGET-TYPE-OSIMCOMPUTERS")>  _
    QUERYTARGETTYPEOSIMCOMPUTERS
End Enum

''' <summary>
''' AGENT has no XmlEnum attribute and goes on the wire as its own name. The other members use
''' their hyphenated attribute text. An unset field is 0, AGENT.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum QueryType
    
    ''' <summary>
    ''' Value 0, and the only member here whose VB name and wire text are the same. ToString and the
    ''' XML agree for AGENT alone.
    ''' </summary>
    AGENT
    
    ''' <summary>
    ''' Value 1, text DISCOVERED-HARDWARE. ToString gives DISCOVEREDHARDWARE, which differs from
    ''' what the XML carries.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DISCOVERED-HARDWARE")>  _
    DISCOVEREDHARDWARE
    
    ''' <summary>
    ''' Value 2, text DISCOVERED-USER. Reading requires that exact text, case included.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DISCOVERED-USER")>  _
    DISCOVEREDUSER
    
    ''' <summary>
    ''' Value 3, text DISCOVERED-COMPUTERUSER, with COMPUTERUSER as one word.
    ''' DISCOVERED-COMPUTER-USER would not read.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("DISCOVERED-COMPUTERUSER")>  _
    DISCOVEREDCOMPUTERUSER
End Enum

''' <summary>
''' An unset field is 0, RACCOMMON. Leaving the field unassigned therefore still sends a policy,
''' never "disabled".
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum RACPolicy
    
    ''' <summary>
    ''' Value 0, text RAC-COMMON. Comparisons between RACPolicy values use these integers in
    ''' declaration order.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("RAC-COMMON")>  _
    RACCOMMON
    
    ''' <summary>
    ''' Value 1, text RAC-AUTOMATIC. The member name drops the hyphen that the wire text carries.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("RAC-AUTOMATIC")>  _
    RACAUTOMATIC
    
    ''' <summary>
    ''' Value 2, text RAC-DEFERRED. It is the third member, so it sits between AUTOMATIC (1) and
    ''' DISABLED (3) in any relational comparison.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("RAC-DEFERRED")>  _
    RACDEFERRED
    
    ''' <summary>
    ''' Value 3, the highest, text RAC-DISABLED. Sending it always requires an explicit assignment.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("RAC-DISABLED")>  _
    RACDISABLED
End Enum

''' <summary>
''' An unset field of this type holds 0, which is WSRCACTIVESESSION, not WSRCUNKNOWN (13). A
''' status that was never assigned therefore goes out as an active session. Code that needs an
''' "unknown" state has to set WSRCUNKNOWN explicitly.
''' </summary>
<System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Enum RCAgentStatus
    
    ''' <summary>
    ''' Value 0, text WS-RC-ACTIVE-SESSION. Value 1 is its LOCAL-SESSION form, and the same
    ''' base-then-local pairing holds for 2/3, 4/5, 8/9 and 11/12. It does not hold for 6, 7, 10 or
    ''' 13, so adding 1 to get a local form works only on those pairs.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-ACTIVE-SESSION")>  _
    WSRCACTIVESESSION
    
    ''' <summary>
    ''' Value 1, text WS-RC-ACTIVE-LOCAL-SESSION. It is the local form paired with value 0.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-ACTIVE-LOCAL-SESSION")>  _
    WSRCACTIVELOCALSESSION
    
    ''' <summary>
    ''' Value 2, text WS-RC-LISTENING. Its local form is 3.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-LISTENING")>  _
    WSRCLISTENING
    
    ''' <summary>
    ''' Value 3, text WS-RC-LISTENING-LOCAL-SESSION. It is paired with value 2.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-LISTENING-LOCAL-SESSION")>  _
    WSRCLISTENINGLOCALSESSION
    
    ''' <summary>
    ''' Value 4, text WS-RC-LOCKED. Its local form is 5.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-LOCKED")>  _
    WSRCLOCKED
    
    ''' <summary>
    ''' Value 5, text WS-RC-LOCKED-LOCAL-SESSION. This is the last pair of the unbroken run from 0
    ''' to 5.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-LOCKED-LOCAL-SESSION")>  _
    WSRCLOCKEDLOCALSESSION
    
    ''' <summary>
    ''' Value 6, text WS-RC-MIGRATED. It has no local-session counterpart, which breaks the even/odd
    ''' pairing of 0 to 5.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-MIGRATED")>  _
    WSRCMIGRATED
    
    ''' <summary>
    ''' Value 7, text WS-RC-NOT-INSTALLED, with NOT and INSTALLED hyphenated. ProtectionStatus uses
    ''' WS-PT-NOTINSTALLED instead, so the two texts differ beyond their prefixes.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-NOT-INSTALLED")>  _
    WSRCNOTINSTALLED
    
    ''' <summary>
    ''' Value 8, text WS-RC-NOT-LISTENING. Its local form is 9, so the pairing resumes here on an
    ''' even value.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-NOT-LISTENING")>  _
    WSRCNOTLISTENING
    
    ''' <summary>
    ''' Value 9, text WS-RC-NOT-LISTENING-LOCAL-SESSION, the longest text in this enum.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-NOT-LISTENING-LOCAL-SESSION")>  _
    WSRCNOTLISTENINGLOCALSESSION
    
    ''' <summary>
    ''' Value 10, text WS-RC-PREREGISTERED. It has no local-session form, so the pair that follows
    ''' starts on an odd value.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-PREREGISTERED")>  _
    WSRCPREREGISTERED
    
    ''' <summary>
    ''' Value 11, text WS-RC-STOPPED. Its local form is 12.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-STOPPED")>  _
    WSRCSTOPPED
    
    ''' <summary>
    ''' Value 12, text WS-RC-STOPPED-LOCAL-SESSION. It is paired with value 11.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-STOPPED-LOCAL-SESSION")>  _
    WSRCSTOPPEDLOCALSESSION
    
    ''' <summary>
    ''' Value 13, last in declaration order. Inserting a member above it moves it to 14 in any
    ''' integer-stored data, which would then read back as a different status.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("WS-RC-UNKNOWN")>  _
    WSRCUNKNOWN
End Enum

''' <summary>
''' This call returns no value, so the handler gets only the base AsyncCompletedEventArgs.
''' Success or failure is known only from e.Error, and cancellation only from e.Cancelled.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ReActivateOSInstallationByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Like the ByName form, this call returns no value; check e.Error for failure.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ReActivateOSInstallationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' This shares the AsyncCompletedEventArgs signature with the ReActivate handlers above, yet it is
''' its own delegate type. One method can be attached to both through AddressOf, but a handler
''' variable of one type cannot be assigned to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ReInstallOSByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' e.UserState returns the user state object tied to the operation. A single handler uses it to
''' tell overlapping ReInstallOS completions apart.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ReInstallOSCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Unlike the neighbouring handlers, this one receives its own args type instead of the base
''' AsyncCompletedEventArgs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ReadVolumeFileCompletedEventHandler(ByVal sender As Object, ByVal e As ReadVolumeFileCompletedEventArgs)

''' <summary>
''' No result value comes back; check e.Error to learn whether registration failed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub RegisterComputerWithOSIMByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' Cancelled and Error are separate properties of AsyncCompletedEventArgs. A handler that checks
''' only Error treats a cancelled call that carries no error as a success.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub RegisterComputerWithOSIMCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' No result value comes back; e carries only Error, Cancelled and UserState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub RenewDeliveryDistributionContainersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' An unset field is 0, PARENTTYPEJOBCONTAINER. A call meant for a procedure group must set
''' PARENTTYPEPROCGROUP explicitly.
''' </summary>
<System.SerializableAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum RepositionItemsParentType
    
    ''' <summary>
    ''' Value 0, text PARENT-TYPE-JOB-CONTAINER. Enum.Parse needs "PARENTTYPEJOBCONTAINER" for this
    ''' member, not the wire text.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("PARENT-TYPE-JOB-CONTAINER")>  _
    PARENTTYPEJOBCONTAINER
    
    ''' <summary>
    ''' Value 1, text PARENT-TYPE-PROC-GROUP. PROCGROUP in the member name becomes PROC-GROUP on the
    ''' wire.
    ''' </summary>
    <System.Xml.Serialization.XmlEnumAttribute("PARENT-TYPE-PROC-GROUP")>  _
    PARENTTYPEPROCGROUP
End Enum

''' <summary>
''' No result value comes back; a failure shows only in e.Error.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub RepositionSoftwareItemsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' The ByName form of this call has its own handler type. Like the non-ByName form, it returns
''' no value.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub RepositionSoftwarePackageProcedureByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' This is the non-ByName counterpart of the handler above. Both take the base
''' AsyncCompletedEventArgs, so one method body can handle both completions without casting e.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub RepositionSoftwarePackageProcedureCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' This returns no value, like its neighbours. When the call failed, e.Error holds its exception,
''' and the handler decides whether to rethrow or record it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub RepositionSoftwarePackageProcedureDependenciesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' No result value comes back; check e.Error before assuming the timeout was reset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ResetTimeoutCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

''' <summary>
''' No result value comes back; e carries only Error, Cancelled and UserState.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ResumeDeliveryDistributionContainersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ResumeDeliverySoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ResumeDeploymentJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ResumeSoftwareJobsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub RetryDeploymentJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub ScanPackageOnTargetComputersCompletedEventHandler(ByVal sender As Object, ByVal e As ScanPackageOnTargetComputersCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SealAndActivateSoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SealAndBuildSoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SealSoftwareJobContainersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SealSoftwarePackagesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SealSoftwarePoliciesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SearchComputerPropertyCompletedEventHandler(ByVal sender As Object, ByVal e As SearchComputerPropertyCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SendDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetAssetScriptJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetCatalogSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetComputerByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetComputerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetDistributionContainerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetDomainGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetOSIMComputerMACAddressByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetOSInstallationParameter2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetOSInstallationParameterByName2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetOSInstallationParameterByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetOSInstallationParameterCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetOSInstallationParametersByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetOSInstallationParametersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetQuery2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetQueryCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityAreaByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityAreaCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityAreaConfigurationByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityAreaConfigurationCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityClassPermissionsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityGroupsPermissionsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityObjectOwnerShipCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityObjectsPermissionsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityObjectsSecurityAreaLinkagesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityProfileByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSecurityProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareJob2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareJob3CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareJobCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareJobContainer2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareJobContainer3CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareJobContainerCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwareJobContainerPriorityCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackage3CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageProcedure2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageProcedure3CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageProcedure4CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageProcedure5CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageProcedureCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageProcedureGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePackageVolumeCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePolicy2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePolicy3CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePolicyByName3CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePolicyByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetSoftwarePolicyCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetTimeoutValueCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetUnitGroup2CompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetUserProfileByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub SetUserProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkComputersFromUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkComputersFromUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkDomainGroupsFromDomainGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkDomainsFromDomainGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSecurityAreasFromSecurityProfileByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSecurityAreasFromSecurityProfileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSecurityProfilesFromSecurityAreaByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSecurityProfilesFromSecurityAreaCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwareGroupsFromSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwarePackagesFromSoftwarePackageGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwarePoliciesFromUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkSoftwarePoliciesFromUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkUnitGroupsFromUnitGroupByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkUnitGroupsFromUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkUserAccountsFromUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnlinkUserProfilesFromUnitGroupCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnsealSoftwareJobContainersCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnsealSoftwarePackagesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnsealSoftwarePoliciesByNameCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UnsealSoftwarePoliciesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub UpdateAlertsCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub WSAuthenticateCompletedEventHandler(ByVal sender As Object, ByVal e As WSAuthenticateCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub WSChallenge2CompletedEventHandler(ByVal sender As Object, ByVal e As WSChallenge2CompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub WSChallengeCompletedEventHandler(ByVal sender As Object, ByVal e As WSChallengeCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038")>  _
Public Delegate Sub WriteVolumeFileCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SDAgentStatus
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-SD-AGENTLESS")>  _
    WSSDAGENTLESS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-SD-ALERT")>  _
    WSSDALERT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-SD-INFORMATION")>  _
    WSSDINFORMATION
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-SD-LEGACY")>  _
    WSSDLEGACY
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-SD-NOTINSTALLED")>  _
    WSSDNOTINSTALLED
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-SD-OPERATIONAL")>  _
    WSSDOPERATIONAL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-SD-PREREGISTERED")>  _
    WSSDPREREGISTERED
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-SD-WARNING")>  _
    WSSDWARNING
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SecurityAreaLinkage
    
    '''<remarks/>
    NOLINKAGE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SecurityClassType
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SecurityGroup
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SecurityProfilePermission
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum SecurityProfileType
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum UnitProperty
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("UNIT-TYPE")>  _
    UNITTYPE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum UnitSoftwareJobState
    
    '''<remarks/>
    WAITING
    
    '''<remarks/>
    INPROGRESS
    
    '''<remarks/>
    OK
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("DSM-ERROR")>  _
    DSMERROR
    
    '''<remarks/>
    BUILDING
    
    '''<remarks/>
    REMOVING
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("NOT-AVAILABLE")>  _
    NOTAVAILABLE
    
    '''<remarks/>
    CREATED
    
    '''<remarks/>
    OBSOLETE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("HALT-INPROGRESS")>  _
    HALTINPROGRESS
    
    '''<remarks/>
    HALTED
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum UnitType
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-UNIT-DISCOVERED-COMPUTER")>  _
    WSUNITDISCOVEREDCOMPUTER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-UNIT-DISCOVERED-USER")>  _
    WSUNITDISCOVEREDUSER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-UNIT-ENGINE")>  _
    WSUNITENGINE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("WS-UNIT-COMPUTER-USER")>  _
    WSUNITCOMPUTERUSER
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum UserAccountProperty
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-UUID")>  _
    USERACCOUNTUUID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-NAME")>  _
    USERACCOUNTNAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-USAGE-LIST")>  _
    USERACCOUNTUSAGELIST
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-URI")>  _
    USERACCOUNTURI
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-LABEL")>  _
    USERACCOUNTLABEL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-DOMAIN-UUID")>  _
    USERACCOUNTDOMAINUUID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-DOMAIN-LABEL")>  _
    USERACCOUNTDOMAINLABEL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-CREATION-USER")>  _
    USERACCOUNTCREATIONUSER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-CREATION-DATE")>  _
    USERACCOUNTCREATIONDATE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-LAST-UPDATED-USER")>  _
    USERACCOUNTLASTUPDATEDUSER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-LAST-UPDATED-DATE")>  _
    USERACCOUNTLASTUPDATEDDATE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-VERSION-NUMBER")>  _
    USERACCOUNTVERSIONNUMBER
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum UserProfileProperty
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-UUID")>  _
    USERPROFILEUUID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-ACCOUNT-UUID")>  _
    USERACCOUNTUUID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-UUID")>  _
    COMPUTERUUID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-LABEL")>  _
    USERPROFILELABEL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-REFERENCE-COUNT")>  _
    USERPROFILEREFERENCECOUNT
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-USAGE-LIST")>  _
    USERPROFILEUSAGELIST
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-DOMAIN-UUID")>  _
    COMPUTERDOMAINUUID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-CREATION-USER")>  _
    USERPROFILECREATIONUSER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-CREATION-DATE")>  _
    USERPROFILECREATIONDATE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-LAST-UPDATED-USER")>  _
    USERPROFILELASTUPDATEDUSER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-LAST-UPDATED-DATE")>  _
    USERPROFILELASTUPDATEDDATE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("USER-PROFILE-VERSION-NUMBER")>  _
    USERPROFILEVERSIONNUMBER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-PRIMARY-NETWORK-ADDRESS")>  _
    COMPUTERPRIMARYNETWORKADDRESS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-HOST-UUID")>  _
    COMPUTERHOSTUUID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-ASSET-SOURCE-UUID")>  _
    COMPUTERASSETSOURCEUUID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-HOST-NAME")>  _
    COMPUTERHOSTNAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-SERIAL-NUMBER")>  _
    COMPUTERSERIALNUMBER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-DISC-SERIAL-NUMBER")>  _
    COMPUTERDISCSERIALNUMBER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-PRIMARY-MAC-ADDRESS")>  _
    COMPUTERPRIMARYMACADDRESS
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-ASSET-TAG")>  _
    COMPUTERASSETTAG
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-CLASSID")>  _
    COMPUTERCLASSID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-USAGE-LIST")>  _
    COMPUTERUSAGELIST
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-URI")>  _
    COMPUTERURI
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-SYSTEM-ID")>  _
    COMPUTERSYSTEMID
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-VENDOR-NAME")>  _
    COMPUTERVENDORNAME
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-DOMAIN-LABEL")>  _
    COMPUTERDOMAINLABEL
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-CREATION-USER")>  _
    COMPUTERCREATIONUSER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-CREATION-DATE")>  _
    COMPUTERCREATIONDATE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-LAST-UPDATED-USER")>  _
    COMPUTERLASTUPDATEDUSER
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-LAST-UPDATED-DATE")>  _
    COMPUTERLASTUPDATEDDATE
    
    '''<remarks/>
    <System.Xml.Serialization.XmlEnumAttribute("COMPUTER-VERSION-NUMBER")>  _
    COMPUTERVERSIONNUMBER
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum WSOSIMCONFIGSTATE
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum WSOSIMCONFTYPE
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum WSOSIMDEPLOY
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum WSOSIMIRSTATUS
    
    '''<remarks/>
    NONE
End Enum

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn://www.ca.com/Unicenter/DSM/r11")>  _
Public Enum WeekDay
    
    '''<remarks/>
    SUNDAY
    
    '''<remarks/>
    MONDAY
    
    '''<remarks/>
    TUESDAY
    
    '''<remarks/>
    WEDNESDAY
    
    '''<remarks/>
    THURSDAY
    
    '''<remarks/>
    FRIDAY
    
    '''<remarks/>
    SATURDAY
End Enum
