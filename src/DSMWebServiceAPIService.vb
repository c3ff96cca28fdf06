Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.3038"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="DSMWebServiceAPISoapBinding", [Namespace]:="urn://www.ca.com/Unicenter/DSM/r12")>  _
Partial Public Class DSMWebServiceAPIService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    ''' <summary>
    ''' Each OperationCompleted field is a private SendOrPostCallback, one per server operation.
    ''' Each starts as Nothing because none of these declarations has an initializer.
    ''' SendOrPostCallback takes a single Object argument, and it is the callback type that
    ''' SoapHttpClientProtocol.InvokeAsync accepts. InvokeAsync posts that callback through the
    ''' SynchronizationContext that was current when the call began. In a Windows Forms or WPF
    ''' application it therefore runs on the thread that started the call, not on a network
    ''' thread. The fields are instance members, so two proxy instances never share a callback.
    ''' Since the class is Partial, every other declaration of DSMWebServiceAPIService in the
    ''' same namespace merges into this type, and a second declaration of any of these names
    ''' there would not compile.
    ''' </summary>
    Private LoginOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Login2 is a separate operation from Login, with its own callback field and its own
    ''' event. A handler on LoginCompleted never runs for a Login2 call. The same separation
    ''' holds for Login3, Login4, WSChallenge, WSChallenge2, WSAuthenticate and Logout.
    ''' </summary>
    Private Login2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Logout has its own callback field. Its completion is reported only through
    ''' LogoutCompleted, never through any login event.
    ''' </summary>
    Private LogoutOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The link and unlink operations for user accounts, computers, user profiles and unit
    ''' groups each complete through their own field. Finishing a link call never raises the
    ''' matching unlink event, and the reverse holds too.
    ''' </summary>
    Private UnlinkUserAccountsFromUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The computers unlink also has a ByName slot further down,
    ''' UnlinkComputersFromUnitGroupByNameOperationCompleted. The two are independent Private
    ''' fields, so storing a callback in one never changes what the other holds.
    ''' </summary>
    Private UnlinkComputersFromUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Because this slot is Private, only members of DSMWebServiceAPIService can read or assign it,
    ''' in any of its Partial declarations. Code outside the class can observe this unlink only
    ''' through the public UnlinkUserProfilesFromUnitGroupCompleted event.
    ''' </summary>
    Private UnlinkUserProfilesFromUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Its ByName partner is UnlinkUnitGroupsFromUnitGroupByNameOperationCompleted. Visual Basic
    ''' ignores case in identifiers, so a later field spelled
    ''' UnLinkUnitGroupsFromUnitGroupOperationCompleted would declare the same name twice and the
    ''' class would not compile.
    ''' </summary>
    Private UnlinkUnitGroupsFromUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateUnitGroup, CreateUnitGroup2, CreateUnitGroup3 and CreateUnitGroupByName each have
    ''' their own field and event. A numeric suffix or ByName marks a different server
    ''' operation, not an overload sharing a callback.
    ''' </summary>
    Private CreateUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The field, the event and the handler type share the stem LinkUserAccountsToUnitGroup and add
    ''' the endings OperationCompleted, Completed and CompletedEventHandler. A rename that changes
    ''' the stem in only one of the three breaks the pairing by name.
    ''' </summary>
    Private LinkUserAccountsToUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkComputersToUnitGroupByName has a field of its own further down. Each proxy instance
    ''' carries its own copy of both, so two proxies used side by side never share a callback for
    ''' either operation.
    ''' </summary>
    Private LinkComputersToUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Every field in this block has the same delegate type. The compiler therefore accepts any
    ''' SendOrPostCallback here, including one written for the user-account or computer link, and
    ''' only the name ties this slot to the user-profile link.
    ''' </summary>
    Private LinkUserProfilesToUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Two more slots have related names: LinkUnitGroupsToUnitGroupByNameOperationCompleted and,
    ''' near the end, LinkItemsToUnitGroupOperationCompleted. All three are separate storage even
    ''' though their names overlap.
    ''' </summary>
    Private LinkUnitGroupsToUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OpenQueryList, GetQueries and CloseQueryList each complete through their own field and
    ''' event. A handler on the Open event runs for Open calls only, and Get and Close
    ''' completions arrive through their own events.
    ''' </summary>
    Private OpenQueryListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The fields are declared in the order Open, Get, Close, but that order in a class has no
    ''' effect on when any member may be called. The layout alone imposes no call sequence.
    ''' </summary>
    Private GetQueriesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Like every field here, this one belongs to the instance and starts as Nothing in each new
    ''' proxy. None of these callback fields is Shared, so nothing carries a callback from one
    ''' instance to another.
    ''' </summary>
    Private CloseQueryListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The query result list has its own Open, Get and Close fields, separate from the query
    ''' list above. Completion of OpenQueryList does not raise any result-list event.
    ''' </summary>
    Private OpenQueryResultListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetQueryResults belongs to the result-list trio and GetQueries to the query-list trio. The
    ''' two names differ only in their endings, so check which one you mean before attaching a
    ''' handler to its event.
    ''' </summary>
    Private GetQueryResultsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CloseQueryResultList shares the QueryResult stem with OpenQueryResultList and
    ''' GetQueryResults. CloseQueryList, above, belongs to the other trio.
    ''' </summary>
    Private CloseQueryResultListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Every Open, Get and Close group in this class follows the same layout: three fields and
    ''' three events, one per member. A handler attached to one member of a group is never
    ''' called for the other two.
    ''' </summary>
    Private OpenUnitGroupUnitGroupMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' In this trio the Get member drops the word List and keeps the plural Members, while Open and
    ''' Close end in MembersList. Every UnitGroup and DomainGroup member-list trio further down has
    ''' the same shape.
    ''' </summary>
    Private GetUnitGroupUnitGroupMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Its event is CloseUnitGroupUnitGroupMembersListCompleted, which the compiler backs with a
    ''' hidden field named CloseUnitGroupUnitGroupMembersListCompletedEvent. That name is distinct
    ''' from this OperationCompleted slot, so the two do not collide.
    ''' </summary>
    Private CloseUnitGroupUnitGroupMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The user-account member trio has the same shape as the unit-group trio above, with
    ''' UserAccount in place of the second UnitGroup. A handler attached to an event of one trio is
    ''' not added to the invocation list of the other.
    ''' </summary>
    Private OpenUnitGroupUserAccountMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The field name and the event name GetUnitGroupUserAccountMembersCompleted differ by the word
    ''' Operation. That difference is what lets both live in one class without a name clash.
    ''' </summary>
    Private GetUnitGroupUserAccountMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitGroupUserAccountMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The computer-member list also has OpenUnitGroupComputerMembersList2,
    ''' GetUnitGroupComputerMembers2 and GetUnitGroupComputerMembers3, each declared as its own
    ''' field. None of them shares storage with this unsuffixed Open slot.
    ''' </summary>
    Private OpenUnitGroupComputerMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitGroupComputerMembers is the only member-list Get here that has both a 2 and a 3 form.
    ''' That makes three slots with this stem, told apart only by a trailing digit or its absence.
    ''' </summary>
    Private GetUnitGroupComputerMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitGroupComputerMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The user-profile trio is the fourth UnitGroup member list. The unit-members trio, stem
    ''' UnitGroupUnitMembers, comes after SetUnitGroup.
    ''' </summary>
    Private OpenUnitGroupUserProfileMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnitGroupUserProfileMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitGroupUserProfileMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteUnitGroups has three relatives with fields of their own: DeleteUnitGroupsByName,
    ''' DeleteUnitGroups2 and DeleteUnitGroupsByName2. All four share one delegate type, so nothing
    ''' in the types stops a callback from being stored in the wrong one.
    ''' </summary>
    Private DeleteUnitGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Fields cannot be overloaded in Visual Basic, so GetUnitGroup, GetUnitGroup2 and
    ''' GetUnitGroupByName each need a distinct name. The suffix is simply part of the identifier.
    ''' </summary>
    Private GetUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUserAccount and FindUserAccount concern the same entity but have separate slots. Get and
    ''' Find are separate operations, each with its own field and its own Completed event.
    ''' </summary>
    Private GetUserAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetComputer is a prefix of GetComputerByName, GetComputerOSName, GetComputerHWModel and
    ''' GetComputerSDProperties, which all have fields. A search or rename on the bare GetComputer
    ''' prefix also hits those, so match the whole identifier.
    ''' </summary>
    Private GetComputerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This slot ends a row of four Get fields, one for each of unit group, user account, computer
    ''' and user profile. The row order is layout only.
    ''' </summary>
    Private GetUserProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetUnitGroup and SetUnitGroup2 are two names, not an indexed pair. Nothing groups them into
    ''' an array or collection, so each is a field on its own.
    ''' </summary>
    Private SetUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The unit-member list fields are separate from the unit-group, user-account, computer and
    ''' user-profile member lists above. Each list kind reports through its own events.
    ''' </summary>
    Private OpenUnitGroupUnitMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The stem here is UnitGroupUnitMembers. It is easy to mistake for UnitGroupUnitGroupMembers
    ''' above, which has the extra word Group after Unit.
    ''' </summary>
    Private GetUnitGroupUnitMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Close slot for the unit-member list carries the same UnitGroupUnitMembers stem as its
    ''' event and its handler type.
    ''' </summary>
    Private CloseUnitGroupUnitMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' FindUserAccount, FindComputer and FindUserProfile form a row of look-ups with one slot each.
    ''' FindComputer is distinct from SearchComputerProperty further down, which has a field of its
    ''' own.
    ''' </summary>
    Private FindUserAccountOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FindComputerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FindUserProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The word Unit appears twice in OpenUnitUnitGroupList. Dropping one Unit gives a name that
    ''' matches none of these fields, so keep both when searching or renaming.
    ''' </summary>
    Private OpenUnitUnitGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitUnitGroups is the Get of this trio and, like the other Get members, leaves out the
    ''' word List.
    ''' </summary>
    Private GetUnitUnitGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitUnitGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateQuery has a separate 2 form, CreateQuery2OperationCompleted, and GetQuery and SetQuery
    ''' have 2 forms too. Each numbered form is its own field.
    ''' </summary>
    Private CreateQueryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteQueries is plural, while CreateQuery, GetQuery and SetQuery are singular. The same
    ''' plural-for-delete pattern holds for most Delete fields in this class.
    ''' </summary>
    Private DeleteQueriesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetQuery and GetQuery2 have separate slots, and so do SetQuery and SetQuery2.
    ''' </summary>
    Private GetQueryOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetQueryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' EvaluateUnitGroupQuery and EvaluateSoftwarePolicy are the two Evaluate fields. They share
    ''' the verb but not a callback.
    ''' </summary>
    Private EvaluateUnitGroupQueryOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Four inventory trios follow, each with Open, Get and Close: Component, ComponentGroup, Group
    ''' and Item. The Component and ComponentGroup trios share the prefix
    ''' OpenUnitInventoryComponent, so a prefix search matches both.
    ''' </summary>
    Private OpenUnitInventoryComponentListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitInventoryComponents and GetUnitInventoryComponentGroups differ only by the word
    ''' Group. A handler has to be attached to each event separately.
    ''' </summary>
    Private GetUnitInventoryComponentsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitInventoryComponentListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The ComponentGroup trio begins here. Its three fields are independent of the Component trio
    ''' even though the names overlap for most of their length.
    ''' </summary>
    Private OpenUnitInventoryComponentGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnitInventoryComponentGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitInventoryComponentGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OpenUnitInventoryGroupList lacks the word Component. That word is the only difference
    ''' between this trio and the ComponentGroup trio above.
    ''' </summary>
    Private OpenUnitInventoryGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnitInventoryGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitInventoryGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Item trio is the last inventory list. Its Get member is GetUnitInventoryItems.
    ''' </summary>
    Private OpenUnitInventoryItemListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnitInventoryItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitInventoryItemListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Resume, suspend and cancel for software jobs each have their own callback. A handler
    ''' that tracks job state changes needs to subscribe to each event it cares about.
    ''' </summary>
    Private ResumeSoftwareJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Resume, Suspend and Cancel all end in the plural Jobs. That ending sets them apart from
    ''' single-job names such as GetSoftwareJob and SetSoftwareJob.
    ''' </summary>
    Private SuspendSoftwareJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CancelSoftwareJobs and CancelOSInstallation, further down, share the verb but are separate
    ''' slots with separate events.
    ''' </summary>
    Private CancelSoftwareJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateRecoverSoftwareJob and CreateRenewSoftwareJob are separate from
    ''' CreateRecoverSoftwareJob3 and CreateRenewSoftwareJob3 further down. Each suffix has its
    ''' own field and event.
    ''' </summary>
    Private CreateRecoverSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateRenewSoftwareJob shares its stem with CreateRenewSoftwareJobCompleted. Its 3 form has
    ''' a field of its own, CreateRenewSoftwareJob3OperationCompleted.
    ''' </summary>
    Private CreateRenewSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The package-installation trio has later relatives GetSoftwarePackageInstallations2 and
    ''' GetSoftwarePackageInstallationList, each with its own field. The second is a single Get name
    ''' ending in List, with no Open or Close partner of that name.
    ''' </summary>
    Private OpenSoftwarePackageInstallationListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageInstallationsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageInstallationListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The stem UnitUnitSoftwareJob has Unit doubled. GetUnitSoftwareJobList further down has a
    ''' single Unit and a separate slot, and so does GetUnitUnitSoftwareJobs2.
    ''' </summary>
    Private OpenUnitUnitSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnitUnitSoftwareJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitUnitSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The installation-job trio runs parallel to the software-job trio above. Only the word
    ''' Installation tells the two sets of names apart.
    ''' </summary>
    Private OpenUnitUnitSoftwareInstallationJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitUnitSoftwareInstallationJobs has a later 2 form in a field of its own.
    ''' </summary>
    Private GetUnitUnitSoftwareInstallationJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitUnitSoftwareInstallationJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The volume block covers create, delete, a list trio, a single get and set, and an
    ''' element-list trio. Each of these is one slot.
    ''' </summary>
    Private CreateSoftwarePackageVolumeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwarePackageVolumes is plural, like the other Delete fields nearby, while
    ''' CreateSoftwarePackageVolume is singular.
    ''' </summary>
    Private DeleteSoftwarePackageVolumesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OpenSoftwarePackageVolumeListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageVolumesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageVolumeListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageVolume is singular, and GetSoftwarePackageVolumes two lines up is the Get
    ''' of the list trio. They differ by one letter, and AddHandler accepts a method for the wrong
    ''' event whenever its parameters fit that event's handler type.
    ''' </summary>
    Private GetSoftwarePackageVolumeOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePackageVolumeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The element trio builds on the volume stem, as in OpenSoftwarePackageVolumeElementList.
    ''' CopyElementsToSoftwarePackageVolume and DeleteElementsFromSoftwarePackageVolume have slots
    ''' of their own.
    ''' </summary>
    Private OpenSoftwarePackageVolumeElementListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageVolumeElementsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageVolumeElementListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The procedure block starts here. The procedure names continue in numbered forms further
    ''' down: CreateSoftwarePackageProcedure2 to 5, GetSoftwarePackageProcedure2 to 5 and
    ''' SetSoftwarePackageProcedure2 to 5, each in a separate field.
    ''' </summary>
    Private FindSoftwarePackageProcedureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedure differs from CreateAddedSoftwarePackageProcedure, below, only
    ''' by the word Added. Both have numbered successors with their own slots.
    ''' </summary>
    Private CreateSoftwarePackageProcedureOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSoftwarePackageProceduresOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Get of this trio, GetSoftwarePackageProcedures, has 2 and 3 forms.
    ''' GetSoftwarePackageProcedureList and GetSoftwarePackageProcedureList2 are separate Get names
    ''' ending in List.
    ''' </summary>
    Private OpenSoftwarePackageProcedureListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProceduresOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageProcedureListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageProcedure and its forms 2, 3, 4 and 5 make five slots on one stem. They
    ''' are told apart only by a trailing digit or its absence.
    ''' </summary>
    Private GetSoftwarePackageProcedureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSoftwarePackageProcedure likewise has forms 2 to 5, each declared as its own field
    ''' further down.
    ''' </summary>
    Private SetSoftwarePackageProcedureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The dependency names cover a create with a 2 form, a list trio, a singular delete and
    ''' RepositionSoftwarePackageProcedureDependencies near the end. Each has one slot.
    ''' </summary>
    Private CreateSoftwarePackageProcedureDependencyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Get of the dependency trio is spelled GetSoftwarePackageProcedureDependencies, with the
    ''' ies plural, while Open and Close use Dependency. Search for both spellings.
    ''' </summary>
    Private OpenSoftwarePackageProcedureDependencyListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedureDependenciesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageProcedureDependencyListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwarePackageProcedureDependency is singular, unlike most Delete fields in this
    ''' class, which end in a plural.
    ''' </summary>
    Private DeleteSoftwarePackageProcedureDependencyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateAddedSoftwarePackageProcedure has 2, 3 and 4 forms. CreateAddedProcedureWithNewFiles,
    ''' further down, shares the word Added but leaves out SoftwarePackage.
    ''' </summary>
    Private CreateAddedSoftwarePackageProcedureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ImportSoftwarePackage, ImportSoftwarePackage2 and ImportSoftwarePackageByName are three
    ''' separate slots. An Export pair further down has its own fields.
    ''' </summary>
    Private ImportSoftwarePackageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' FindSoftwarePackage is one of several Find slots for software items. Package groups,
    ''' procedure groups, job containers and policies each have a Find field further down.
    ''' </summary>
    Private FindSoftwarePackageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackage has 2 and 3 forms. GetSoftwarePackages, which is the list Get, and
    ''' GetSoftwarePackageList and GetSoftwarePackageList3 are all separate names.
    ''' </summary>
    Private GetSoftwarePackageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePackage and SetSoftwarePackage each have a 3 form in a field of its own.
    ''' </summary>
    Private CreateSoftwarePackageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwarePackages has a ByName partner further down,
    ''' DeleteSoftwarePackagesByNameOperationCompleted.
    ''' </summary>
    Private DeleteSoftwarePackagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePackageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The package list trio starts here. Its Get, GetSoftwarePackages, also has a 2 form with its
    ''' own field.
    ''' </summary>
    Private OpenSoftwarePackageListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Seal and unseal operations for packages, job containers and policies each complete
    ''' through their own field. A seal completion never raises an unseal event.
    ''' </summary>
    Private SealSoftwarePackagesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Job containers and policies have their own Seal and Unseal pairs. Policies add
    ''' UnsealSoftwarePoliciesByName.
    ''' </summary>
    Private UnsealSoftwarePackagesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CopyElementsToSoftwarePackageVolume and CopyElementsToSoftwarePackageVolume2 are
    ''' distinct operations with separate callbacks. Handlers on the unsuffixed event do not run
    ''' for the 2 variant.
    ''' </summary>
    Private CopyElementsToSoftwarePackageVolumeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A single handler method can be attached to both copy events when its parameters fit both
    ''' handler types. Each event still needs its own AddHandler.
    ''' </summary>
    Private CopyElementsToSoftwarePackageVolume2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteElementsFromSoftwarePackageVolume uses From where the copy names use To. Keep the
    ''' preposition when searching.
    ''' </summary>
    Private DeleteElementsFromSoftwarePackageVolumeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateActivateSoftwareJob, CreateConfigureSoftwareJob, CreateUninstallSoftwareJob and
    ''' CreateInstallSoftwareJob each have their own field. The InSoftwarePolicy, ByName and
    ''' suffixed forms further down are further separate operations.
    ''' </summary>
    Private CreateActivateSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateConfigureSoftwareJob belongs to a family of six fields: the plain form,
    ''' InSoftwarePolicy, InSoftwarePolicyByName, 3, InSoftwarePolicy3 and InSoftwarePolicyByName3.
    ''' </summary>
    Private CreateConfigureSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateUninstallSoftwareJob also has six forms, matching the configure family form for form.
    ''' </summary>
    Private CreateUninstallSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateInstallSoftwareJob has eight fields in all. Besides the forms its siblings have, it
    ''' adds 2 and InSoftwarePolicy2. CreateSoftwareJob, near the end, is a separate name again.
    ''' </summary>
    Private CreateInstallSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' FindSoftwareJob is a prefix of FindSoftwareJobContainer, which is a different field. A
    ''' prefix search returns both.
    ''' </summary>
    Private FindSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The stem SoftwareJobUnitSoftwareJob names this trio. Its Get also has a 2 form,
    ''' GetSoftwareJobUnitSoftwareJobs2.
    ''' </summary>
    Private OpenSoftwareJobUnitSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobUnitSoftwareJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwareJobUnitSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The software-job list trio starts here. GetSoftwareJobs has 2 and 3 forms, each in its own
    ''' slot.
    ''' </summary>
    Private OpenSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwareJob and SetSoftwareJob both have 2 and 3 forms. GetSoftwareJob is also a prefix
    ''' of GetSoftwareJobs, GetSoftwareJobContainer and GetSoftwareJobOutputFile.
    ''' </summary>
    Private GetSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SealAndActivateSoftwareJobContainer and SealAndBuildSoftwareJobContainer each complete
    ''' through a single callback of their own. They do not raise the separate seal or activate
    ''' events.
    ''' </summary>
    Private SealAndActivateSoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SealAndBuild and SealAndActivate are the only two fields whose names begin with SealAnd.
    ''' </summary>
    Private SealAndBuildSoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ActivateSoftwareJobContainer is separate from the container Halt and Resume delivery fields
    ''' below and from ActivateJobCheck near the end.
    ''' </summary>
    Private ActivateSoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' HaltDeliverySoftwareJobContainer is singular. HaltDeliveryDistributionContainers, further
    ''' down, is plural and has its own slot.
    ''' </summary>
    Private HaltDeliverySoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResumeDeliverySoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The inserted word Catalog is the only difference between CreateSoftwarePackageGroup and
    ''' CreateCatalogSoftwarePackageGroup.
    ''' </summary>
    Private CreateSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateCatalogSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreatePatchRollupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedureGroup differs from CreateSoftwarePackageGroup by the word
    ''' Procedure. Each keeps its own callback slot.
    ''' </summary>
    Private CreateSoftwarePackageProcedureGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwareJobContainer has suffixed forms 2, 3 and 4 below. Each has its own field
    ''' and event, and none of them raises CreateSoftwareJobContainerCompleted.
    ''' </summary>
    Private CreateSoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Set row repeats the Create row kind by kind: package group, catalog group, procedure
    ''' group, job container and policy.
    ''' </summary>
    Private SetSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetCatalogSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePackageProcedureGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSoftwareJobContainer has 2 and 3 forms. SetSoftwareJobContainerPriority, further down, is
    ''' another name that shares this prefix.
    ''' </summary>
    Private SetSoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSoftwarePolicy has five slots in all: the plain form, 2, 3, ByName and ByName3.
    ''' </summary>
    Private SetSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Get row covers package group, procedure group, job container and policy, one slot each.
    ''' </summary>
    Private GetSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedureGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwareJobContainer has 2 and 3 forms declared as separate fields.
    ''' </summary>
    Private GetSoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePolicy has 2 and 3 forms declared as separate fields.
    ''' </summary>
    Private GetSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwareItems is separate from the per-kind delete operations around it, and it
    ''' completes only through DeleteSoftwareItemsCompleted.
    ''' </summary>
    Private DeleteSoftwarePackageGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwarePackageProcedureGroups shares its stem with
    ''' EmptySoftwarePackageProcedureGroups, below. The delete and the empty have separate slots.
    ''' </summary>
    Private DeleteSoftwarePackageProcedureGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSoftwareJobContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwarePolicies has three relatives with fields of their own: InUnitGroup,
    ''' InUnitGroupByName and ByName.
    ''' </summary>
    Private DeleteSoftwarePoliciesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSoftwareItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' EvaluateSoftwarePolicy is singular. It is the second Evaluate field, after
    ''' EvaluateUnitGroupQuery.
    ''' </summary>
    Private EvaluateSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' EmptySoftwarePackageGroups and EmptySoftwarePackageProcedureGroups are distinct from the
    ''' delete operations above. Their completions arrive only through the Empty events.
    ''' </summary>
    Private EmptySoftwarePackageGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' EmptySoftwarePackageProcedureGroups is the procedure-group partner of the package-group
    ''' empty above.
    ''' </summary>
    Private EmptySoftwarePackageProcedureGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The seal-related slots number seven, not counting SealAndActivate and SealAndBuild. They are
    ''' Seal and Unseal for packages, job containers and policies, plus
    ''' UnsealSoftwarePoliciesByName.
    ''' </summary>
    Private SealSoftwareJobContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SealSoftwarePoliciesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnsealSoftwareJobContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnsealSoftwarePoliciesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' A Find row for package groups, procedure groups, job containers and policies starts here,
    ''' one slot each.
    ''' </summary>
    Private FindSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FindSoftwarePackageProcedureGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FindSoftwareJobContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FindSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' List trios follow for the same four kinds, then recursive trios and parent trios.
    ''' </summary>
    Private OpenSoftwarePackageGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageGroupsRecursive, further down, starts with this field's operation name. A
    ''' prefix search on GetSoftwarePackageGroups matches both.
    ''' </summary>
    Private GetSoftwarePackageGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OpenSoftwarePackageProcedureGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedureGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageProcedureGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The job-container list has Open forms 2 and 3 and a Close form 2 further down, each in a
    ''' separate field.
    ''' </summary>
    Private OpenSoftwareJobContainerListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwareJobContainers has 2 and 3 forms with their own slots.
    ''' </summary>
    Private GetSoftwareJobContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwareJobContainerListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The policy list has Open forms 2 and 3 and a Close form 2, each declared separately.
    ''' </summary>
    Private OpenSoftwarePolicyListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePolicies has 2 and 3 forms with their own slots.
    ''' </summary>
    Private GetSoftwarePoliciesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePolicyListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Recursive list operations have their own Open, Get and Close fields, separate from
    ''' the non-recursive lists above. A handler on a non-recursive event does not run for the
    ''' recursive form.
    ''' </summary>
    Private OpenSoftwarePackageGroupListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Recursive names place Recursive after List or after the plural, as in
    ''' OpenSoftwarePackageGroupListRecursive and GetSoftwarePackageGroupsRecursive.
    ''' </summary>
    Private GetSoftwarePackageGroupsRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageGroupListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OpenSoftwarePackageProcedureGroupListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedureGroupsRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageProcedureGroupListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The recursive job-container trio has Recursive2 forms of Open, Get and Close and Recursive3
    ''' forms of Open and Get, all separate fields.
    ''' </summary>
    Private OpenSoftwareJobContainerListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainersRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwareJobContainerListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The recursive policy trio has its own three slots, apart from the plain policy list.
    ''' </summary>
    Private OpenSoftwarePolicyListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePoliciesRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePolicyListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Parent trios place Parent right after the verb, as in OpenParentSoftwarePackageGroupList.
    ''' </summary>
    Private OpenParentSoftwarePackageGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetParentSoftwarePackageGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseParentSoftwarePackageGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OpenParentSoftwarePackageProcedureGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetParentSoftwarePackageProcedureGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseParentSoftwarePackageProcedureGroupListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The parent job-container list has Open, Get and Close forms with 2, and Open and Get forms
    ''' with 3, each declared as its own field.
    ''' </summary>
    Private OpenParentSoftwareJobContainerListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetParentSoftwareJobContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Close member for the parent job-container list is spelled
    ''' CloseParentSoftwarePackageJobContainerList, while its Open and Get partners say
    ''' ParentSoftwareJobContainer. The event and its handler type use the same spelling, so a
    ''' search for CloseParentSoftwareJobContainerList finds only the 2 variant. Renaming this
    ''' field means renaming the event and the handler type with it, or the pairing by name is
    ''' lost.
    ''' </summary>
    Private CloseParentSoftwarePackageJobContainerListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The stems of these membership trios join two entity names, for example
    ''' SoftwarePackageGroupSoftwarePackage. Each trio has three slots.
    ''' </summary>
    Private OpenSoftwarePackageGroupSoftwarePackageListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageGroupSoftwarePackages has 2, Recursive and Recursive2 forms, all separate
    ''' fields.
    ''' </summary>
    Private GetSoftwarePackageGroupSoftwarePackagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageGroupSoftwarePackageListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Its Get member has 2, 3 and 4 forms. GetSoftwarePackageProcedureGroupProcedureList and its 2
    ''' form are separate, shorter names.
    ''' </summary>
    Private OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedureGroupSoftwarePackageProceduresOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Get of the job-container job list, GetSoftwareJobContainerSoftwareJobs, has 2 and 3
    ''' forms.
    ''' </summary>
    Private OpenSoftwareJobContainerSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainerSoftwareJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwareJobContainerSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePolicySoftwareJobs has 2 and 3 forms, each with its own slot.
    ''' </summary>
    Private OpenSoftwarePolicySoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePolicySoftwareJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePolicySoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The recursive membership list for package groups starts here. Its Get has a Recursive2 form.
    ''' </summary>
    Private OpenSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageGroupSoftwarePackagesRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePackageGroupSoftwarePackageListRecursiveOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The exception-list trio uses the stem SoftwarePolicySoftwarePolicyException.
    ''' </summary>
    Private OpenSoftwarePolicySoftwarePolicyExceptionListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePolicySoftwarePolicyExceptionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePolicySoftwarePolicyExceptionListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each link and unlink pairing between software packages, package groups, procedure groups
    ''' and procedures has its own callback. A link completion never raises the corresponding
    ''' unlink event.
    ''' </summary>
    Private LinkSoftwarePackagesToSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The link and unlink of packages in a package group have ByName forms further down, each in
    ''' its own field.
    ''' </summary>
    Private UnlinkSoftwarePackagesFromSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkSoftwareGroupsToSoftwarePackageGroup, further down, is a separate field whose name drops
    ''' Package from the first noun.
    ''' </summary>
    Private LinkSoftwarePackageGroupsToSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Linking procedure groups into a package group uses one slot, and its unlink uses another.
    ''' </summary>
    Private LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Both the link and the unlink of procedures into a procedure group have ByName forms further
    ''' down.
    ''' </summary>
    Private LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Get of the discovered-software trio is GetUnitDiscoveredSoftware, which keeps the same
    ''' stem with no plural ending.
    ''' </summary>
    Private OpenUnitDiscoveredSoftwareListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnitDiscoveredSoftwareOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitDiscoveredSoftwareListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSystemGroupUUIDOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This field only holds the completion callback for the server operation ResetTimeout. The
    ''' client-side HTTP limit is the Timeout property inherited from WebClientProtocol,
    ''' measured in milliseconds, and nothing declared here reads or changes it.
    ''' </summary>
    Private ResetTimeoutOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Install, activate, configure and uninstall each have an InSoftwarePolicy form, with ByName,
    ''' 3 and ByName3 variants further down. Install also has an InSoftwarePolicy2 form.
    ''' </summary>
    Private CreateInstallSoftwareJobInSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateActivateSoftwareJobInSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateConfigureSoftwareJobInSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUninstallSoftwareJobInSoftwarePolicyOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetTimeoutValue is a server operation with its own callback. As with ResetTimeout,
    ''' nothing declared here touches the proxy's own Timeout property.
    ''' </summary>
    Private SetTimeoutValueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetInstalledComponents, GetInstalledComponents2 and GetInstalledComponents3 are three
    ''' operations with three callback fields and three events.
    ''' </summary>
    Private GetInstalledComponentsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ImportSoftwarePackage2 is separate from both ImportSoftwarePackage and
    ''' ImportSoftwarePackageByName.
    ''' </summary>
    Private ImportSoftwarePackage2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RepositionSoftwarePackageProcedure has a ByName form in a slot of its own.
    ''' </summary>
    Private RepositionSoftwarePackageProcedureOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkSoftwareGroupsToSoftwarePackageGroup and its unlink, create, delete and set partners
    ''' each have ByName forms further down. Those are separate operations with separate fields.
    ''' </summary>
    Private LinkSoftwareGroupsToSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Unlinking software groups from a package group has a ByName form further down with a
    ''' separate field.
    ''' </summary>
    Private UnlinkSoftwareGroupsFromSoftwarePackageGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwareGroup, DeleteSoftwareGroups and SetSoftwareGroup each have ByName forms
    ''' declared further down.
    ''' </summary>
    Private CreateSoftwareGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSoftwareGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwareGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateComputer has a 2 form near the end of the field list. CreateOSIMComputer is an
    ''' unrelated name with its own slot.
    ''' </summary>
    Private CreateComputerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUserProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetComputerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Every ByName member in this class is an operation in its own right with its own
    ''' callback. For example, a handler on SetComputerCompleted does not run for
    ''' SetComputerByName, and SetComputerByNameCompleted does not run for SetComputer.
    ''' </summary>
    Private SetComputerByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetUserProfile and SetUserProfileByName form a pair just as SetComputer and
    ''' SetComputerByName do.
    ''' </summary>
    Private SetUserProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetUserProfileByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteComputers and DeleteComputersByName are declared next to each other and hold separate
    ''' callbacks.
    ''' </summary>
    Private DeleteComputersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteComputersByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteUserProfiles and DeleteUserProfilesByName are declared next to each other and hold
    ''' separate callbacks.
    ''' </summary>
    Private DeleteUserProfilesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteUserProfilesByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwareJobsInComputer has a ByName form, DeleteSoftwareJobsInComputerByName, declared
    ''' further down.
    ''' </summary>
    Private DeleteSoftwareJobsInComputerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePolicy, CreateSoftwarePolicy2, CreateSoftwarePolicy3,
    ''' CreateSoftwarePolicyByName and CreateSoftwarePolicyByName3 are five distinct operations.
    ''' Each reports only through its own event.
    ''' </summary>
    Private CreateSoftwarePolicy2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePolicy2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwarePoliciesInUnitGroup has a ByName form two slots later, in the same run of
    ''' fields.
    ''' </summary>
    Private DeleteSoftwarePoliciesInUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUnitGroup2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePolicyByName has a ByName3 form near the end, where the digit follows ByName.
    ''' </summary>
    Private CreateSoftwarePolicyByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePolicyByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSoftwarePoliciesInUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ImportSoftwarePackageByName is the third import slot, beside the plain form and the 2 form.
    ''' </summary>
    Private ImportSoftwarePackageByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RepositionSoftwarePackageProcedureByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The software-group ByName block covers link, unlink, create, delete and set, with one slot
    ''' for each.
    ''' </summary>
    Private LinkSoftwareGroupsToSoftwarePackageGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateSoftwareGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSoftwareGroupsByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwareGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' This 2 block covers installs, set and get of a job, and the membership Gets. Each 2 field
    ''' sits beside the unsuffixed field declared earlier rather than replacing it.
    ''' </summary>
    Private CreateInstallSoftwareJob2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateInstallSoftwareJobInSoftwarePolicy2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwareJob2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJob2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobs2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainerSoftwareJobs2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePolicySoftwareJobs2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The job-container 2 block covers create, set and get, and the plain, recursive and parent
    ''' list trios.
    ''' </summary>
    Private CreateSoftwareJobContainer2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwareJobContainer2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainer2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OpenSoftwareJobContainerList2 begins a trio whose Close is CloseSoftwareJobContainerList2.
    ''' </summary>
    Private OpenSoftwareJobContainerList2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainers2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwareJobContainerList2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The recursive 2 trio places the digit after Recursive, as in
    ''' OpenSoftwareJobContainerListRecursive2.
    ''' </summary>
    Private OpenSoftwareJobContainerListRecursive2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainersRecursive2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwareJobContainerListRecursive2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The parent 2 trio places the digit at the end, as in OpenParentSoftwareJobContainerList2.
    ''' </summary>
    Private OpenParentSoftwareJobContainerList2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetParentSoftwareJobContainers2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseParentSoftwareJobContainerList2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSoftwareJobContainerPriority has its own callback. JobContainerRestrictPriority, near
    ''' the end of the field list, is a different operation with a different field.
    ''' </summary>
    Private SetSoftwareJobContainerPriorityOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePolicy2 opens the policy 2 block of get and the list trio.
    ''' </summary>
    Private GetSoftwarePolicy2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private OpenSoftwarePolicyList2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePolicies2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSoftwarePolicyList2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The ByName link, unlink and delete operations for unit groups and computers are separate
    ''' from the identifier-based ones above. Each reports only through its own ByName event.
    ''' </summary>
    Private DeleteUnitGroupsByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkUnitGroupsToUnitGroupByName is the ByName counterpart of LinkUnitGroupsToUnitGroup,
    ''' declared near the top.
    ''' </summary>
    Private LinkUnitGroupsToUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The computer ByName link and unlink follow one after the other, each with its own slot.
    ''' </summary>
    Private LinkComputersToUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkComputersFromUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkUnitGroupsFromUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LinkSoftwarePackagesToSoftwarePackageGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSoftwarePackagesByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateInstallSoftwareJobInSoftwarePolicyByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateActivateSoftwareJobInSoftwarePolicyByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateConfigureSoftwareJobInSoftwarePolicyByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUninstallSoftwareJobInSoftwarePolicyByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UnsealSoftwarePoliciesByName is the one seal-related ByName field in this list.
    ''' </summary>
    Private UnsealSoftwarePoliciesByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Linking policies to a unit group has four slots in all: link and unlink, each with a ByName
    ''' form.
    ''' </summary>
    Private LinkSoftwarePoliciesToUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LinkSoftwarePoliciesToUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSoftwarePoliciesFromUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSoftwarePoliciesFromUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwareJobsInComputerByName pairs by name with DeleteSoftwareJobsInComputer, declared
    ''' earlier.
    ''' </summary>
    Private DeleteSoftwareJobsInComputerByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSoftwarePoliciesByName is separate from DeleteSoftwarePoliciesInUnitGroupByName,
    ''' although both end in ByName.
    ''' </summary>
    Private DeleteSoftwarePoliciesByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Domain and domain-group operations each complete through their own field. Link, unlink
    ''' and the two member lists do not share callbacks.
    ''' </summary>
    Private GetDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' FindDomain and FindDomainGroup are separate slots, and so are GetDomain and GetDomainGroup.
    ''' </summary>
    Private FindDomainOperationCompleted As System.Threading.SendOrPostCallback
    
    Private FindDomainGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateDomainGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkDomainsToDomainGroup and LinkDomainGroupsToDomainGroup differ by the word Groups. The
    ''' unlinks follow the same pattern.
    ''' </summary>
    Private LinkDomainsToDomainGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LinkDomainGroupsToDomainGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetDomainGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDomainGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteDomainGroupsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkDomainsFromDomainGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkDomainGroupsFromDomainGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Two domain member trios follow: DomainGroupDomainGroupMembers and DomainGroupDomainMembers.
    ''' </summary>
    Private OpenDomainGroupDomainGroupMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDomainGroupDomainGroupMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseDomainGroupDomainGroupMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DomainGroupDomainMembers lacks the second Group, and that is the only difference from the
    ''' trio above.
    ''' </summary>
    Private OpenDomainGroupDomainMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDomainGroupDomainMembersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseDomainGroupDomainMembersListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each distribution-container order kind has a separate Add field for register and
    ''' deregister. A register completion never raises the deregister event for the same kind.
    ''' </summary>
    Private CreateDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Register and deregister order fields cover four kinds: software package, procedure, policy
    ''' and job container. AddFetchItemJobOrdersToDistributionContainer is a further slot.
    ''' </summary>
    Private AddRegisterSoftwarePackageOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Deregister is spelled with a lower-case r here, while DeRegisterOSIMComputer uses a capital
    ''' R. Case is ignored, so AddDeRegister... would be this same identifier.
    ''' </summary>
    Private AddDeregisterSoftwarePackageOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddRegisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddDeregisterSoftwarePolicyOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddRegisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AddDeregisterSoftwareJobContainerOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetDistributionContainer is singular, while the delete, halt, resume and renew names are
    ''' plural.
    ''' </summary>
    Private SetDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteDistributionContainers is plural, like most Delete fields.
    ''' </summary>
    Private DeleteDistributionContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' HaltDelivery, ResumeDelivery and RenewDelivery for distribution containers are separate
    ''' from HaltDeliverySoftwareJobContainer and ResumeDeliverySoftwareJobContainer above. Each
    ''' has its own callback.
    ''' </summary>
    Private HaltDeliveryDistributionContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ResumeDeliveryDistributionContainers and ResumeDeliverySoftwareJobContainer differ in both
    ''' noun and number. Each has its own slot.
    ''' </summary>
    Private ResumeDeliveryDistributionContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RenewDeliveryDistributionContainers has its own field. CreateRenewSoftwareJob is another
    ''' name that contains Renew.
    ''' </summary>
    Private RenewDeliveryDistributionContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SendDistributionContainer is singular and stands alone among the container verbs.
    ''' </summary>
    Private SendDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetDistributionContainer is a prefix of GetDistributionContainers,
    ''' GetDistributionContainerOrder and GetDistributionContainerDistributionDomains.
    ''' </summary>
    Private GetDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private OpenDistributionContainerListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDistributionContainersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseDistributionContainerListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The distribution-domain trio uses the stem DistributionContainerDistributionDomain.
    ''' </summary>
    Private OpenDistributionContainerDistributionDomainListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDistributionContainerDistributionDomainsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseDistributionContainerDistributionDomainListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetDistributionContainerOrder and GetDistributionContainerOrders each have a 3 form further
    ''' down.
    ''' </summary>
    Private GetDistributionContainerOrderOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AddFetchItemJobOrdersToDistributionContainer follows the Add...OrdersToDistributionContainer
    ''' pattern but has no register or deregister partner of the same kind.
    ''' </summary>
    Private AddFetchItemJobOrdersToDistributionContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The order list opens with OpenDistributionContainerOrderList. Its Close does not keep the
    ''' List ending.
    ''' </summary>
    Private OpenDistributionContainerOrderListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDistributionContainerOrdersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Close member for the distribution-container order list is named
    ''' CloseDistributionContainerOrders, not CloseDistributionContainerOrderList. Its event and
    ''' handler type use the same name, so keep all three in step when editing.
    ''' </summary>
    Private CloseDistributionContainerOrdersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetManagerDateTime and GetManagerDateTime2 have separate fields. A handler on
    ''' GetManagerDateTimeCompleted does not run for GetManagerDateTime2.
    ''' </summary>
    Private GetManagerDateTimeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetInstalledComponents2 is the middle of three installed-components slots, with the plain
    ''' form and 3.
    ''' </summary>
    Private GetInstalledComponents2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateQuery2 has its own slot beside CreateQuery.
    ''' </summary>
    Private CreateQuery2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each security-area operation, including the ByName and Configuration forms, has its own
    ''' callback. Completion of a set operation does not raise the matching get event.
    ''' </summary>
    Private CreateSecurityAreaOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteSecurityAreas and DeleteSecurityAreasByName are declared next to each other with
    ''' separate callbacks.
    ''' </summary>
    Private DeleteSecurityAreasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSecurityAreasByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The security-area trio starts here. Its Get, GetSecurityAreas, differs by one letter from
    ''' the single GetSecurityArea.
    ''' </summary>
    Private OpenSecurityAreaListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityAreasOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSecurityAreaListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSecurityArea and GetSecurityAreaByName are separate slots, and so are SetSecurityArea and
    ''' SetSecurityAreaByName.
    ''' </summary>
    Private GetSecurityAreaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityAreaByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSecurityAreaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSecurityAreaByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' In the configuration block, Set is declared before Get, and each has a ByName form.
    ''' </summary>
    Private SetSecurityAreaConfigurationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityAreaConfigurationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSecurityAreaConfigurationByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityAreaConfigurationByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSecurityObjectsSecurityAreaLinkages has a Set partner further down,
    ''' SetSecurityObjectsSecurityAreaLinkages.
    ''' </summary>
    Private GetSecurityObjectsSecurityAreaLinkagesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Linking security areas to a profile and linking profiles to an area are separate
    ''' operations in both directions, each with its own field and a ByName form.
    ''' </summary>
    Private LinkSecurityAreasToSecurityProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Area-to-profile link and unlink come first, then their ByName forms, then the
    ''' profile-to-area direction.
    ''' </summary>
    Private UnlinkSecurityAreasFromSecurityProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LinkSecurityAreasToSecurityProfileByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSecurityAreasFromSecurityProfileByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkSecurityProfilesToSecurityArea reverses the nouns of LinkSecurityAreasToSecurityProfile.
    ''' The two have separate slots.
    ''' </summary>
    Private LinkSecurityProfilesToSecurityAreaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSecurityProfilesFromSecurityAreaOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LinkSecurityProfilesToSecurityAreaByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnlinkSecurityProfilesFromSecurityAreaByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSecurityObjectsSecurityAreaLinkages is the Set partner of the Get declared earlier.
    ''' </summary>
    Private SetSecurityObjectsSecurityAreaLinkagesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OwnerShip is spelled with a capital S here and in the matching Get field and both
    ''' events. Because names are not case-sensitive, a member spelled
    ''' SetSecurityObjectOwnershipOperationCompleted would collide with this one rather than sit
    ''' beside it.
    ''' </summary>
    Private SetSecurityObjectOwnerShipOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityObjectOwnerShipOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSecurityObjectPermissions is a prefix of GetSecurityObjectPermissionsString, which is a
    ''' separate field. Match the whole identifier.
    ''' </summary>
    Private GetSecurityObjectPermissionsStringOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The security-profile ByName block covers delete, get and set, and each form has its own
    ''' slot.
    ''' </summary>
    Private DeleteSecurityProfilesByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityProfileByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSecurityProfileByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSecurityProfile has no ByName form in this list, unlike delete, get and set.
    ''' </summary>
    Private CreateSecurityProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteSecurityProfilesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The security-profile trio's Get, GetSecurityProfiles, differs by one letter from
    ''' GetSecurityProfile.
    ''' </summary>
    Private OpenSecurityProfileListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityProfilesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSecurityProfileListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSecurityProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The Get of the security-class trio is spelled GetSecurityClasses, with the es plural.
    ''' </summary>
    Private OpenSecurityClassListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityClassesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseSecurityClassListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The security class, group and object permission operations each complete through their
    ''' own field. The ForAllSecurityProfiles forms are separate from the single-profile ones.
    ''' </summary>
    Private GetSecurityClassPermissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSecurityClassPermissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSecurityClassPermissionsForAllSecurityProfiles and
    ''' GetAllSecurityClassPermissionsForSecurityProfile place All in different spots. They are
    ''' separate slots.
    ''' </summary>
    Private GetSecurityClassPermissionsForAllSecurityProfilesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAllSecurityClassPermissionsForSecurityProfileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSecurityGroupsPermissions uses the plural Groups, while
    ''' GetSecurityGroupPermissionsForAllSecurityProfiles uses the singular Group.
    ''' </summary>
    Private GetSecurityGroupsPermissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSecurityGroupsPermissions keeps the plural Groups, like its Get partner just above.
    ''' </summary>
    Private SetSecurityGroupsPermissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityGroupPermissionsForAllSecurityProfilesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSecurityObjectPermissions uses the singular Object, while SetSecurityObjectsPermissions
    ''' uses the plural Objects. Search for both spellings.
    ''' </summary>
    Private GetSecurityObjectPermissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSecurityObjectsPermissionsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSecurityObjectPermissionsForAllSecurityProfilesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetUnitGroup2 is declared far from SetUnitGroup but pairs with it by name.
    ''' </summary>
    Private SetUnitGroup2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The deployment-job operations suspend, resume, discard, abort and retry each have their
    ''' own callback. A handler tracking one job's state needs to subscribe to every event it
    ''' may trigger.
    ''' </summary>
    Private GetDeploymentPackagesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ScanPackageOnTargetComputers, DeployPackage and StagePackage all end in Package and have
    ''' separate slots.
    ''' </summary>
    Private ScanPackageOnTargetComputersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeployPackageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetDeploymentJobStatus is the one deployment-job Get. The job verbs suspend, resume,
    ''' discard, abort and retry follow.
    ''' </summary>
    Private GetDeploymentJobStatusOperationCompleted As System.Threading.SendOrPostCallback
    
    Private StagePackageOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetDeploymentPackagesOnScalabilityServer extends GetDeploymentPackages with a suffix and is
    ''' a separate field.
    ''' </summary>
    Private GetDeploymentPackagesOnScalabilityServerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SuspendDeploymentJobOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ResumeDeploymentJobOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DiscardDeploymentJobOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AbortDeploymentJobOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RetryDeploymentJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ExportSoftwarePackage and ExportSoftwarePackageByName are declared next to each other.
    ''' </summary>
    Private ExportSoftwarePackageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ExportSoftwarePackageByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteUnitGroups2 and DeleteUnitGroupsByName2 are separate from DeleteUnitGroups and
    ''' DeleteUnitGroupsByName. Each of the four reports only through its own event.
    ''' </summary>
    Private DeleteUnitGroups2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteUnitGroupsByName2 places the digit after ByName.
    ''' </summary>
    Private DeleteUnitGroupsByName2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwareJobContainer3 has a 4 form near the end. With the plain form and 2, create has
    ''' four container slots.
    ''' </summary>
    Private CreateSoftwareJobContainer3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwareJobContainer3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainer3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OpenSoftwareJobContainerList3 and GetSoftwareJobContainers3 are the suffix-3 list members
    ''' declared here.
    ''' </summary>
    Private OpenSoftwareJobContainerList3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainers3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The recursive 3 Open and Get place the digit after Recursive.
    ''' </summary>
    Private OpenSoftwareJobContainerListRecursive3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainersRecursive3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The parent 3 Open and Get place the digit at the end.
    ''' </summary>
    Private OpenParentSoftwareJobContainerList3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetParentSoftwareJobContainers3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetDistributionContainerOrder3 is the single-order form. GetDistributionContainerOrders3 is
    ''' the list Get.
    ''' </summary>
    Private GetDistributionContainerOrder3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetDistributionContainerOrders3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePolicy3 and CreateSoftwarePolicyByName3 are separate slots.
    ''' </summary>
    Private CreateSoftwarePolicy3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' In CreateSoftwarePolicyByName3 the digit follows ByName, so a search for
    ''' CreateSoftwarePolicy3 does not find it.
    ''' </summary>
    Private CreateSoftwarePolicyByName3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePolicy3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePolicyByName3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePolicy3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private OpenSoftwarePolicyList3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePolicies3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateInstallSoftwareJob3 and CreateInstallSoftwareJobInSoftwarePolicy3 sit next to each
    ''' other with separate callbacks.
    ''' </summary>
    Private CreateInstallSoftwareJob3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateInstallSoftwareJobInSoftwarePolicy3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwareJob3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJob3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobs3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwareJobContainerSoftwareJobs3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePolicySoftwareJobs3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The 3 forms of activate, configure, uninstall, recover and renew follow one another, one
    ''' slot each.
    ''' </summary>
    Private CreateActivateSoftwareJob3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateConfigureSoftwareJob3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUninstallSoftwareJob3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateRecoverSoftwareJob3 is the second recover slot, after CreateRecoverSoftwareJob.
    ''' </summary>
    Private CreateRecoverSoftwareJob3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateRenewSoftwareJob3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The InSoftwarePolicyByName3 forms come before the InSoftwarePolicy3 forms of activate,
    ''' configure and uninstall.
    ''' </summary>
    Private CreateActivateSoftwareJobInSoftwarePolicyByName3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateConfigureSoftwareJobInSoftwarePolicyByName3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateUninstallSoftwareJobInSoftwarePolicyByName3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateInstallSoftwareJobInSoftwarePolicyByName3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The InSoftwarePolicy3 forms list uninstall first, then activate and configure.
    ''' </summary>
    Private CreateUninstallSoftwareJobInSoftwarePolicy3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateActivateSoftwareJobInSoftwarePolicy3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateConfigureSoftwareJobInSoftwarePolicy3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedure2 opens the procedure 2 block of create, added create, gets
    ''' and set.
    ''' </summary>
    Private CreateSoftwarePackageProcedure2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateAddedSoftwarePackageProcedure2 is the first numbered added-procedure create.
    ''' </summary>
    Private CreateAddedSoftwarePackageProcedure2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedures2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedure2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePackageProcedure2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackages2 and GetSoftwarePackage2 differ by one letter. The plural is the list
    ''' Get.
    ''' </summary>
    Private GetSoftwarePackages2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackage2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageInstallations2 is a separate slot from GetSoftwarePackageInstallationList,
    ''' declared further down.
    ''' </summary>
    Private GetSoftwarePackageInstallations2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitUnitSoftwareJobs2 and GetUnitUnitSoftwareInstallationJobs2 keep the doubled Unit of
    ''' their stems.
    ''' </summary>
    Private GetUnitUnitSoftwareJobs2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnitUnitSoftwareInstallationJobs2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageGroupSoftwarePackages2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageGroupSoftwarePackagesRecursive2 places the digit after Recursive.
    ''' </summary>
    Private GetSoftwarePackageGroupSoftwarePackagesRecursive2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwareJobUnitSoftwareJobs2 ends this 2 block.
    ''' </summary>
    Private GetSoftwareJobUnitSoftwareJobs2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' WSChallenge and WSAuthenticate complete through separate fields. A handler that must act
    ''' after both have finished needs to subscribe to both events.
    ''' </summary>
    Private WSChallengeOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' WSAuthenticate has a single slot. WSChallenge has a 2 form further down.
    ''' </summary>
    Private WSAuthenticateOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OpenUnitQueryList is a separate trio from OpenQueryList. The extra word Unit is the only
    ''' difference.
    ''' </summary>
    Private OpenUnitQueryListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnitQueriesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseUnitQueryListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The OS installation operations each come in an identifier form and a ByName form. Every
    ''' form has its own field and event, so handlers must be attached to the form the caller
    ''' invokes.
    ''' </summary>
    Private CreateOSIMComputerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RegisterComputerWithOSIM and its ByName form are declared next to each other.
    ''' DeRegisterOSIMComputer reverses the word order.
    ''' </summary>
    Private RegisterComputerWithOSIMOperationCompleted As System.Threading.SendOrPostCallback
    
    Private RegisterComputerWithOSIMByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetOSInstallationParameter has ByName, 2 and ByName2 forms. SetOSInstallationParameters,
    ''' with its own ByName form, is a plural name beside them, making six slots.
    ''' </summary>
    Private SetOSInstallationParameterOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetOSInstallationParameterByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Activate, Cancel, ReActivate and ReInstall each have a plain form and a ByName form.
    ''' </summary>
    Private ActivateOSInstallationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ActivateOSInstallationByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CancelOSInstallationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CancelOSInstallationByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ReActivate carries a capital A. Because case is ignored, Reactivate would be the same
    ''' identifier.
    ''' </summary>
    Private ReActivateOSInstallationOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReActivateOSInstallationByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ReInstallOS and ReInstallOSByName end in OS rather than OSInstallation.
    ''' </summary>
    Private ReInstallOSOperationCompleted As System.Threading.SendOrPostCallback
    
    Private ReInstallOSByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnnamedOSIMRegisteredComputers and GetUnmanagedOSIMRegisteredComputers differ in only a
    ''' few letters. Check the name before attaching a handler.
    ''' </summary>
    Private GetUnnamedOSIMRegisteredComputersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetUnmanagedOSIMRegisteredComputersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOSInstallationRequest has an OS prefix, while GetInstallationRequestList does not.
    ''' </summary>
    Private GetOSInstallationRequestOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOSInstallationRequestByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetInstallationRequestList and its ByName form end in List but have no Open or Close partner
    ''' of that name.
    ''' </summary>
    Private GetInstallationRequestListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetInstallationRequestListByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteOSInstallationRequestOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeleteOSInstallationRequestByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeRegisterOSIMComputer uses a capital R, like DeRegisterBootImage and DeRegisterOSImage.
    ''' </summary>
    Private DeRegisterOSIMComputerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeRegisterOSIMComputerByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetOSIMComputerMACAddressByName appears here only in its ByName form.
    ''' </summary>
    Private SetOSIMComputerMACAddressByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOSInstallationParameters, GetOSIMParameterDefaults and GetOSImageParameters are three
    ''' different names with separate slots.
    ''' </summary>
    Private GetOSInstallationParametersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOSInstallationParametersByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetBootImageList and GetBootServerList each have a 2 form further down.
    ''' </summary>
    Private GetBootImageListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' AssignOSIMTargetsToBootServer has a ByName form. AssignOSImageToOSIMTargets reverses the
    ''' direction and has a field of its own.
    ''' </summary>
    Private AssignOSIMTargetsToBootServerOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssignOSIMTargetsToBootServerByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OpenScalabilityServerList, GetScalabilityServers and CloseScalabilityServerList each
    ''' have their own callback. GetDeploymentPackagesOnScalabilityServer is unrelated to this
    ''' list.
    ''' </summary>
    Private OpenScalabilityServerListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetScalabilityServers is the Get of this trio. GetDeploymentPackagesOnScalabilityServer uses
    ''' the singular Server.
    ''' </summary>
    Private GetScalabilityServersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseScalabilityServerListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SearchComputerProperty is the only Search verb among these fields.
    ''' </summary>
    Private SearchComputerPropertyOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOSImageParametersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBootServerListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeRegisterBootImage and DeRegisterOSImage are declared next to each other.
    ''' </summary>
    Private DeRegisterBootImageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private DeRegisterOSImageOperationCompleted As System.Threading.SendOrPostCallback
    
    Private AssignOSImageToOSIMTargetsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetBootImageDeployedBootServers and GetOSImageDeployedBootServers differ only in their first
    ''' noun.
    ''' </summary>
    Private GetBootImageDeployedBootServersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOSImageDeployedBootServersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The OS image trio starts here. GetOSImages has a 2 form.
    ''' </summary>
    Private OpenOSImageListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOSImagesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseOSImageListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The OSIM target trio starts here. GetOSIMTargets has a 2 form, and GetOSIMTargetList is a
    ''' separate single name.
    ''' </summary>
    Private OpenOSIMTargetListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOSIMTargetsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseOSIMTargetListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' OpenUnitGroupComputerMembersList2 and GetUnitGroupComputerMembers2 are operations
    ''' distinct from the unsuffixed computer-member list. GetUnitGroupComputerMembers3 likewise
    ''' has its own field, so handlers on one do not see the others.
    ''' </summary>
    Private OpenUnitGroupComputerMembersList2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitGroupComputerMembers2 pairs by name with OpenUnitGroupComputerMembersList2, declared
    ''' just above.
    ''' </summary>
    Private GetUnitGroupComputerMembers2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOSIMTarget and GetOSIMTargetByName differ from the list names GetOSIMTargets and
    ''' GetOSIMTargetList.
    ''' </summary>
    Private GetOSIMTargetOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOSIMTargetByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetImageFlagDescription has a single slot.
    ''' </summary>
    Private GetImageFlagDescriptionOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Asset script job operations each complete through their own field. Linking to a unit and
    ''' linking to a unit group are separate operations, as are the two unlink forms.
    ''' </summary>
    Private CreateAssetScriptJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetAssetScriptJob and SetAssetScriptJob use the same AssetScriptJob stem as the create
    ''' above.
    ''' </summary>
    Private GetAssetScriptJobOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetAssetScriptJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteAssetJobs uses AssetJobs, while create, get and set use AssetScriptJob. Search for
    ''' both stems.
    ''' </summary>
    Private DeleteAssetJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The asset-script-job trio starts here.
    ''' </summary>
    Private OpenAssetScriptJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetAssetScriptJobsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private CloseAssetScriptJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkAssetJobsToUnit is a prefix of LinkAssetJobsToUnitGroup, which is the next field. Match
    ''' the whole name.
    ''' </summary>
    Private LinkAssetJobsToUnitOperationCompleted As System.Threading.SendOrPostCallback
    
    Private LinkAssetJobsToUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Visual Basic identifiers are not case-sensitive. A new member that differs from
    ''' UnLinkAssetJobsFromUnitOperationCompleted or UnLinkItemsFromUnitGroupOperationCompleted
    ''' only in the case of the L would clash with it. The mixed Unlink and UnLink spellings in
    ''' this class are distinct members only because the rest of each name differs.
    ''' </summary>
    Private UnLinkAssetJobsFromUnitOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UnLinkAssetJobsFromUnitGroup uses the same capital-L spelling as UnLinkAssetJobsFromUnit.
    ''' </summary>
    Private UnLinkAssetJobsFromUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' ActivateJobCheck is separate from ActivateSoftwareJobContainer and ActivateOSInstallation.
    ''' </summary>
    Private ActivateJobCheckOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOSImages2 is the second slot for the OS image Get.
    ''' </summary>
    Private GetOSImages2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitGroupComputerMembers3 is the third slot on that stem.
    ''' </summary>
    Private GetUnitGroupComputerMembers3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOSIMTargets2 is the second slot for the OSIM target Get.
    ''' </summary>
    Private GetOSIMTargets2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' IsServiceDeskIntegrationEnabled, GetServiceDeskRequestURLForContainer and
    ''' GetServiceDeskTemplates each have their own callback. None of them raises another's
    ''' event.
    ''' </summary>
    Private IsServiceDeskIntegrationEnabledOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetServiceDeskRequestURLForContainer is one of three service-desk slots.
    ''' </summary>
    Private GetServiceDeskRequestURLForContainerOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwareJobContainer4 is the fourth numbered container create. The plain form, 2, 3
    ''' and 4 all have separate fields.
    ''' </summary>
    Private CreateSoftwareJobContainer4OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetServiceDeskTemplatesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitGroupByName is the ByName form beside GetUnitGroup and GetUnitGroup2.
    ''' </summary>
    Private GetUnitGroupByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetComputerOSName shares the GetComputer prefix with several other fields.
    ''' </summary>
    Private GetComputerOSNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetOSInstallationParameter2 and SetOSInstallationParameterByName2 are distinct from the
    ''' unsuffixed parameter setters. SetOSInstallationParameters and its ByName form, further
    ''' down, are further separate operations.
    ''' </summary>
    Private SetOSInstallationParameter2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetOSInstallationParameterByName2 places the digit after ByName.
    ''' </summary>
    Private SetOSInstallationParameterByName2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOSIMParameterDefaults and GetOSIMParameterDefaultsByName are declared next to each other.
    ''' </summary>
    Private GetOSIMParameterDefaultsOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetOSIMParameterDefaultsByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetHardWareModelList spells HardWare with a capital W, while GetComputerHWModel abbreviates
    ''' it. Search for both spellings.
    ''' </summary>
    Private GetHardWareModelListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitGroupsXML and GetOSTypesXML are the two names ending in XML.
    ''' </summary>
    Private GetUnitGroupsXMLOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetComputerHWModel and GetComputerHWModelByName follow one another.
    ''' </summary>
    Private GetComputerHWModelOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetComputerHWModelByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetQueryFolderId and GetQueryFolders differ in their endings and have separate slots.
    ''' </summary>
    Private GetQueryFolderIdOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetQueryFoldersOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetQueries2 is separate from GetQueries, the Get of the query-list trio.
    ''' </summary>
    Private GetQueries2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetBootImageList2 and GetBootServerList2 come in a row, each with its own slot.
    ''' </summary>
    Private GetBootImageList2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetBootServerList2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageList has a 3 form further down in a separate field.
    ''' </summary>
    Private GetSoftwarePackageListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetInstalledComponents3 is the third installed-components slot.
    ''' </summary>
    Private GetInstalledComponents3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetManagerConfigurationParameterInt is separate from GetManagerConfigurationParameterValue,
    ''' declared near the end.
    ''' </summary>
    Private GetManagerConfigurationParameterIntOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetManagerProperties and GetComputerSDProperties both end in Properties but are unrelated
    ''' slots.
    ''' </summary>
    Private GetManagerPropertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetComputerSDProperties and its ByName form are declared next to each other.
    ''' </summary>
    Private GetComputerSDPropertiesOperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetComputerSDPropertiesByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOSTypesXML is the second XML-suffixed name.
    ''' </summary>
    Private GetOSTypesXMLOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetComputerByName is the ByName form of GetComputer.
    ''' </summary>
    Private GetComputerByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetOSIMTargetList is distinct from the OSIM target trio and from GetOSIMTargets.
    ''' </summary>
    Private GetOSIMTargetListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetOSInstallationParameters is plural, while SetOSInstallationParameter above is singular.
    ''' Both have ByName forms.
    ''' </summary>
    Private SetOSInstallationParametersOperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetOSInstallationParametersByNameOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePackage3, SetSoftwarePackage3 and GetSoftwarePackage3 come in a row.
    ''' </summary>
    Private CreateSoftwarePackage3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePackage3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackage3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageList3 is the second slot on the GetSoftwarePackageList stem.
    ''' </summary>
    Private GetSoftwarePackageList3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' The procedure 3 block covers create, added create, set, gets and the group Get.
    ''' </summary>
    Private CreateSoftwarePackageProcedure3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private CreateAddedSoftwarePackageProcedure3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private SetSoftwarePackageProcedure3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedures3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedure3OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetQuery2 and GetQuery2 come one after the other.
    ''' </summary>
    Private SetQuery2OperationCompleted As System.Threading.SendOrPostCallback
    
    Private GetQuery2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageProcedureList has a 2 form further down.
    ''' </summary>
    Private GetSoftwarePackageProcedureListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageProcedure4 is the fourth numbered procedure Get.
    ''' </summary>
    Private GetSoftwarePackageProcedure4OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitSoftwareJobList has a single Unit, unlike GetUnitUnitSoftwareJobs.
    ''' </summary>
    Private GetUnitSoftwareJobListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageInstallationList uses the singular Installation followed by List.
    ''' </summary>
    Private GetSoftwarePackageInstallationListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageProcedureGroupProcedureList has a 2 form further down.
    ''' </summary>
    Private GetSoftwarePackageProcedureGroupProcedureListOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetAuthenticatedURI has its own callback field. It does not share completion with any of
    ''' the login or challenge operations.
    ''' </summary>
    Private GetAuthenticatedURIOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Login3 and Login4 each have their own callback field. Code that waits for LoginCompleted
    ''' will not see these calls complete.
    ''' </summary>
    Private Login3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Login4 is the last of the four login slots, alongside Login, Login2 and Login3.
    ''' </summary>
    Private Login4OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' WSChallenge2 has its own callback, distinct from WSChallenge. Handlers written for
    ''' WSChallengeCompleted do not run for it.
    ''' </summary>
    Private WSChallenge2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateComputer2 pairs by name with CreateComputer, declared earlier.
    ''' </summary>
    Private CreateComputer2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetLocale has a single slot.
    ''' </summary>
    Private GetLocaleOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetUnitGroup2 pairs by name with GetUnitGroup near the top.
    ''' </summary>
    Private GetUnitGroup2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateUnitGroup3 is the highest numbered unit-group create.
    ''' </summary>
    Private CreateUnitGroup3OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkItemsToUnitGroup uses Link with a lower-case l, while its partner
    ''' UnLinkItemsFromUnitGroup uses a capital L.
    ''' </summary>
    Private LinkItemsToUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    Private UnLinkItemsFromUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' MoveItemsToUnitGroup is separate from both the link and the unlink of items.
    ''' </summary>
    Private MoveItemsToUnitGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteItems is separate from DeleteSoftwareItems, which is a longer name sharing only the
    ''' verb.
    ''' </summary>
    Private DeleteItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteAlerts, UpdateAlerts and DeleteAllAlerts are three separate operations.
    ''' DeleteAllAlertsCompleted does not fire for a DeleteAlerts call.
    ''' </summary>
    Private DeleteAlertsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UpdateAlerts is the only Update verb among these fields.
    ''' </summary>
    Private UpdateAlertsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' DeleteAllAlerts places All between the verb and the noun, unlike DeleteAlerts.
    ''' </summary>
    Private DeleteAllAlertsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwareJobOutputFile and GetSoftwareJobOutputFile2 complete through separate fields
    ''' and events.
    ''' </summary>
    Private GetSoftwareJobOutputFileOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwareJobOutputFile2 is the second slot on that stem.
    ''' </summary>
    Private GetSoftwareJobOutputFile2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetManagerDateTime2 is declared far from GetManagerDateTime.
    ''' </summary>
    Private GetManagerDateTime2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetManagerConfigurationParameterValue shares its prefix with the Int form declared earlier.
    ''' </summary>
    Private GetManagerConfigurationParameterValueOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' LinkItemsToSoftwareGroup and UnLinkItemsFromSoftwareGroup mirror the unit-group item pair.
    ''' </summary>
    Private LinkItemsToSoftwareGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' UnLinkItemsFromSoftwareGroup uses a capital L.
    ''' </summary>
    Private UnLinkItemsFromSoftwareGroupOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedure runs from the unsuffixed form through suffix 5. Each
    ''' suffix is its own operation with its own callback, and handlers on one suffix never run
    ''' for another.
    ''' </summary>
    Private CreateSoftwarePackageProcedure4OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageProcedureList2 is the second slot on that stem.
    ''' </summary>
    Private GetSoftwarePackageProcedureList2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageProcedure5 is the highest numbered procedure Get.
    ''' </summary>
    Private GetSoftwarePackageProcedure5OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageProcedureGroupProcedureList2 is the second slot on that stem.
    ''' </summary>
    Private GetSoftwarePackageProcedureGroupProcedureList2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4 is the fourth slot on that long
    ''' stem.
    ''' </summary>
    Private GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedure5 is the highest numbered procedure create.
    ''' </summary>
    Private CreateSoftwarePackageProcedure5OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateAddedSoftwarePackageProcedure4 is the fourth numbered added-procedure create.
    ''' </summary>
    Private CreateAddedSoftwarePackageProcedure4OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateAddedProcedureWithNewFiles and CreateAddedProcedureWithNewFiles2 are separate from
    ''' the CreateAddedSoftwarePackageProcedure family. Each has its own field.
    ''' </summary>
    Private CreateAddedProcedureWithNewFilesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateAddedProcedureWithNewFiles2 is the second slot on that stem.
    ''' </summary>
    Private CreateAddedProcedureWithNewFiles2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSoftwarePackageProcedure4 and SetSoftwarePackageProcedure5 come in a row.
    ''' </summary>
    Private SetSoftwarePackageProcedure4OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' SetSoftwarePackageProcedure5 is the highest numbered procedure set.
    ''' </summary>
    Private SetSoftwarePackageProcedure5OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedureDependency2 is the second dependency create.
    ''' </summary>
    Private CreateSoftwarePackageProcedureDependency2OperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RepositionSoftwarePackageProcedureDependencies and RepositionSoftwareItems are distinct
    ''' from RepositionSoftwarePackageProcedure and its ByName form earlier in the list.
    ''' </summary>
    Private RepositionSoftwarePackageProcedureDependenciesOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' RepositionSoftwareItems shares only the verb with the procedure reposition names.
    ''' </summary>
    Private RepositionSoftwareItemsOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' CreateSoftwareJob is a prefix of CreateSoftwareJobContainer. Match the whole identifier when
    ''' searching.
    ''' </summary>
    Private CreateSoftwareJobOperationCompleted As System.Threading.SendOrPostCallback
    
    ''' <summary>
    ''' Each Completed event pairs with the OperationCompleted field of the same operation name.
    ''' The event name is the operation name plus Completed, and its delegate type is the event
    ''' name plus EventHandler. Handlers attach with AddHandler or through a WithEvents variable
    ''' and Handles. In Visual Basic, RaiseEvent with no handler attached does nothing, so a
    ''' completion nobody subscribed to is dropped without an error. For each event the compiler
    ''' also creates a hidden field named after the event plus Event, for example
    ''' LoginCompletedEvent. A member of that name added to this class would therefore conflict.
    ''' </summary>
    Public Event LoginCompleted As LoginCompletedEventHandler
    
    ''' <summary>
    ''' Login2Completed gets its own compiler-created backing field, Login2CompletedEvent, which
    ''' holds a separate invocation list from LoginCompleted.
    ''' </summary>
    Public Event Login2Completed As Login2CompletedEventHandler
    
    ''' <summary>
    ''' Attaching the same handler to LogoutCompleted twice adds it twice, and it then runs twice
    ''' per raise. Each RemoveHandler takes out one occurrence.
    ''' </summary>
    Public Event LogoutCompleted As LogoutCompletedEventHandler
    
    ''' <summary>
    ''' Handles can bind a method to this event only through a WithEvents variable of this class,
    ''' and the method's parameters must fit UnlinkUserAccountsFromUnitGroupCompletedEventHandler.
    ''' </summary>
    Public Event UnlinkUserAccountsFromUnitGroupCompleted As UnlinkUserAccountsFromUnitGroupCompletedEventHandler
    
    Public Event UnlinkComputersFromUnitGroupCompleted As UnlinkComputersFromUnitGroupCompletedEventHandler
    
    ''' <summary>
    ''' One method can appear in a single Handles clause for several of these events when its
    ''' parameters fit every handler type named.
    ''' </summary>
    Public Event UnlinkUserProfilesFromUnitGroupCompleted As UnlinkUserProfilesFromUnitGroupCompletedEventHandler
    
    Public Event UnlinkUnitGroupsFromUnitGroupCompleted As UnlinkUnitGroupsFromUnitGroupCompletedEventHandler
    
    ''' <summary>
    ''' The event is Public, so any code holding the proxy can subscribe. While subscribed, the
    ''' proxy's invocation list keeps the subscriber's object reachable for as long as the proxy
    ''' itself is.
    ''' </summary>
    Public Event CreateUnitGroupCompleted As CreateUnitGroupCompletedEventHandler
    
    Public Event LinkUserAccountsToUnitGroupCompleted As LinkUserAccountsToUnitGroupCompletedEventHandler
    
    Public Event LinkComputersToUnitGroupCompleted As LinkComputersToUnitGroupCompletedEventHandler
    
    Public Event LinkUserProfilesToUnitGroupCompleted As LinkUserProfilesToUnitGroupCompletedEventHandler
    
    Public Event LinkUnitGroupsToUnitGroupCompleted As LinkUnitGroupsToUnitGroupCompletedEventHandler
    
    ''' <summary>
    ''' A multicast delegate calls its handlers in the order they were added, so the handlers of
    ''' OpenQueryListCompleted run in subscription order.
    ''' </summary>
    Public Event OpenQueryListCompleted As OpenQueryListCompletedEventHandler
    
    ''' <summary>
    ''' If a handler throws during a raise, handlers added after it do not run for that raise,
    ''' because multicast invocation stops at the first exception.
    ''' </summary>
    Public Event GetQueriesCompleted As GetQueriesCompletedEventHandler
    
    Public Event CloseQueryListCompleted As CloseQueryListCompletedEventHandler
    
    ''' <summary>
    ''' RemoveHandler with AddressOf the same method on the same object removes the subscription,
    ''' because delegates compare equal by target and method.
    ''' </summary>
    Public Event OpenQueryResultListCompleted As OpenQueryResultListCompletedEventHandler
    
    ''' <summary>
    ''' A handler attached as a lambda cannot be removed by writing the same lambda again, since
    ''' each lambda produces a distinct delegate. Keep the delegate in a variable if it must be
    ''' removed later.
    ''' </summary>
    Public Event GetQueryResultsCompleted As GetQueryResultsCompletedEventHandler
    
    Public Event CloseQueryResultListCompleted As CloseQueryResultListCompletedEventHandler
    
    ''' <summary>
    ''' OpenUnitGroupUnitGroupMembersListCompleted has the backing field
    ''' OpenUnitGroupUnitGroupMembersListCompletedEvent, so that name is taken in this class.
    ''' </summary>
    Public Event OpenUnitGroupUnitGroupMembersListCompleted As OpenUnitGroupUnitGroupMembersListCompletedEventHandler
    
    Public Event GetUnitGroupUnitGroupMembersCompleted As GetUnitGroupUnitGroupMembersCompletedEventHandler
    
    Public Event CloseUnitGroupUnitGroupMembersListCompleted As CloseUnitGroupUnitGroupMembersListCompletedEventHandler
    
    Public Event OpenUnitGroupUserAccountMembersListCompleted As OpenUnitGroupUserAccountMembersListCompletedEventHandler
    
    Public Event GetUnitGroupUserAccountMembersCompleted As GetUnitGroupUserAccountMembersCompletedEventHandler
    
    Public Event CloseUnitGroupUserAccountMembersListCompleted As CloseUnitGroupUserAccountMembersListCompletedEventHandler
    
    Public Event OpenUnitGroupComputerMembersListCompleted As OpenUnitGroupComputerMembersListCompletedEventHandler
    
    ''' <summary>
    ''' GetUnitGroupComputerMembersCompleted, GetUnitGroupComputerMembers2Completed and
    ''' GetUnitGroupComputerMembers3Completed are three events, each with its own invocation list.
    ''' </summary>
    Public Event GetUnitGroupComputerMembersCompleted As GetUnitGroupComputerMembersCompletedEventHandler
    
    Public Event CloseUnitGroupComputerMembersListCompleted As CloseUnitGroupComputerMembersListCompletedEventHandler
    
    Public Event OpenUnitGroupUserProfileMembersListCompleted As OpenUnitGroupUserProfileMembersListCompletedEventHandler
    
    Public Event GetUnitGroupUserProfileMembersCompleted As GetUnitGroupUserProfileMembersCompletedEventHandler
    
    Public Event CloseUnitGroupUserProfileMembersListCompleted As CloseUnitGroupUserProfileMembersListCompletedEventHandler
    
    ''' <summary>
    ''' DeleteUnitGroupsCompleted has three relatives: DeleteUnitGroupsByNameCompleted,
    ''' DeleteUnitGroups2Completed and DeleteUnitGroupsByName2Completed. A subscription on one adds
    ''' nothing to the others.
    ''' </summary>
    Public Event DeleteUnitGroupsCompleted As DeleteUnitGroupsCompletedEventHandler
    
    Public Event GetUnitGroupCompleted As GetUnitGroupCompletedEventHandler
    
    Public Event GetUserAccountCompleted As GetUserAccountCompletedEventHandler
    
    ''' <summary>
    ''' GetComputerCompleted and GetComputerByNameCompleted are separate events. Code that may call
    ''' either form needs a handler on each.
    ''' </summary>
    Public Event GetComputerCompleted As GetComputerCompletedEventHandler
    
    Public Event GetUserProfileCompleted As GetUserProfileCompletedEventHandler
    
    Public Event SetUnitGroupCompleted As SetUnitGroupCompletedEventHandler
    
    Public Event OpenUnitGroupUnitMembersListCompleted As OpenUnitGroupUnitMembersListCompletedEventHandler
    
    ''' <summary>
    ''' GetUnitGroupUnitMembersCompleted differs from GetUnitGroupUnitGroupMembersCompleted by the
    ''' word Group.
    ''' </summary>
    Public Event GetUnitGroupUnitMembersCompleted As GetUnitGroupUnitMembersCompletedEventHandler
    
    Public Event CloseUnitGroupUnitMembersListCompleted As CloseUnitGroupUnitMembersListCompletedEventHandler
    
    Public Event FindUserAccountCompleted As FindUserAccountCompletedEventHandler
    
    Public Event FindComputerCompleted As FindComputerCompletedEventHandler
    
    Public Event FindUserProfileCompleted As FindUserProfileCompletedEventHandler
    
    Public Event OpenUnitUnitGroupListCompleted As OpenUnitUnitGroupListCompletedEventHandler
    
    Public Event GetUnitUnitGroupsCompleted As GetUnitUnitGroupsCompletedEventHandler
    
    Public Event CloseUnitUnitGroupListCompleted As CloseUnitUnitGroupListCompletedEventHandler
    
    ''' <summary>
    ''' CreateQueryCompleted and CreateQuery2Completed are two events. Attaching to one leaves the
    ''' other's list unchanged.
    ''' </summary>
    Public Event CreateQueryCompleted As CreateQueryCompletedEventHandler
    
    Public Event DeleteQueriesCompleted As DeleteQueriesCompletedEventHandler
    
    Public Event GetQueryCompleted As GetQueryCompletedEventHandler
    
    Public Event SetQueryCompleted As SetQueryCompletedEventHandler
    
    Public Event EvaluateUnitGroupQueryCompleted As EvaluateUnitGroupQueryCompletedEventHandler
    
    ''' <summary>
    ''' Each inventory trio has three events, so the four trios give twelve events in a row.
    ''' </summary>
    Public Event OpenUnitInventoryComponentListCompleted As OpenUnitInventoryComponentListCompletedEventHandler
    
    Public Event GetUnitInventoryComponentsCompleted As GetUnitInventoryComponentsCompletedEventHandler
    
    Public Event CloseUnitInventoryComponentListCompleted As CloseUnitInventoryComponentListCompletedEventHandler
    
    Public Event OpenUnitInventoryComponentGroupListCompleted As OpenUnitInventoryComponentGroupListCompletedEventHandler
    
    Public Event GetUnitInventoryComponentGroupsCompleted As GetUnitInventoryComponentGroupsCompletedEventHandler
    
    Public Event CloseUnitInventoryComponentGroupListCompleted As CloseUnitInventoryComponentGroupListCompletedEventHandler
    
    Public Event OpenUnitInventoryGroupListCompleted As OpenUnitInventoryGroupListCompletedEventHandler
    
    Public Event GetUnitInventoryGroupsCompleted As GetUnitInventoryGroupsCompletedEventHandler
    
    Public Event CloseUnitInventoryGroupListCompleted As CloseUnitInventoryGroupListCompletedEventHandler
    
    Public Event OpenUnitInventoryItemListCompleted As OpenUnitInventoryItemListCompletedEventHandler
    
    Public Event GetUnitInventoryItemsCompleted As GetUnitInventoryItemsCompletedEventHandler
    
    Public Event CloseUnitInventoryItemListCompleted As CloseUnitInventoryItemListCompletedEventHandler
    
    ''' <summary>
    ''' ResumeSoftwareJobsCompleted, SuspendSoftwareJobsCompleted and CancelSoftwareJobsCompleted
    ''' are three separate invocation lists.
    ''' </summary>
    Public Event ResumeSoftwareJobsCompleted As ResumeSoftwareJobsCompletedEventHandler
    
    Public Event SuspendSoftwareJobsCompleted As SuspendSoftwareJobsCompletedEventHandler
    
    Public Event CancelSoftwareJobsCompleted As CancelSoftwareJobsCompletedEventHandler
    
    Public Event CreateRecoverSoftwareJobCompleted As CreateRecoverSoftwareJobCompletedEventHandler
    
    Public Event CreateRenewSoftwareJobCompleted As CreateRenewSoftwareJobCompletedEventHandler
    
    ''' <summary>
    ''' OpenSoftwarePackageInstallationListCompleted belongs to the installation trio.
    ''' GetSoftwarePackageInstallationListCompleted, further down, is a different event.
    ''' </summary>
    Public Event OpenSoftwarePackageInstallationListCompleted As OpenSoftwarePackageInstallationListCompletedEventHandler
    
    Public Event GetSoftwarePackageInstallationsCompleted As GetSoftwarePackageInstallationsCompletedEventHandler
    
    Public Event CloseSoftwarePackageInstallationListCompleted As CloseSoftwarePackageInstallationListCompletedEventHandler
    
    Public Event OpenUnitUnitSoftwareJobListCompleted As OpenUnitUnitSoftwareJobListCompletedEventHandler
    
    Public Event GetUnitUnitSoftwareJobsCompleted As GetUnitUnitSoftwareJobsCompletedEventHandler
    
    Public Event CloseUnitUnitSoftwareJobListCompleted As CloseUnitUnitSoftwareJobListCompletedEventHandler
    
    Public Event OpenUnitUnitSoftwareInstallationJobListCompleted As OpenUnitUnitSoftwareInstallationJobListCompletedEventHandler
    
    Public Event GetUnitUnitSoftwareInstallationJobsCompleted As GetUnitUnitSoftwareInstallationJobsCompletedEventHandler
    
    Public Event CloseUnitUnitSoftwareInstallationJobListCompleted As CloseUnitUnitSoftwareInstallationJobListCompletedEventHandler
    
    Public Event CreateSoftwarePackageVolumeCompleted As CreateSoftwarePackageVolumeCompletedEventHandler
    
    Public Event DeleteSoftwarePackageVolumesCompleted As DeleteSoftwarePackageVolumesCompletedEventHandler
    
    ''' <summary>
    ''' The volume trio events follow the same pattern as the other list trios: one event per
    ''' member.
    ''' </summary>
    Public Event OpenSoftwarePackageVolumeListCompleted As OpenSoftwarePackageVolumeListCompletedEventHandler
    
    Public Event GetSoftwarePackageVolumesCompleted As GetSoftwarePackageVolumesCompletedEventHandler
    
    Public Event CloseSoftwarePackageVolumeListCompleted As CloseSoftwarePackageVolumeListCompletedEventHandler
    
    Public Event GetSoftwarePackageVolumeCompleted As GetSoftwarePackageVolumeCompletedEventHandler
    
    Public Event SetSoftwarePackageVolumeCompleted As SetSoftwarePackageVolumeCompletedEventHandler
    
    Public Event OpenSoftwarePackageVolumeElementListCompleted As OpenSoftwarePackageVolumeElementListCompletedEventHandler
    
    Public Event GetSoftwarePackageVolumeElementsCompleted As GetSoftwarePackageVolumeElementsCompletedEventHandler
    
    Public Event CloseSoftwarePackageVolumeElementListCompleted As CloseSoftwarePackageVolumeElementListCompletedEventHandler
    
    Public Event FindSoftwarePackageProcedureCompleted As FindSoftwarePackageProcedureCompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedureCompleted has four numbered relatives, for suffixes 2 to 5,
    ''' each a separate event.
    ''' </summary>
    Public Event CreateSoftwarePackageProcedureCompleted As CreateSoftwarePackageProcedureCompletedEventHandler
    
    Public Event DeleteSoftwarePackageProceduresCompleted As DeleteSoftwarePackageProceduresCompletedEventHandler
    
    Public Event OpenSoftwarePackageProcedureListCompleted As OpenSoftwarePackageProcedureListCompletedEventHandler
    
    Public Event GetSoftwarePackageProceduresCompleted As GetSoftwarePackageProceduresCompletedEventHandler
    
    Public Event CloseSoftwarePackageProcedureListCompleted As CloseSoftwarePackageProcedureListCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwarePackageProcedureCompleted and GetSoftwarePackageProceduresCompleted differ by one
    ''' letter. A method that fits both handler types compiles against either event.
    ''' </summary>
    Public Event GetSoftwarePackageProcedureCompleted As GetSoftwarePackageProcedureCompletedEventHandler
    
    Public Event SetSoftwarePackageProcedureCompleted As SetSoftwarePackageProcedureCompletedEventHandler
    
    Public Event CreateSoftwarePackageProcedureDependencyCompleted As CreateSoftwarePackageProcedureDependencyCompletedEventHandler
    
    Public Event OpenSoftwarePackageProcedureDependencyListCompleted As OpenSoftwarePackageProcedureDependencyListCompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureDependenciesCompleted As GetSoftwarePackageProcedureDependenciesCompletedEventHandler
    
    Public Event CloseSoftwarePackageProcedureDependencyListCompleted As CloseSoftwarePackageProcedureDependencyListCompletedEventHandler
    
    ''' <summary>
    ''' DeleteSoftwarePackageProcedureDependencyCompleted is singular, matching its field and
    ''' handler type.
    ''' </summary>
    Public Event DeleteSoftwarePackageProcedureDependencyCompleted As DeleteSoftwarePackageProcedureDependencyCompletedEventHandler
    
    Public Event CreateAddedSoftwarePackageProcedureCompleted As CreateAddedSoftwarePackageProcedureCompletedEventHandler
    
    Public Event ImportSoftwarePackageCompleted As ImportSoftwarePackageCompletedEventHandler
    
    Public Event FindSoftwarePackageCompleted As FindSoftwarePackageCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwarePackageCompleted has 2 and 3 forms, each with its own backing field.
    ''' </summary>
    Public Event GetSoftwarePackageCompleted As GetSoftwarePackageCompletedEventHandler
    
    Public Event CreateSoftwarePackageCompleted As CreateSoftwarePackageCompletedEventHandler
    
    Public Event DeleteSoftwarePackagesCompleted As DeleteSoftwarePackagesCompletedEventHandler
    
    Public Event SetSoftwarePackageCompleted As SetSoftwarePackageCompletedEventHandler
    
    Public Event OpenSoftwarePackageListCompleted As OpenSoftwarePackageListCompletedEventHandler
    
    Public Event GetSoftwarePackagesCompleted As GetSoftwarePackagesCompletedEventHandler
    
    Public Event CloseSoftwarePackageListCompleted As CloseSoftwarePackageListCompletedEventHandler
    
    ''' <summary>
    ''' SealSoftwarePackagesCompleted and UnsealSoftwarePackagesCompleted are separate events.
    ''' </summary>
    Public Event SealSoftwarePackagesCompleted As SealSoftwarePackagesCompletedEventHandler
    
    Public Event UnsealSoftwarePackagesCompleted As UnsealSoftwarePackagesCompletedEventHandler
    
    ''' <summary>
    ''' CopyElementsToSoftwarePackageVolumeCompleted and its 2 form keep separate invocation lists.
    ''' </summary>
    Public Event CopyElementsToSoftwarePackageVolumeCompleted As CopyElementsToSoftwarePackageVolumeCompletedEventHandler
    
    Public Event CopyElementsToSoftwarePackageVolume2Completed As CopyElementsToSoftwarePackageVolume2CompletedEventHandler
    
    Public Event DeleteElementsFromSoftwarePackageVolumeCompleted As DeleteElementsFromSoftwarePackageVolumeCompletedEventHandler
    
    Public Event CreateActivateSoftwareJobCompleted As CreateActivateSoftwareJobCompletedEventHandler
    
    Public Event CreateConfigureSoftwareJobCompleted As CreateConfigureSoftwareJobCompletedEventHandler
    
    Public Event CreateUninstallSoftwareJobCompleted As CreateUninstallSoftwareJobCompletedEventHandler
    
    ''' <summary>
    ''' CreateInstallSoftwareJobCompleted has seven relatives among the events: the
    ''' InSoftwarePolicy, ByName, 2 and 3 forms and their combinations.
    ''' </summary>
    Public Event CreateInstallSoftwareJobCompleted As CreateInstallSoftwareJobCompletedEventHandler
    
    Public Event FindSoftwareJobCompleted As FindSoftwareJobCompletedEventHandler
    
    Public Event OpenSoftwareJobUnitSoftwareJobListCompleted As OpenSoftwareJobUnitSoftwareJobListCompletedEventHandler
    
    Public Event GetSoftwareJobUnitSoftwareJobsCompleted As GetSoftwareJobUnitSoftwareJobsCompletedEventHandler
    
    Public Event CloseSoftwareJobUnitSoftwareJobListCompleted As CloseSoftwareJobUnitSoftwareJobListCompletedEventHandler
    
    Public Event OpenSoftwareJobListCompleted As OpenSoftwareJobListCompletedEventHandler
    
    Public Event GetSoftwareJobsCompleted As GetSoftwareJobsCompletedEventHandler
    
    Public Event CloseSoftwareJobListCompleted As CloseSoftwareJobListCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwareJobCompleted, GetSoftwareJob2Completed and GetSoftwareJob3Completed are three
    ''' events.
    ''' </summary>
    Public Event GetSoftwareJobCompleted As GetSoftwareJobCompletedEventHandler
    
    Public Event SetSoftwareJobCompleted As SetSoftwareJobCompletedEventHandler
    
    ''' <summary>
    ''' SealAndActivateSoftwareJobContainerCompleted has its own backing field,
    ''' SealAndActivateSoftwareJobContainerCompletedEvent.
    ''' </summary>
    Public Event SealAndActivateSoftwareJobContainerCompleted As SealAndActivateSoftwareJobContainerCompletedEventHandler
    
    Public Event SealAndBuildSoftwareJobContainerCompleted As SealAndBuildSoftwareJobContainerCompletedEventHandler
    
    Public Event ActivateSoftwareJobContainerCompleted As ActivateSoftwareJobContainerCompletedEventHandler
    
    Public Event HaltDeliverySoftwareJobContainerCompleted As HaltDeliverySoftwareJobContainerCompletedEventHandler
    
    Public Event ResumeDeliverySoftwareJobContainerCompleted As ResumeDeliverySoftwareJobContainerCompletedEventHandler
    
    Public Event CreateSoftwarePackageGroupCompleted As CreateSoftwarePackageGroupCompletedEventHandler
    
    Public Event CreateCatalogSoftwarePackageGroupCompleted As CreateCatalogSoftwarePackageGroupCompletedEventHandler
    
    Public Event CreatePatchRollupCompleted As CreatePatchRollupCompletedEventHandler
    
    Public Event CreateSoftwarePackageProcedureGroupCompleted As CreateSoftwarePackageProcedureGroupCompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwareJobContainerCompleted, together with its 2, 3 and 4 forms, makes four events
    ''' for container creation.
    ''' </summary>
    Public Event CreateSoftwareJobContainerCompleted As CreateSoftwareJobContainerCompletedEventHandler
    
    Public Event CreateSoftwarePolicyCompleted As CreateSoftwarePolicyCompletedEventHandler
    
    Public Event SetSoftwarePackageGroupCompleted As SetSoftwarePackageGroupCompletedEventHandler
    
    Public Event SetCatalogSoftwarePackageGroupCompleted As SetCatalogSoftwarePackageGroupCompletedEventHandler
    
    Public Event SetSoftwarePackageProcedureGroupCompleted As SetSoftwarePackageProcedureGroupCompletedEventHandler
    
    Public Event SetSoftwareJobContainerCompleted As SetSoftwareJobContainerCompletedEventHandler
    
    ''' <summary>
    ''' SetSoftwarePolicyCompleted has four relatives: the 2, 3, ByName and ByName3 forms.
    ''' </summary>
    Public Event SetSoftwarePolicyCompleted As SetSoftwarePolicyCompletedEventHandler
    
    Public Event GetSoftwarePackageGroupCompleted As GetSoftwarePackageGroupCompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureGroupCompleted As GetSoftwarePackageProcedureGroupCompletedEventHandler
    
    Public Event GetSoftwareJobContainerCompleted As GetSoftwareJobContainerCompletedEventHandler
    
    Public Event GetSoftwarePolicyCompleted As GetSoftwarePolicyCompletedEventHandler
    
    Public Event DeleteSoftwarePackageGroupsCompleted As DeleteSoftwarePackageGroupsCompletedEventHandler
    
    Public Event DeleteSoftwarePackageProcedureGroupsCompleted As DeleteSoftwarePackageProcedureGroupsCompletedEventHandler
    
    Public Event DeleteSoftwareJobContainersCompleted As DeleteSoftwareJobContainersCompletedEventHandler
    
    Public Event DeleteSoftwarePoliciesCompleted As DeleteSoftwarePoliciesCompletedEventHandler
    
    ''' <summary>
    ''' DeleteSoftwareItemsCompleted and DeleteItemsCompleted are different events.
    ''' </summary>
    Public Event DeleteSoftwareItemsCompleted As DeleteSoftwareItemsCompletedEventHandler
    
    Public Event EvaluateSoftwarePolicyCompleted As EvaluateSoftwarePolicyCompletedEventHandler
    
    Public Event EmptySoftwarePackageGroupsCompleted As EmptySoftwarePackageGroupsCompletedEventHandler
    
    Public Event EmptySoftwarePackageProcedureGroupsCompleted As EmptySoftwarePackageProcedureGroupsCompletedEventHandler
    
    Public Event SealSoftwareJobContainersCompleted As SealSoftwareJobContainersCompletedEventHandler
    
    ''' <summary>
    ''' SealSoftwarePoliciesCompleted and UnsealSoftwarePoliciesCompleted are separate, and
    ''' UnsealSoftwarePoliciesByNameCompleted is a third event.
    ''' </summary>
    Public Event SealSoftwarePoliciesCompleted As SealSoftwarePoliciesCompletedEventHandler
    
    Public Event UnsealSoftwareJobContainersCompleted As UnsealSoftwareJobContainersCompletedEventHandler
    
    Public Event UnsealSoftwarePoliciesCompleted As UnsealSoftwarePoliciesCompletedEventHandler
    
    Public Event FindSoftwarePackageGroupCompleted As FindSoftwarePackageGroupCompletedEventHandler
    
    Public Event FindSoftwarePackageProcedureGroupCompleted As FindSoftwarePackageProcedureGroupCompletedEventHandler
    
    Public Event FindSoftwareJobContainerCompleted As FindSoftwareJobContainerCompletedEventHandler
    
    Public Event FindSoftwarePolicyCompleted As FindSoftwarePolicyCompletedEventHandler
    
    Public Event OpenSoftwarePackageGroupListCompleted As OpenSoftwarePackageGroupListCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwarePackageGroupsCompleted and GetSoftwarePackageGroupsRecursiveCompleted share a
    ''' prefix but are separate events.
    ''' </summary>
    Public Event GetSoftwarePackageGroupsCompleted As GetSoftwarePackageGroupsCompletedEventHandler
    
    Public Event CloseSoftwarePackageGroupListCompleted As CloseSoftwarePackageGroupListCompletedEventHandler
    
    Public Event OpenSoftwarePackageProcedureGroupListCompleted As OpenSoftwarePackageProcedureGroupListCompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureGroupsCompleted As GetSoftwarePackageProcedureGroupsCompletedEventHandler
    
    Public Event CloseSoftwarePackageProcedureGroupListCompleted As CloseSoftwarePackageProcedureGroupListCompletedEventHandler
    
    ''' <summary>
    ''' The job-container list events have 2 and 3 forms, each declared separately.
    ''' </summary>
    Public Event OpenSoftwareJobContainerListCompleted As OpenSoftwareJobContainerListCompletedEventHandler
    
    Public Event GetSoftwareJobContainersCompleted As GetSoftwareJobContainersCompletedEventHandler
    
    Public Event CloseSoftwareJobContainerListCompleted As CloseSoftwareJobContainerListCompletedEventHandler
    
    Public Event OpenSoftwarePolicyListCompleted As OpenSoftwarePolicyListCompletedEventHandler
    
    Public Event GetSoftwarePoliciesCompleted As GetSoftwarePoliciesCompletedEventHandler
    
    Public Event CloseSoftwarePolicyListCompleted As CloseSoftwarePolicyListCompletedEventHandler
    
    Public Event OpenSoftwarePackageGroupListRecursiveCompleted As OpenSoftwarePackageGroupListRecursiveCompletedEventHandler
    
    Public Event GetSoftwarePackageGroupsRecursiveCompleted As GetSoftwarePackageGroupsRecursiveCompletedEventHandler
    
    Public Event CloseSoftwarePackageGroupListRecursiveCompleted As CloseSoftwarePackageGroupListRecursiveCompletedEventHandler
    
    Public Event OpenSoftwarePackageProcedureGroupListRecursiveCompleted As OpenSoftwarePackageProcedureGroupListRecursiveCompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureGroupsRecursiveCompleted As GetSoftwarePackageProcedureGroupsRecursiveCompletedEventHandler
    
    Public Event CloseSoftwarePackageProcedureGroupListRecursiveCompleted As CloseSoftwarePackageProcedureGroupListRecursiveCompletedEventHandler
    
    ''' <summary>
    ''' The recursive job-container events have Recursive2 and Recursive3 relatives.
    ''' </summary>
    Public Event OpenSoftwareJobContainerListRecursiveCompleted As OpenSoftwareJobContainerListRecursiveCompletedEventHandler
    
    Public Event GetSoftwareJobContainersRecursiveCompleted As GetSoftwareJobContainersRecursiveCompletedEventHandler
    
    Public Event CloseSoftwareJobContainerListRecursiveCompleted As CloseSoftwareJobContainerListRecursiveCompletedEventHandler
    
    Public Event OpenSoftwarePolicyListRecursiveCompleted As OpenSoftwarePolicyListRecursiveCompletedEventHandler
    
    Public Event GetSoftwarePoliciesRecursiveCompleted As GetSoftwarePoliciesRecursiveCompletedEventHandler
    
    Public Event CloseSoftwarePolicyListRecursiveCompleted As CloseSoftwarePolicyListRecursiveCompletedEventHandler
    
    ''' <summary>
    ''' The parent events place Parent right after the verb, matching their fields.
    ''' </summary>
    Public Event OpenParentSoftwarePackageGroupListCompleted As OpenParentSoftwarePackageGroupListCompletedEventHandler
    
    Public Event GetParentSoftwarePackageGroupsCompleted As GetParentSoftwarePackageGroupsCompletedEventHandler
    
    Public Event CloseParentSoftwarePackageGroupListCompleted As CloseParentSoftwarePackageGroupListCompletedEventHandler
    
    Public Event OpenParentSoftwarePackageProcedureGroupListCompleted As OpenParentSoftwarePackageProcedureGroupListCompletedEventHandler
    
    Public Event GetParentSoftwarePackageProcedureGroupsCompleted As GetParentSoftwarePackageProcedureGroupsCompletedEventHandler
    
    Public Event CloseParentSoftwarePackageProcedureGroupListCompleted As CloseParentSoftwarePackageProcedureGroupListCompletedEventHandler
    
    ''' <summary>
    ''' OpenParentSoftwareJobContainerListCompleted has 2 and 3 forms as separate events.
    ''' </summary>
    Public Event OpenParentSoftwareJobContainerListCompleted As OpenParentSoftwareJobContainerListCompletedEventHandler
    
    Public Event GetParentSoftwareJobContainersCompleted As GetParentSoftwareJobContainersCompletedEventHandler
    
    ''' <summary>
    ''' This event keeps the CloseParentSoftwarePackageJobContainerList spelling of its field
    ''' and handler type. Code that subscribes by the Open or Get naming pattern will not find
    ''' it under CloseParentSoftwareJobContainerListCompleted.
    ''' </summary>
    Public Event CloseParentSoftwarePackageJobContainerListCompleted As CloseParentSoftwarePackageJobContainerListCompletedEventHandler
    
    Public Event OpenSoftwarePackageGroupSoftwarePackageListCompleted As OpenSoftwarePackageGroupSoftwarePackageListCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwarePackageGroupSoftwarePackagesCompleted has 2, Recursive and Recursive2 relatives.
    ''' </summary>
    Public Event GetSoftwarePackageGroupSoftwarePackagesCompleted As GetSoftwarePackageGroupSoftwarePackagesCompletedEventHandler
    
    Public Event CloseSoftwarePackageGroupSoftwarePackageListCompleted As CloseSoftwarePackageGroupSoftwarePackageListCompletedEventHandler
    
    Public Event OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompleted As OpenSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompleted has 2, 3 and 4 relatives.
    ''' </summary>
    Public Event GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompleted As GetSoftwarePackageProcedureGroupSoftwarePackageProceduresCompletedEventHandler
    
    Public Event CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompleted As CloseSoftwarePackageProcedureGroupSoftwarePackageProcedureListCompletedEventHandler
    
    Public Event OpenSoftwareJobContainerSoftwareJobListCompleted As OpenSoftwareJobContainerSoftwareJobListCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwareJobContainerSoftwareJobsCompleted has 2 and 3 relatives.
    ''' </summary>
    Public Event GetSoftwareJobContainerSoftwareJobsCompleted As GetSoftwareJobContainerSoftwareJobsCompletedEventHandler
    
    Public Event CloseSoftwareJobContainerSoftwareJobListCompleted As CloseSoftwareJobContainerSoftwareJobListCompletedEventHandler
    
    Public Event OpenSoftwarePolicySoftwareJobListCompleted As OpenSoftwarePolicySoftwareJobListCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwarePolicySoftwareJobsCompleted has 2 and 3 relatives.
    ''' </summary>
    Public Event GetSoftwarePolicySoftwareJobsCompleted As GetSoftwarePolicySoftwareJobsCompletedEventHandler
    
    Public Event CloseSoftwarePolicySoftwareJobListCompleted As CloseSoftwarePolicySoftwareJobListCompletedEventHandler
    
    Public Event OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompleted As OpenSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEventHandler
    
    Public Event GetSoftwarePackageGroupSoftwarePackagesRecursiveCompleted As GetSoftwarePackageGroupSoftwarePackagesRecursiveCompletedEventHandler
    
    Public Event CloseSoftwarePackageGroupSoftwarePackageListRecursiveCompleted As CloseSoftwarePackageGroupSoftwarePackageListRecursiveCompletedEventHandler
    
    Public Event OpenSoftwarePolicySoftwarePolicyExceptionListCompleted As OpenSoftwarePolicySoftwarePolicyExceptionListCompletedEventHandler
    
    Public Event GetSoftwarePolicySoftwarePolicyExceptionsCompleted As GetSoftwarePolicySoftwarePolicyExceptionsCompletedEventHandler
    
    Public Event CloseSoftwarePolicySoftwarePolicyExceptionListCompleted As CloseSoftwarePolicySoftwarePolicyExceptionListCompletedEventHandler
    
    ''' <summary>
    ''' Each link event here has its own backing field, separate from that of the unlink event next
    ''' to it.
    ''' </summary>
    Public Event LinkSoftwarePackagesToSoftwarePackageGroupCompleted As LinkSoftwarePackagesToSoftwarePackageGroupCompletedEventHandler
    
    Public Event UnlinkSoftwarePackagesFromSoftwarePackageGroupCompleted As UnlinkSoftwarePackagesFromSoftwarePackageGroupCompletedEventHandler
    
    Public Event LinkSoftwarePackageGroupsToSoftwarePackageGroupCompleted As LinkSoftwarePackageGroupsToSoftwarePackageGroupCompletedEventHandler
    
    Public Event UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupCompleted As UnlinkSoftwarePackageGroupsFromSoftwarePackageGroupCompletedEventHandler
    
    Public Event LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupCompleted As LinkSoftwarePackageProcedureGroupsToSoftwarePackageGroupCompletedEventHandler
    
    Public Event UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupCompleted As UnlinkSoftwarePackageProcedureGroupsFromSoftwarePackageGroupCompletedEventHandler
    
    Public Event LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupCompleted As LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupCompletedEventHandler
    
    Public Event UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupCompleted As UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupCompletedEventHandler
    
    Public Event OpenUnitDiscoveredSoftwareListCompleted As OpenUnitDiscoveredSoftwareListCompletedEventHandler
    
    ''' <summary>
    ''' GetUnitDiscoveredSoftwareCompleted keeps the stem with no plural ending, like its field.
    ''' </summary>
    Public Event GetUnitDiscoveredSoftwareCompleted As GetUnitDiscoveredSoftwareCompletedEventHandler
    
    Public Event CloseUnitDiscoveredSoftwareListCompleted As CloseUnitDiscoveredSoftwareListCompletedEventHandler
    
    ''' <summary>
    ''' GetSystemGroupUUIDCompleted has a single event with no numbered form.
    ''' </summary>
    Public Event GetSystemGroupUUIDCompleted As GetSystemGroupUUIDCompletedEventHandler
    
    ''' <summary>
    ''' ResetTimeoutCompleted reports only the completion of the ResetTimeout call. It does not
    ''' signal any change to the client's own request timeout.
    ''' </summary>
    Public Event ResetTimeoutCompleted As ResetTimeoutCompletedEventHandler
    
    ''' <summary>
    ''' The four InSoftwarePolicy create events have ByName and 3 relatives further down.
    ''' </summary>
    Public Event CreateInstallSoftwareJobInSoftwarePolicyCompleted As CreateInstallSoftwareJobInSoftwarePolicyCompletedEventHandler
    
    Public Event CreateActivateSoftwareJobInSoftwarePolicyCompleted As CreateActivateSoftwareJobInSoftwarePolicyCompletedEventHandler
    
    Public Event CreateConfigureSoftwareJobInSoftwarePolicyCompleted As CreateConfigureSoftwareJobInSoftwarePolicyCompletedEventHandler
    
    Public Event CreateUninstallSoftwareJobInSoftwarePolicyCompleted As CreateUninstallSoftwareJobInSoftwarePolicyCompletedEventHandler
    
    ''' <summary>
    ''' SetTimeoutValueCompleted runs for SetTimeoutValue calls only. ResetTimeoutCompleted and
    ''' this event never fire for each other's calls.
    ''' </summary>
    Public Event SetTimeoutValueCompleted As SetTimeoutValueCompletedEventHandler
    
    ''' <summary>
    ''' GetInstalledComponentsCompleted, GetInstalledComponents2Completed and
    ''' GetInstalledComponents3Completed are three events.
    ''' </summary>
    Public Event GetInstalledComponentsCompleted As GetInstalledComponentsCompletedEventHandler
    
    Public Event ImportSoftwarePackage2Completed As ImportSoftwarePackage2CompletedEventHandler
    
    Public Event RepositionSoftwarePackageProcedureCompleted As RepositionSoftwarePackageProcedureCompletedEventHandler
    
    ''' <summary>
    ''' LinkSoftwareGroupsToSoftwarePackageGroupCompleted has a ByName relative with its own
    ''' invocation list.
    ''' </summary>
    Public Event LinkSoftwareGroupsToSoftwarePackageGroupCompleted As LinkSoftwareGroupsToSoftwarePackageGroupCompletedEventHandler
    
    Public Event UnlinkSoftwareGroupsFromSoftwarePackageGroupCompleted As UnlinkSoftwareGroupsFromSoftwarePackageGroupCompletedEventHandler
    
    Public Event CreateSoftwareGroupCompleted As CreateSoftwareGroupCompletedEventHandler
    
    Public Event DeleteSoftwareGroupsCompleted As DeleteSoftwareGroupsCompletedEventHandler
    
    Public Event SetSoftwareGroupCompleted As SetSoftwareGroupCompletedEventHandler
    
    ''' <summary>
    ''' CreateComputerCompleted and CreateComputer2Completed are separate events.
    ''' </summary>
    Public Event CreateComputerCompleted As CreateComputerCompletedEventHandler
    
    Public Event CreateUserProfileCompleted As CreateUserProfileCompletedEventHandler
    
    Public Event SetComputerCompleted As SetComputerCompletedEventHandler
    
    ''' <summary>
    ''' SetComputerByNameCompleted is distinct from SetComputerCompleted. Subscribe to whichever
    ''' operation the caller actually invokes.
    ''' </summary>
    Public Event SetComputerByNameCompleted As SetComputerByNameCompletedEventHandler
    
    Public Event SetUserProfileCompleted As SetUserProfileCompletedEventHandler
    
    Public Event SetUserProfileByNameCompleted As SetUserProfileByNameCompletedEventHandler
    
    ''' <summary>
    ''' DeleteComputersCompleted and DeleteComputersByNameCompleted are separate events.
    ''' </summary>
    Public Event DeleteComputersCompleted As DeleteComputersCompletedEventHandler
    
    Public Event DeleteComputersByNameCompleted As DeleteComputersByNameCompletedEventHandler
    
    Public Event DeleteUserProfilesCompleted As DeleteUserProfilesCompletedEventHandler
    
    Public Event DeleteUserProfilesByNameCompleted As DeleteUserProfilesByNameCompletedEventHandler
    
    Public Event DeleteSoftwareJobsInComputerCompleted As DeleteSoftwareJobsInComputerCompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwarePolicy2Completed is one of five policy-create events.
    ''' </summary>
    Public Event CreateSoftwarePolicy2Completed As CreateSoftwarePolicy2CompletedEventHandler
    
    Public Event SetSoftwarePolicy2Completed As SetSoftwarePolicy2CompletedEventHandler
    
    Public Event DeleteSoftwarePoliciesInUnitGroupCompleted As DeleteSoftwarePoliciesInUnitGroupCompletedEventHandler
    
    ''' <summary>
    ''' CreateUnitGroup2Completed and CreateUnitGroupByNameCompleted follow one another but do not
    ''' share a list.
    ''' </summary>
    Public Event CreateUnitGroup2Completed As CreateUnitGroup2CompletedEventHandler
    
    Public Event CreateUnitGroupByNameCompleted As CreateUnitGroupByNameCompletedEventHandler
    
    Public Event CreateSoftwarePolicyByNameCompleted As CreateSoftwarePolicyByNameCompletedEventHandler
    
    Public Event SetSoftwarePolicyByNameCompleted As SetSoftwarePolicyByNameCompletedEventHandler
    
    Public Event DeleteSoftwarePoliciesInUnitGroupByNameCompleted As DeleteSoftwarePoliciesInUnitGroupByNameCompletedEventHandler
    
    ''' <summary>
    ''' ImportSoftwarePackageByNameCompleted is the third import event, with
    ''' ImportSoftwarePackageCompleted and ImportSoftwarePackage2Completed.
    ''' </summary>
    Public Event ImportSoftwarePackageByNameCompleted As ImportSoftwarePackageByNameCompletedEventHandler
    
    Public Event RepositionSoftwarePackageProcedureByNameCompleted As RepositionSoftwarePackageProcedureByNameCompletedEventHandler
    
    Public Event LinkSoftwareGroupsToSoftwarePackageGroupByNameCompleted As LinkSoftwareGroupsToSoftwarePackageGroupByNameCompletedEventHandler
    
    Public Event UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameCompleted As UnlinkSoftwareGroupsFromSoftwarePackageGroupByNameCompletedEventHandler
    
    Public Event CreateSoftwareGroupByNameCompleted As CreateSoftwareGroupByNameCompletedEventHandler
    
    Public Event DeleteSoftwareGroupsByNameCompleted As DeleteSoftwareGroupsByNameCompletedEventHandler
    
    Public Event SetSoftwareGroupByNameCompleted As SetSoftwareGroupByNameCompletedEventHandler
    
    ''' <summary>
    ''' CreateInstallSoftwareJob2Completed is separate from the plain and 3 forms.
    ''' </summary>
    Public Event CreateInstallSoftwareJob2Completed As CreateInstallSoftwareJob2CompletedEventHandler
    
    Public Event CreateInstallSoftwareJobInSoftwarePolicy2Completed As CreateInstallSoftwareJobInSoftwarePolicy2CompletedEventHandler
    
    Public Event SetSoftwareJob2Completed As SetSoftwareJob2CompletedEventHandler
    
    Public Event GetSoftwareJob2Completed As GetSoftwareJob2CompletedEventHandler
    
    Public Event GetSoftwareJobs2Completed As GetSoftwareJobs2CompletedEventHandler
    
    Public Event GetSoftwareJobContainerSoftwareJobs2Completed As GetSoftwareJobContainerSoftwareJobs2CompletedEventHandler
    
    Public Event GetSoftwarePolicySoftwareJobs2Completed As GetSoftwarePolicySoftwareJobs2CompletedEventHandler
    
    ''' <summary>
    ''' The job-container 2 events cover create, set, get and three list trios.
    ''' </summary>
    Public Event CreateSoftwareJobContainer2Completed As CreateSoftwareJobContainer2CompletedEventHandler
    
    Public Event SetSoftwareJobContainer2Completed As SetSoftwareJobContainer2CompletedEventHandler
    
    Public Event GetSoftwareJobContainer2Completed As GetSoftwareJobContainer2CompletedEventHandler
    
    Public Event OpenSoftwareJobContainerList2Completed As OpenSoftwareJobContainerList2CompletedEventHandler
    
    Public Event GetSoftwareJobContainers2Completed As GetSoftwareJobContainers2CompletedEventHandler
    
    Public Event CloseSoftwareJobContainerList2Completed As CloseSoftwareJobContainerList2CompletedEventHandler
    
    Public Event OpenSoftwareJobContainerListRecursive2Completed As OpenSoftwareJobContainerListRecursive2CompletedEventHandler
    
    Public Event GetSoftwareJobContainersRecursive2Completed As GetSoftwareJobContainersRecursive2CompletedEventHandler
    
    Public Event CloseSoftwareJobContainerListRecursive2Completed As CloseSoftwareJobContainerListRecursive2CompletedEventHandler
    
    Public Event OpenParentSoftwareJobContainerList2Completed As OpenParentSoftwareJobContainerList2CompletedEventHandler
    
    Public Event GetParentSoftwareJobContainers2Completed As GetParentSoftwareJobContainers2CompletedEventHandler
    
    Public Event CloseParentSoftwareJobContainerList2Completed As CloseParentSoftwareJobContainerList2CompletedEventHandler
    
    ''' <summary>
    ''' SetSoftwareJobContainerPriorityCompleted is separate from SetSoftwareJobContainerCompleted,
    ''' even though the names share a prefix.
    ''' </summary>
    Public Event SetSoftwareJobContainerPriorityCompleted As SetSoftwareJobContainerPriorityCompletedEventHandler
    
    Public Event GetSoftwarePolicy2Completed As GetSoftwarePolicy2CompletedEventHandler
    
    Public Event OpenSoftwarePolicyList2Completed As OpenSoftwarePolicyList2CompletedEventHandler
    
    Public Event GetSoftwarePolicies2Completed As GetSoftwarePolicies2CompletedEventHandler
    
    Public Event CloseSoftwarePolicyList2Completed As CloseSoftwarePolicyList2CompletedEventHandler
    
    ''' <summary>
    ''' DeleteUnitGroupsByNameCompleted is separate from DeleteUnitGroupsByName2Completed.
    ''' </summary>
    Public Event DeleteUnitGroupsByNameCompleted As DeleteUnitGroupsByNameCompletedEventHandler
    
    Public Event LinkUnitGroupsToUnitGroupByNameCompleted As LinkUnitGroupsToUnitGroupByNameCompletedEventHandler
    
    Public Event LinkComputersToUnitGroupByNameCompleted As LinkComputersToUnitGroupByNameCompletedEventHandler
    
    Public Event UnlinkComputersFromUnitGroupByNameCompleted As UnlinkComputersFromUnitGroupByNameCompletedEventHandler
    
    Public Event UnlinkUnitGroupsFromUnitGroupByNameCompleted As UnlinkUnitGroupsFromUnitGroupByNameCompletedEventHandler
    
    Public Event LinkSoftwarePackagesToSoftwarePackageGroupByNameCompleted As LinkSoftwarePackagesToSoftwarePackageGroupByNameCompletedEventHandler
    
    Public Event UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameCompleted As UnlinkSoftwarePackagesFromSoftwarePackageGroupByNameCompletedEventHandler
    
    ''' <summary>
    ''' DeleteSoftwarePackagesByNameCompleted pairs by name with DeleteSoftwarePackagesCompleted.
    ''' </summary>
    Public Event DeleteSoftwarePackagesByNameCompleted As DeleteSoftwarePackagesByNameCompletedEventHandler
    
    Public Event LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameCompleted As LinkSoftwarePackageProceduresToSoftwarePackageProcedureGroupByNameCompletedEventHandler
    
    Public Event CreateInstallSoftwareJobInSoftwarePolicyByNameCompleted As CreateInstallSoftwareJobInSoftwarePolicyByNameCompletedEventHandler
    
    Public Event CreateActivateSoftwareJobInSoftwarePolicyByNameCompleted As CreateActivateSoftwareJobInSoftwarePolicyByNameCompletedEventHandler
    
    Public Event CreateConfigureSoftwareJobInSoftwarePolicyByNameCompleted As CreateConfigureSoftwareJobInSoftwarePolicyByNameCompletedEventHandler
    
    Public Event CreateUninstallSoftwareJobInSoftwarePolicyByNameCompleted As CreateUninstallSoftwareJobInSoftwarePolicyByNameCompletedEventHandler
    
    ''' <summary>
    ''' UnsealSoftwarePoliciesByNameCompleted is the only ByName seal-related event here.
    ''' </summary>
    Public Event UnsealSoftwarePoliciesByNameCompleted As UnsealSoftwarePoliciesByNameCompletedEventHandler
    
    ''' <summary>
    ''' The policy link events come in four: link and unlink, each with a ByName form.
    ''' </summary>
    Public Event LinkSoftwarePoliciesToUnitGroupCompleted As LinkSoftwarePoliciesToUnitGroupCompletedEventHandler
    
    Public Event LinkSoftwarePoliciesToUnitGroupByNameCompleted As LinkSoftwarePoliciesToUnitGroupByNameCompletedEventHandler
    
    Public Event UnlinkSoftwarePoliciesFromUnitGroupCompleted As UnlinkSoftwarePoliciesFromUnitGroupCompletedEventHandler
    
    Public Event UnlinkSoftwarePoliciesFromUnitGroupByNameCompleted As UnlinkSoftwarePoliciesFromUnitGroupByNameCompletedEventHandler
    
    Public Event DeleteSoftwareJobsInComputerByNameCompleted As DeleteSoftwareJobsInComputerByNameCompletedEventHandler
    
    Public Event UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameCompleted As UnlinkSoftwarePackageProceduresFromSoftwarePackageProcedureGroupByNameCompletedEventHandler
    
    Public Event DeleteSoftwarePoliciesByNameCompleted As DeleteSoftwarePoliciesByNameCompletedEventHandler
    
    ''' <summary>
    ''' GetDomainCompleted and GetDomainGroupCompleted are separate events.
    ''' </summary>
    Public Event GetDomainCompleted As GetDomainCompletedEventHandler
    
    Public Event FindDomainCompleted As FindDomainCompletedEventHandler
    
    Public Event FindDomainGroupCompleted As FindDomainGroupCompletedEventHandler
    
    Public Event CreateDomainGroupCompleted As CreateDomainGroupCompletedEventHandler
    
    ''' <summary>
    ''' LinkDomainsToDomainGroupCompleted and LinkDomainGroupsToDomainGroupCompleted differ by the
    ''' word Groups.
    ''' </summary>
    Public Event LinkDomainsToDomainGroupCompleted As LinkDomainsToDomainGroupCompletedEventHandler
    
    Public Event LinkDomainGroupsToDomainGroupCompleted As LinkDomainGroupsToDomainGroupCompletedEventHandler
    
    Public Event SetDomainGroupCompleted As SetDomainGroupCompletedEventHandler
    
    Public Event GetDomainGroupCompleted As GetDomainGroupCompletedEventHandler
    
    Public Event DeleteDomainGroupsCompleted As DeleteDomainGroupsCompletedEventHandler
    
    Public Event UnlinkDomainsFromDomainGroupCompleted As UnlinkDomainsFromDomainGroupCompletedEventHandler
    
    Public Event UnlinkDomainGroupsFromDomainGroupCompleted As UnlinkDomainGroupsFromDomainGroupCompletedEventHandler
    
    ''' <summary>
    ''' The two domain member trios give six events in all.
    ''' </summary>
    Public Event OpenDomainGroupDomainGroupMembersListCompleted As OpenDomainGroupDomainGroupMembersListCompletedEventHandler
    
    Public Event GetDomainGroupDomainGroupMembersCompleted As GetDomainGroupDomainGroupMembersCompletedEventHandler
    
    Public Event CloseDomainGroupDomainGroupMembersListCompleted As CloseDomainGroupDomainGroupMembersListCompletedEventHandler
    
    Public Event OpenDomainGroupDomainMembersListCompleted As OpenDomainGroupDomainMembersListCompletedEventHandler
    
    Public Event GetDomainGroupDomainMembersCompleted As GetDomainGroupDomainMembersCompletedEventHandler
    
    Public Event CloseDomainGroupDomainMembersListCompleted As CloseDomainGroupDomainMembersListCompletedEventHandler
    
    Public Event CreateDistributionContainerCompleted As CreateDistributionContainerCompletedEventHandler
    
    ''' <summary>
    ''' The register and deregister order events come in four pairs, one pair per kind.
    ''' </summary>
    Public Event AddRegisterSoftwarePackageOrdersToDistributionContainerCompleted As AddRegisterSoftwarePackageOrdersToDistributionContainerCompletedEventHandler
    
    ''' <summary>
    ''' Deregister uses a lower-case r. Because case is ignored, a DeRegister spelling here would
    ''' collide with this event.
    ''' </summary>
    Public Event AddDeregisterSoftwarePackageOrdersToDistributionContainerCompleted As AddDeregisterSoftwarePackageOrdersToDistributionContainerCompletedEventHandler
    
    Public Event AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerCompleted As AddRegisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventHandler
    
    Public Event AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerCompleted As AddDeregisterSoftwarePackageProcedureOrdersToDistributionContainerCompletedEventHandler
    
    Public Event AddRegisterSoftwarePolicyOrdersToDistributionContainerCompleted As AddRegisterSoftwarePolicyOrdersToDistributionContainerCompletedEventHandler
    
    Public Event AddDeregisterSoftwarePolicyOrdersToDistributionContainerCompleted As AddDeregisterSoftwarePolicyOrdersToDistributionContainerCompletedEventHandler
    
    Public Event AddRegisterSoftwareJobContainerOrdersToDistributionContainerCompleted As AddRegisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventHandler
    
    Public Event AddDeregisterSoftwareJobContainerOrdersToDistributionContainerCompleted As AddDeregisterSoftwareJobContainerOrdersToDistributionContainerCompletedEventHandler
    
    Public Event SetDistributionContainerCompleted As SetDistributionContainerCompletedEventHandler
    
    Public Event DeleteDistributionContainersCompleted As DeleteDistributionContainersCompletedEventHandler
    
    ''' <summary>
    ''' HaltDeliveryDistributionContainersCompleted is separate from
    ''' HaltDeliverySoftwareJobContainerCompleted.
    ''' </summary>
    Public Event HaltDeliveryDistributionContainersCompleted As HaltDeliveryDistributionContainersCompletedEventHandler
    
    Public Event ResumeDeliveryDistributionContainersCompleted As ResumeDeliveryDistributionContainersCompletedEventHandler
    
    ''' <summary>
    ''' RenewDeliveryDistributionContainersCompleted has its own invocation list.
    ''' </summary>
    Public Event RenewDeliveryDistributionContainersCompleted As RenewDeliveryDistributionContainersCompletedEventHandler
    
    Public Event SendDistributionContainerCompleted As SendDistributionContainerCompletedEventHandler
    
    Public Event GetDistributionContainerCompleted As GetDistributionContainerCompletedEventHandler
    
    Public Event OpenDistributionContainerListCompleted As OpenDistributionContainerListCompletedEventHandler
    
    Public Event GetDistributionContainersCompleted As GetDistributionContainersCompletedEventHandler
    
    Public Event CloseDistributionContainerListCompleted As CloseDistributionContainerListCompletedEventHandler
    
    Public Event OpenDistributionContainerDistributionDomainListCompleted As OpenDistributionContainerDistributionDomainListCompletedEventHandler
    
    Public Event GetDistributionContainerDistributionDomainsCompleted As GetDistributionContainerDistributionDomainsCompletedEventHandler
    
    Public Event CloseDistributionContainerDistributionDomainListCompleted As CloseDistributionContainerDistributionDomainListCompletedEventHandler
    
    ''' <summary>
    ''' GetDistributionContainerOrderCompleted has a 3 form,
    ''' GetDistributionContainerOrder3Completed.
    ''' </summary>
    Public Event GetDistributionContainerOrderCompleted As GetDistributionContainerOrderCompletedEventHandler
    
    Public Event AddFetchItemJobOrdersToDistributionContainerCompleted As AddFetchItemJobOrdersToDistributionContainerCompletedEventHandler
    
    ''' <summary>
    ''' The order-list events are Open and Get with the Order stem, and the Close with the plural
    ''' Orders.
    ''' </summary>
    Public Event OpenDistributionContainerOrderListCompleted As OpenDistributionContainerOrderListCompletedEventHandler
    
    Public Event GetDistributionContainerOrdersCompleted As GetDistributionContainerOrdersCompletedEventHandler
    
    ''' <summary>
    ''' Subscribers must use this exact name. There is no
    ''' CloseDistributionContainerOrderListCompleted event.
    ''' </summary>
    Public Event CloseDistributionContainerOrdersCompleted As CloseDistributionContainerOrdersCompletedEventHandler
    
    ''' <summary>
    ''' GetManagerDateTimeCompleted and GetManagerDateTime2Completed are separate events.
    ''' </summary>
    Public Event GetManagerDateTimeCompleted As GetManagerDateTimeCompletedEventHandler
    
    Public Event GetInstalledComponents2Completed As GetInstalledComponents2CompletedEventHandler
    
    Public Event CreateQuery2Completed As CreateQuery2CompletedEventHandler
    
    ''' <summary>
    ''' Each security-area operation has its own event, including the ByName forms.
    ''' </summary>
    Public Event CreateSecurityAreaCompleted As CreateSecurityAreaCompletedEventHandler
    
    Public Event DeleteSecurityAreasCompleted As DeleteSecurityAreasCompletedEventHandler
    
    Public Event DeleteSecurityAreasByNameCompleted As DeleteSecurityAreasByNameCompletedEventHandler
    
    Public Event OpenSecurityAreaListCompleted As OpenSecurityAreaListCompletedEventHandler
    
    Public Event GetSecurityAreasCompleted As GetSecurityAreasCompletedEventHandler
    
    Public Event CloseSecurityAreaListCompleted As CloseSecurityAreaListCompletedEventHandler
    
    Public Event GetSecurityAreaCompleted As GetSecurityAreaCompletedEventHandler
    
    Public Event GetSecurityAreaByNameCompleted As GetSecurityAreaByNameCompletedEventHandler
    
    Public Event SetSecurityAreaCompleted As SetSecurityAreaCompletedEventHandler
    
    Public Event SetSecurityAreaByNameCompleted As SetSecurityAreaByNameCompletedEventHandler
    
    ''' <summary>
    ''' The configuration events place Set before Get, matching the field order.
    ''' </summary>
    Public Event SetSecurityAreaConfigurationCompleted As SetSecurityAreaConfigurationCompletedEventHandler
    
    Public Event GetSecurityAreaConfigurationCompleted As GetSecurityAreaConfigurationCompletedEventHandler
    
    Public Event SetSecurityAreaConfigurationByNameCompleted As SetSecurityAreaConfigurationByNameCompletedEventHandler
    
    Public Event GetSecurityAreaConfigurationByNameCompleted As GetSecurityAreaConfigurationByNameCompletedEventHandler
    
    Public Event GetSecurityObjectsSecurityAreaLinkagesCompleted As GetSecurityObjectsSecurityAreaLinkagesCompletedEventHandler
    
    Public Event LinkSecurityAreasToSecurityProfileCompleted As LinkSecurityAreasToSecurityProfileCompletedEventHandler
    
    Public Event UnlinkSecurityAreasFromSecurityProfileCompleted As UnlinkSecurityAreasFromSecurityProfileCompletedEventHandler
    
    Public Event LinkSecurityAreasToSecurityProfileByNameCompleted As LinkSecurityAreasToSecurityProfileByNameCompletedEventHandler
    
    Public Event UnlinkSecurityAreasFromSecurityProfileByNameCompleted As UnlinkSecurityAreasFromSecurityProfileByNameCompletedEventHandler
    
    Public Event LinkSecurityProfilesToSecurityAreaCompleted As LinkSecurityProfilesToSecurityAreaCompletedEventHandler
    
    Public Event UnlinkSecurityProfilesFromSecurityAreaCompleted As UnlinkSecurityProfilesFromSecurityAreaCompletedEventHandler
    
    Public Event LinkSecurityProfilesToSecurityAreaByNameCompleted As LinkSecurityProfilesToSecurityAreaByNameCompletedEventHandler
    
    Public Event UnlinkSecurityProfilesFromSecurityAreaByNameCompleted As UnlinkSecurityProfilesFromSecurityAreaByNameCompletedEventHandler
    
    Public Event SetSecurityObjectsSecurityAreaLinkagesCompleted As SetSecurityObjectsSecurityAreaLinkagesCompletedEventHandler
    
    ''' <summary>
    ''' SetSecurityObjectOwnerShipCompleted has the backing field
    ''' SetSecurityObjectOwnerShipCompletedEvent. Any other casing of that name would collide with
    ''' it.
    ''' </summary>
    Public Event SetSecurityObjectOwnerShipCompleted As SetSecurityObjectOwnerShipCompletedEventHandler
    
    Public Event GetSecurityObjectOwnerShipCompleted As GetSecurityObjectOwnerShipCompletedEventHandler
    
    ''' <summary>
    ''' GetSecurityObjectPermissionsStringCompleted and GetSecurityObjectPermissionsCompleted share
    ''' a prefix but are separate events.
    ''' </summary>
    Public Event GetSecurityObjectPermissionsStringCompleted As GetSecurityObjectPermissionsStringCompletedEventHandler
    
    Public Event DeleteSecurityProfilesByNameCompleted As DeleteSecurityProfilesByNameCompletedEventHandler
    
    Public Event GetSecurityProfileByNameCompleted As GetSecurityProfileByNameCompletedEventHandler
    
    Public Event SetSecurityProfileByNameCompleted As SetSecurityProfileByNameCompletedEventHandler
    
    Public Event CreateSecurityProfileCompleted As CreateSecurityProfileCompletedEventHandler
    
    Public Event DeleteSecurityProfilesCompleted As DeleteSecurityProfilesCompletedEventHandler
    
    ''' <summary>
    ''' The security-profile trio gives three events.
    ''' </summary>
    Public Event OpenSecurityProfileListCompleted As OpenSecurityProfileListCompletedEventHandler
    
    Public Event GetSecurityProfilesCompleted As GetSecurityProfilesCompletedEventHandler
    
    Public Event CloseSecurityProfileListCompleted As CloseSecurityProfileListCompletedEventHandler
    
    Public Event GetSecurityProfileCompleted As GetSecurityProfileCompletedEventHandler
    
    Public Event SetSecurityProfileCompleted As SetSecurityProfileCompletedEventHandler
    
    Public Event OpenSecurityClassListCompleted As OpenSecurityClassListCompletedEventHandler
    
    Public Event GetSecurityClassesCompleted As GetSecurityClassesCompletedEventHandler
    
    Public Event CloseSecurityClassListCompleted As CloseSecurityClassListCompletedEventHandler
    
    Public Event GetSecurityClassPermissionsCompleted As GetSecurityClassPermissionsCompletedEventHandler
    
    Public Event SetSecurityClassPermissionsCompleted As SetSecurityClassPermissionsCompletedEventHandler
    
    ''' <summary>
    ''' GetSecurityClassPermissionsForAllSecurityProfilesCompleted and
    ''' GetAllSecurityClassPermissionsForSecurityProfileCompleted place All differently.
    ''' </summary>
    Public Event GetSecurityClassPermissionsForAllSecurityProfilesCompleted As GetSecurityClassPermissionsForAllSecurityProfilesCompletedEventHandler
    
    Public Event GetAllSecurityClassPermissionsForSecurityProfileCompleted As GetAllSecurityClassPermissionsForSecurityProfileCompletedEventHandler
    
    ''' <summary>
    ''' GetSecurityGroupsPermissionsCompleted uses the plural Groups, and
    ''' GetSecurityGroupPermissionsForAllSecurityProfilesCompleted the singular.
    ''' </summary>
    Public Event GetSecurityGroupsPermissionsCompleted As GetSecurityGroupsPermissionsCompletedEventHandler
    
    Public Event SetSecurityGroupsPermissionsCompleted As SetSecurityGroupsPermissionsCompletedEventHandler
    
    Public Event GetSecurityGroupPermissionsForAllSecurityProfilesCompleted As GetSecurityGroupPermissionsForAllSecurityProfilesCompletedEventHandler
    
    ''' <summary>
    ''' GetSecurityObjectPermissionsCompleted uses the singular Object, while
    ''' SetSecurityObjectsPermissionsCompleted uses the plural.
    ''' </summary>
    Public Event GetSecurityObjectPermissionsCompleted As GetSecurityObjectPermissionsCompletedEventHandler
    
    Public Event SetSecurityObjectsPermissionsCompleted As SetSecurityObjectsPermissionsCompletedEventHandler
    
    Public Event GetSecurityObjectPermissionsForAllSecurityProfilesCompleted As GetSecurityObjectPermissionsForAllSecurityProfilesCompletedEventHandler
    
    Public Event SetUnitGroup2Completed As SetUnitGroup2CompletedEventHandler
    
    ''' <summary>
    ''' Each deployment event has its own invocation list.
    ''' </summary>
    Public Event GetDeploymentPackagesCompleted As GetDeploymentPackagesCompletedEventHandler
    
    Public Event ScanPackageOnTargetComputersCompleted As ScanPackageOnTargetComputersCompletedEventHandler
    
    Public Event DeployPackageCompleted As DeployPackageCompletedEventHandler
    
    Public Event GetDeploymentJobStatusCompleted As GetDeploymentJobStatusCompletedEventHandler
    
    Public Event StagePackageCompleted As StagePackageCompletedEventHandler
    
    Public Event GetDeploymentPackagesOnScalabilityServerCompleted As GetDeploymentPackagesOnScalabilityServerCompletedEventHandler
    
    ''' <summary>
    ''' Suspend, resume, discard, abort and retry for deployment jobs give five events.
    ''' </summary>
    Public Event SuspendDeploymentJobCompleted As SuspendDeploymentJobCompletedEventHandler
    
    Public Event ResumeDeploymentJobCompleted As ResumeDeploymentJobCompletedEventHandler
    
    Public Event DiscardDeploymentJobCompleted As DiscardDeploymentJobCompletedEventHandler
    
    Public Event AbortDeploymentJobCompleted As AbortDeploymentJobCompletedEventHandler
    
    Public Event RetryDeploymentJobCompleted As RetryDeploymentJobCompletedEventHandler
    
    ''' <summary>
    ''' ExportSoftwarePackageCompleted and ExportSoftwarePackageByNameCompleted are separate events.
    ''' </summary>
    Public Event ExportSoftwarePackageCompleted As ExportSoftwarePackageCompletedEventHandler
    
    Public Event ExportSoftwarePackageByNameCompleted As ExportSoftwarePackageByNameCompletedEventHandler
    
    Public Event DeleteUnitGroups2Completed As DeleteUnitGroups2CompletedEventHandler
    
    Public Event DeleteUnitGroupsByName2Completed As DeleteUnitGroupsByName2CompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwareJobContainer3Completed is separate from the 2 and 4 forms.
    ''' </summary>
    Public Event CreateSoftwareJobContainer3Completed As CreateSoftwareJobContainer3CompletedEventHandler
    
    Public Event SetSoftwareJobContainer3Completed As SetSoftwareJobContainer3CompletedEventHandler
    
    Public Event GetSoftwareJobContainer3Completed As GetSoftwareJobContainer3CompletedEventHandler
    
    Public Event OpenSoftwareJobContainerList3Completed As OpenSoftwareJobContainerList3CompletedEventHandler
    
    Public Event GetSoftwareJobContainers3Completed As GetSoftwareJobContainers3CompletedEventHandler
    
    Public Event OpenSoftwareJobContainerListRecursive3Completed As OpenSoftwareJobContainerListRecursive3CompletedEventHandler
    
    Public Event GetSoftwareJobContainersRecursive3Completed As GetSoftwareJobContainersRecursive3CompletedEventHandler
    
    Public Event OpenParentSoftwareJobContainerList3Completed As OpenParentSoftwareJobContainerList3CompletedEventHandler
    
    Public Event GetParentSoftwareJobContainers3Completed As GetParentSoftwareJobContainers3CompletedEventHandler
    
    Public Event GetDistributionContainerOrder3Completed As GetDistributionContainerOrder3CompletedEventHandler
    
    Public Event GetDistributionContainerOrders3Completed As GetDistributionContainerOrders3CompletedEventHandler
    
    Public Event CreateSoftwarePolicy3Completed As CreateSoftwarePolicy3CompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwarePolicyByName3Completed places the digit after ByName.
    ''' </summary>
    Public Event CreateSoftwarePolicyByName3Completed As CreateSoftwarePolicyByName3CompletedEventHandler
    
    Public Event SetSoftwarePolicy3Completed As SetSoftwarePolicy3CompletedEventHandler
    
    Public Event SetSoftwarePolicyByName3Completed As SetSoftwarePolicyByName3CompletedEventHandler
    
    Public Event GetSoftwarePolicy3Completed As GetSoftwarePolicy3CompletedEventHandler
    
    Public Event OpenSoftwarePolicyList3Completed As OpenSoftwarePolicyList3CompletedEventHandler
    
    Public Event GetSoftwarePolicies3Completed As GetSoftwarePolicies3CompletedEventHandler
    
    ''' <summary>
    ''' CreateInstallSoftwareJob3Completed is separate from
    ''' CreateInstallSoftwareJobInSoftwarePolicy3Completed.
    ''' </summary>
    Public Event CreateInstallSoftwareJob3Completed As CreateInstallSoftwareJob3CompletedEventHandler
    
    Public Event CreateInstallSoftwareJobInSoftwarePolicy3Completed As CreateInstallSoftwareJobInSoftwarePolicy3CompletedEventHandler
    
    Public Event SetSoftwareJob3Completed As SetSoftwareJob3CompletedEventHandler
    
    Public Event GetSoftwareJob3Completed As GetSoftwareJob3CompletedEventHandler
    
    Public Event GetSoftwareJobs3Completed As GetSoftwareJobs3CompletedEventHandler
    
    Public Event GetSoftwareJobContainerSoftwareJobs3Completed As GetSoftwareJobContainerSoftwareJobs3CompletedEventHandler
    
    Public Event GetSoftwarePolicySoftwareJobs3Completed As GetSoftwarePolicySoftwareJobs3CompletedEventHandler
    
    Public Event CreateActivateSoftwareJob3Completed As CreateActivateSoftwareJob3CompletedEventHandler
    
    Public Event CreateConfigureSoftwareJob3Completed As CreateConfigureSoftwareJob3CompletedEventHandler
    
    Public Event CreateUninstallSoftwareJob3Completed As CreateUninstallSoftwareJob3CompletedEventHandler
    
    ''' <summary>
    ''' CreateRecoverSoftwareJob3Completed and CreateRenewSoftwareJob3Completed follow one another.
    ''' </summary>
    Public Event CreateRecoverSoftwareJob3Completed As CreateRecoverSoftwareJob3CompletedEventHandler
    
    Public Event CreateRenewSoftwareJob3Completed As CreateRenewSoftwareJob3CompletedEventHandler
    
    Public Event CreateActivateSoftwareJobInSoftwarePolicyByName3Completed As CreateActivateSoftwareJobInSoftwarePolicyByName3CompletedEventHandler
    
    Public Event CreateConfigureSoftwareJobInSoftwarePolicyByName3Completed As CreateConfigureSoftwareJobInSoftwarePolicyByName3CompletedEventHandler
    
    Public Event CreateUninstallSoftwareJobInSoftwarePolicyByName3Completed As CreateUninstallSoftwareJobInSoftwarePolicyByName3CompletedEventHandler
    
    Public Event CreateInstallSoftwareJobInSoftwarePolicyByName3Completed As CreateInstallSoftwareJobInSoftwarePolicyByName3CompletedEventHandler
    
    Public Event CreateUninstallSoftwareJobInSoftwarePolicy3Completed As CreateUninstallSoftwareJobInSoftwarePolicy3CompletedEventHandler
    
    Public Event CreateActivateSoftwareJobInSoftwarePolicy3Completed As CreateActivateSoftwareJobInSoftwarePolicy3CompletedEventHandler
    
    Public Event CreateConfigureSoftwareJobInSoftwarePolicy3Completed As CreateConfigureSoftwareJobInSoftwarePolicy3CompletedEventHandler
    
    ''' <summary>
    ''' The procedure 2 events are separate from the 3, 4 and 5 events.
    ''' </summary>
    Public Event CreateSoftwarePackageProcedure2Completed As CreateSoftwarePackageProcedure2CompletedEventHandler
    
    Public Event CreateAddedSoftwarePackageProcedure2Completed As CreateAddedSoftwarePackageProcedure2CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedures2Completed As GetSoftwarePackageProcedures2CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedure2Completed As GetSoftwarePackageProcedure2CompletedEventHandler
    
    Public Event SetSoftwarePackageProcedure2Completed As SetSoftwarePackageProcedure2CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2Completed As GetSoftwarePackageProcedureGroupSoftwarePackageProcedures2CompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwarePackages2Completed and GetSoftwarePackage2Completed differ by one letter.
    ''' </summary>
    Public Event GetSoftwarePackages2Completed As GetSoftwarePackages2CompletedEventHandler
    
    Public Event GetSoftwarePackage2Completed As GetSoftwarePackage2CompletedEventHandler
    
    Public Event GetSoftwarePackageInstallations2Completed As GetSoftwarePackageInstallations2CompletedEventHandler
    
    Public Event GetUnitUnitSoftwareJobs2Completed As GetUnitUnitSoftwareJobs2CompletedEventHandler
    
    Public Event GetUnitUnitSoftwareInstallationJobs2Completed As GetUnitUnitSoftwareInstallationJobs2CompletedEventHandler
    
    Public Event GetSoftwarePackageGroupSoftwarePackages2Completed As GetSoftwarePackageGroupSoftwarePackages2CompletedEventHandler
    
    Public Event GetSoftwarePackageGroupSoftwarePackagesRecursive2Completed As GetSoftwarePackageGroupSoftwarePackagesRecursive2CompletedEventHandler
    
    Public Event GetSoftwareJobUnitSoftwareJobs2Completed As GetSoftwareJobUnitSoftwareJobs2CompletedEventHandler
    
    ''' <summary>
    ''' This event fires only for WSChallenge calls. WSChallenge2 reports through
    ''' WSChallenge2Completed.
    ''' </summary>
    Public Event WSChallengeCompleted As WSChallengeCompletedEventHandler
    
    ''' <summary>
    ''' WSAuthenticateCompleted has a single event.
    ''' </summary>
    Public Event WSAuthenticateCompleted As WSAuthenticateCompletedEventHandler
    
    ''' <summary>
    ''' The unit query trio events are separate from the query-list trio events.
    ''' </summary>
    Public Event OpenUnitQueryListCompleted As OpenUnitQueryListCompletedEventHandler
    
    Public Event GetUnitQueriesCompleted As GetUnitQueriesCompletedEventHandler
    
    Public Event CloseUnitQueryListCompleted As CloseUnitQueryListCompletedEventHandler
    
    Public Event CreateOSIMComputerCompleted As CreateOSIMComputerCompletedEventHandler
    
    ''' <summary>
    ''' RegisterComputerWithOSIMCompleted and its ByName form are separate events.
    ''' </summary>
    Public Event RegisterComputerWithOSIMCompleted As RegisterComputerWithOSIMCompletedEventHandler
    
    Public Event RegisterComputerWithOSIMByNameCompleted As RegisterComputerWithOSIMByNameCompletedEventHandler
    
    ''' <summary>
    ''' SetOSInstallationParameterCompleted has ByName, 2 and ByName2 relatives.
    ''' </summary>
    Public Event SetOSInstallationParameterCompleted As SetOSInstallationParameterCompletedEventHandler
    
    Public Event SetOSInstallationParameterByNameCompleted As SetOSInstallationParameterByNameCompletedEventHandler
    
    Public Event ActivateOSInstallationCompleted As ActivateOSInstallationCompletedEventHandler
    
    Public Event ActivateOSInstallationByNameCompleted As ActivateOSInstallationByNameCompletedEventHandler
    
    Public Event CancelOSInstallationCompleted As CancelOSInstallationCompletedEventHandler
    
    Public Event CancelOSInstallationByNameCompleted As CancelOSInstallationByNameCompletedEventHandler
    
    ''' <summary>
    ''' ReActivateOSInstallationCompleted uses a capital A. Any other casing of the name would be
    ''' the same identifier.
    ''' </summary>
    Public Event ReActivateOSInstallationCompleted As ReActivateOSInstallationCompletedEventHandler
    
    Public Event ReActivateOSInstallationByNameCompleted As ReActivateOSInstallationByNameCompletedEventHandler
    
    Public Event ReInstallOSCompleted As ReInstallOSCompletedEventHandler
    
    Public Event ReInstallOSByNameCompleted As ReInstallOSByNameCompletedEventHandler
    
    ''' <summary>
    ''' GetUnnamedOSIMRegisteredComputersCompleted and GetUnmanagedOSIMRegisteredComputersCompleted
    ''' differ in only a few letters.
    ''' </summary>
    Public Event GetUnnamedOSIMRegisteredComputersCompleted As GetUnnamedOSIMRegisteredComputersCompletedEventHandler
    
    Public Event GetUnmanagedOSIMRegisteredComputersCompleted As GetUnmanagedOSIMRegisteredComputersCompletedEventHandler
    
    Public Event GetOSInstallationRequestCompleted As GetOSInstallationRequestCompletedEventHandler
    
    Public Event GetOSInstallationRequestByNameCompleted As GetOSInstallationRequestByNameCompletedEventHandler
    
    Public Event GetInstallationRequestListCompleted As GetInstallationRequestListCompletedEventHandler
    
    Public Event GetInstallationRequestListByNameCompleted As GetInstallationRequestListByNameCompletedEventHandler
    
    Public Event DeleteOSInstallationRequestCompleted As DeleteOSInstallationRequestCompletedEventHandler
    
    Public Event DeleteOSInstallationRequestByNameCompleted As DeleteOSInstallationRequestByNameCompletedEventHandler
    
    Public Event DeRegisterOSIMComputerCompleted As DeRegisterOSIMComputerCompletedEventHandler
    
    Public Event DeRegisterOSIMComputerByNameCompleted As DeRegisterOSIMComputerByNameCompletedEventHandler
    
    Public Event SetOSIMComputerMACAddressByNameCompleted As SetOSIMComputerMACAddressByNameCompletedEventHandler
    
    Public Event GetOSInstallationParametersCompleted As GetOSInstallationParametersCompletedEventHandler
    
    Public Event GetOSInstallationParametersByNameCompleted As GetOSInstallationParametersByNameCompletedEventHandler
    
    ''' <summary>
    ''' GetBootImageListCompleted and GetBootImageList2Completed are separate events.
    ''' </summary>
    Public Event GetBootImageListCompleted As GetBootImageListCompletedEventHandler
    
    Public Event AssignOSIMTargetsToBootServerCompleted As AssignOSIMTargetsToBootServerCompletedEventHandler
    
    Public Event AssignOSIMTargetsToBootServerByNameCompleted As AssignOSIMTargetsToBootServerByNameCompletedEventHandler
    
    ''' <summary>
    ''' The scalability server trio gives three events.
    ''' </summary>
    Public Event OpenScalabilityServerListCompleted As OpenScalabilityServerListCompletedEventHandler
    
    Public Event GetScalabilityServersCompleted As GetScalabilityServersCompletedEventHandler
    
    Public Event CloseScalabilityServerListCompleted As CloseScalabilityServerListCompletedEventHandler
    
    Public Event SearchComputerPropertyCompleted As SearchComputerPropertyCompletedEventHandler
    
    Public Event GetOSImageParametersCompleted As GetOSImageParametersCompletedEventHandler
    
    Public Event GetBootServerListCompleted As GetBootServerListCompletedEventHandler
    
    Public Event DeRegisterBootImageCompleted As DeRegisterBootImageCompletedEventHandler
    
    Public Event DeRegisterOSImageCompleted As DeRegisterOSImageCompletedEventHandler
    
    Public Event AssignOSImageToOSIMTargetsCompleted As AssignOSImageToOSIMTargetsCompletedEventHandler
    
    Public Event GetBootImageDeployedBootServersCompleted As GetBootImageDeployedBootServersCompletedEventHandler
    
    Public Event GetOSImageDeployedBootServersCompleted As GetOSImageDeployedBootServersCompletedEventHandler
    
    ''' <summary>
    ''' The OS image trio events are separate from GetOSImages2Completed.
    ''' </summary>
    Public Event OpenOSImageListCompleted As OpenOSImageListCompletedEventHandler
    
    Public Event GetOSImagesCompleted As GetOSImagesCompletedEventHandler
    
    Public Event CloseOSImageListCompleted As CloseOSImageListCompletedEventHandler
    
    ''' <summary>
    ''' The OSIM target trio events are separate from GetOSIMTargets2Completed and
    ''' GetOSIMTargetListCompleted.
    ''' </summary>
    Public Event OpenOSIMTargetListCompleted As OpenOSIMTargetListCompletedEventHandler
    
    Public Event GetOSIMTargetsCompleted As GetOSIMTargetsCompletedEventHandler
    
    Public Event CloseOSIMTargetListCompleted As CloseOSIMTargetListCompletedEventHandler
    
    Public Event OpenUnitGroupComputerMembersList2Completed As OpenUnitGroupComputerMembersList2CompletedEventHandler
    
    Public Event GetUnitGroupComputerMembers2Completed As GetUnitGroupComputerMembers2CompletedEventHandler
    
    Public Event GetOSIMTargetCompleted As GetOSIMTargetCompletedEventHandler
    
    Public Event GetOSIMTargetByNameCompleted As GetOSIMTargetByNameCompletedEventHandler
    
    Public Event GetImageFlagDescriptionCompleted As GetImageFlagDescriptionCompletedEventHandler
    
    ''' <summary>
    ''' Each asset-script-job event has its own invocation list.
    ''' </summary>
    Public Event CreateAssetScriptJobCompleted As CreateAssetScriptJobCompletedEventHandler
    
    Public Event GetAssetScriptJobCompleted As GetAssetScriptJobCompletedEventHandler
    
    Public Event SetAssetScriptJobCompleted As SetAssetScriptJobCompletedEventHandler
    
    Public Event DeleteAssetJobsCompleted As DeleteAssetJobsCompletedEventHandler
    
    Public Event OpenAssetScriptJobListCompleted As OpenAssetScriptJobListCompletedEventHandler
    
    Public Event GetAssetScriptJobsCompleted As GetAssetScriptJobsCompletedEventHandler
    
    Public Event CloseAssetScriptJobListCompleted As CloseAssetScriptJobListCompletedEventHandler
    
    Public Event LinkAssetJobsToUnitCompleted As LinkAssetJobsToUnitCompletedEventHandler
    
    Public Event LinkAssetJobsToUnitGroupCompleted As LinkAssetJobsToUnitGroupCompletedEventHandler
    
    ''' <summary>
    ''' UnLinkAssetJobsFromUnitCompleted uses a capital L. Any other casing would collide with it.
    ''' </summary>
    Public Event UnLinkAssetJobsFromUnitCompleted As UnLinkAssetJobsFromUnitCompletedEventHandler
    
    Public Event UnLinkAssetJobsFromUnitGroupCompleted As UnLinkAssetJobsFromUnitGroupCompletedEventHandler
    
    Public Event ActivateJobCheckCompleted As ActivateJobCheckCompletedEventHandler
    
    Public Event GetOSImages2Completed As GetOSImages2CompletedEventHandler
    
    Public Event GetUnitGroupComputerMembers3Completed As GetUnitGroupComputerMembers3CompletedEventHandler
    
    Public Event GetOSIMTargets2Completed As GetOSIMTargets2CompletedEventHandler
    
    ''' <summary>
    ''' The service-desk events have separate invocation lists.
    ''' </summary>
    Public Event IsServiceDeskIntegrationEnabledCompleted As IsServiceDeskIntegrationEnabledCompletedEventHandler
    
    Public Event GetServiceDeskRequestURLForContainerCompleted As GetServiceDeskRequestURLForContainerCompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwareJobContainer4Completed is the fourth container-create event.
    ''' </summary>
    Public Event CreateSoftwareJobContainer4Completed As CreateSoftwareJobContainer4CompletedEventHandler
    
    Public Event GetServiceDeskTemplatesCompleted As GetServiceDeskTemplatesCompletedEventHandler
    
    Public Event GetUnitGroupByNameCompleted As GetUnitGroupByNameCompletedEventHandler
    
    Public Event GetComputerOSNameCompleted As GetComputerOSNameCompletedEventHandler
    
    Public Event SetOSInstallationParameter2Completed As SetOSInstallationParameter2CompletedEventHandler
    
    Public Event SetOSInstallationParameterByName2Completed As SetOSInstallationParameterByName2CompletedEventHandler
    
    Public Event GetOSIMParameterDefaultsCompleted As GetOSIMParameterDefaultsCompletedEventHandler
    
    Public Event GetOSIMParameterDefaultsByNameCompleted As GetOSIMParameterDefaultsByNameCompletedEventHandler
    
    ''' <summary>
    ''' GetHardWareModelListCompleted keeps the capital W of its field.
    ''' </summary>
    Public Event GetHardWareModelListCompleted As GetHardWareModelListCompletedEventHandler
    
    Public Event GetUnitGroupsXMLCompleted As GetUnitGroupsXMLCompletedEventHandler
    
    Public Event GetComputerHWModelCompleted As GetComputerHWModelCompletedEventHandler
    
    Public Event GetComputerHWModelByNameCompleted As GetComputerHWModelByNameCompletedEventHandler
    
    ''' <summary>
    ''' GetQueryFolderIdCompleted and GetQueryFoldersCompleted are separate events.
    ''' </summary>
    Public Event GetQueryFolderIdCompleted As GetQueryFolderIdCompletedEventHandler
    
    Public Event GetQueryFoldersCompleted As GetQueryFoldersCompletedEventHandler
    
    Public Event GetQueries2Completed As GetQueries2CompletedEventHandler
    
    Public Event GetBootImageList2Completed As GetBootImageList2CompletedEventHandler
    
    Public Event GetBootServerList2Completed As GetBootServerList2CompletedEventHandler
    
    Public Event GetSoftwarePackageListCompleted As GetSoftwarePackageListCompletedEventHandler
    
    Public Event GetInstalledComponents3Completed As GetInstalledComponents3CompletedEventHandler
    
    ''' <summary>
    ''' GetManagerConfigurationParameterIntCompleted is separate from
    ''' GetManagerConfigurationParameterValueCompleted.
    ''' </summary>
    Public Event GetManagerConfigurationParameterIntCompleted As GetManagerConfigurationParameterIntCompletedEventHandler
    
    Public Event GetManagerPropertiesCompleted As GetManagerPropertiesCompletedEventHandler
    
    Public Event GetComputerSDPropertiesCompleted As GetComputerSDPropertiesCompletedEventHandler
    
    Public Event GetComputerSDPropertiesByNameCompleted As GetComputerSDPropertiesByNameCompletedEventHandler
    
    Public Event GetOSTypesXMLCompleted As GetOSTypesXMLCompletedEventHandler
    
    Public Event GetComputerByNameCompleted As GetComputerByNameCompletedEventHandler
    
    Public Event GetOSIMTargetListCompleted As GetOSIMTargetListCompletedEventHandler
    
    ''' <summary>
    ''' SetOSInstallationParametersCompleted is plural, unlike SetOSInstallationParameterCompleted.
    ''' </summary>
    Public Event SetOSInstallationParametersCompleted As SetOSInstallationParametersCompletedEventHandler
    
    Public Event SetOSInstallationParametersByNameCompleted As SetOSInstallationParametersByNameCompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwarePackage3Completed is separate from CreateSoftwarePackageCompleted.
    ''' </summary>
    Public Event CreateSoftwarePackage3Completed As CreateSoftwarePackage3CompletedEventHandler
    
    Public Event SetSoftwarePackage3Completed As SetSoftwarePackage3CompletedEventHandler
    
    Public Event GetSoftwarePackage3Completed As GetSoftwarePackage3CompletedEventHandler
    
    Public Event GetSoftwarePackageList3Completed As GetSoftwarePackageList3CompletedEventHandler
    
    Public Event CreateSoftwarePackageProcedure3Completed As CreateSoftwarePackageProcedure3CompletedEventHandler
    
    Public Event CreateAddedSoftwarePackageProcedure3Completed As CreateAddedSoftwarePackageProcedure3CompletedEventHandler
    
    Public Event SetSoftwarePackageProcedure3Completed As SetSoftwarePackageProcedure3CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedures3Completed As GetSoftwarePackageProcedures3CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedure3Completed As GetSoftwarePackageProcedure3CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3Completed As GetSoftwarePackageProcedureGroupSoftwarePackageProcedures3CompletedEventHandler
    
    ''' <summary>
    ''' SetQuery2Completed and GetQuery2Completed follow one another.
    ''' </summary>
    Public Event SetQuery2Completed As SetQuery2CompletedEventHandler
    
    Public Event GetQuery2Completed As GetQuery2CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureListCompleted As GetSoftwarePackageProcedureListCompletedEventHandler
    
    Public Event GetSoftwarePackageProcedure4Completed As GetSoftwarePackageProcedure4CompletedEventHandler
    
    Public Event GetUnitSoftwareJobListCompleted As GetUnitSoftwareJobListCompletedEventHandler
    
    Public Event GetSoftwarePackageInstallationListCompleted As GetSoftwarePackageInstallationListCompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureGroupProcedureListCompleted As GetSoftwarePackageProcedureGroupProcedureListCompletedEventHandler
    
    ''' <summary>
    ''' GetAuthenticatedURICompleted has its own backing field, GetAuthenticatedURICompletedEvent.
    ''' </summary>
    Public Event GetAuthenticatedURICompleted As GetAuthenticatedURICompletedEventHandler
    
    ''' <summary>
    ''' Login3Completed and Login4Completed are raised only for their own operations. Subscribe
    ''' to each login event that the calling code may use.
    ''' </summary>
    Public Event Login3Completed As Login3CompletedEventHandler
    
    ''' <summary>
    ''' Login4Completed has a separate invocation list from the other three login events.
    ''' </summary>
    Public Event Login4Completed As Login4CompletedEventHandler
    
    ''' <summary>
    ''' WSChallenge2Completed is separate from WSChallengeCompleted.
    ''' </summary>
    Public Event WSChallenge2Completed As WSChallenge2CompletedEventHandler
    
    ''' <summary>
    ''' CreateComputer2Completed pairs by name with CreateComputerCompleted.
    ''' </summary>
    Public Event CreateComputer2Completed As CreateComputer2CompletedEventHandler
    
    Public Event GetLocaleCompleted As GetLocaleCompletedEventHandler
    
    ''' <summary>
    ''' GetUnitGroup2Completed pairs by name with GetUnitGroupCompleted.
    ''' </summary>
    Public Event GetUnitGroup2Completed As GetUnitGroup2CompletedEventHandler
    
    Public Event CreateUnitGroup3Completed As CreateUnitGroup3CompletedEventHandler
    
    ''' <summary>
    ''' LinkItemsToUnitGroupCompleted uses a lower-case l, while its unlink partner uses a capital
    ''' L.
    ''' </summary>
    Public Event LinkItemsToUnitGroupCompleted As LinkItemsToUnitGroupCompletedEventHandler
    
    ''' <summary>
    ''' The same case rule applies to events. UnlinkItemsFromUnitGroupCompleted and
    ''' UnLinkItemsFromUnitGroupCompleted would be one name to the compiler.
    ''' </summary>
    Public Event UnLinkItemsFromUnitGroupCompleted As UnLinkItemsFromUnitGroupCompletedEventHandler
    
    ''' <summary>
    ''' MoveItemsToUnitGroupCompleted is separate from the link and unlink events.
    ''' </summary>
    Public Event MoveItemsToUnitGroupCompleted As MoveItemsToUnitGroupCompletedEventHandler
    
    Public Event DeleteItemsCompleted As DeleteItemsCompletedEventHandler
    
    ''' <summary>
    ''' DeleteAlertsCompleted and UpdateAlertsCompleted are separate events.
    ''' </summary>
    Public Event DeleteAlertsCompleted As DeleteAlertsCompletedEventHandler
    
    Public Event UpdateAlertsCompleted As UpdateAlertsCompletedEventHandler
    
    Public Event DeleteAllAlertsCompleted As DeleteAllAlertsCompletedEventHandler
    
    ''' <summary>
    ''' GetSoftwareJobOutputFileCompleted and GetSoftwareJobOutputFile2Completed are separate
    ''' events.
    ''' </summary>
    Public Event GetSoftwareJobOutputFileCompleted As GetSoftwareJobOutputFileCompletedEventHandler
    
    Public Event GetSoftwareJobOutputFile2Completed As GetSoftwareJobOutputFile2CompletedEventHandler
    
    Public Event GetManagerDateTime2Completed As GetManagerDateTime2CompletedEventHandler
    
    Public Event GetManagerConfigurationParameterValueCompleted As GetManagerConfigurationParameterValueCompletedEventHandler
    
    ''' <summary>
    ''' LinkItemsToSoftwareGroupCompleted and UnLinkItemsFromSoftwareGroupCompleted mirror the
    ''' unit-group item events.
    ''' </summary>
    Public Event LinkItemsToSoftwareGroupCompleted As LinkItemsToSoftwareGroupCompletedEventHandler
    
    Public Event UnLinkItemsFromSoftwareGroupCompleted As UnLinkItemsFromSoftwareGroupCompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedure4Completed is separate from the 5 form.
    ''' </summary>
    Public Event CreateSoftwarePackageProcedure4Completed As CreateSoftwarePackageProcedure4CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureList2Completed As GetSoftwarePackageProcedureList2CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedure5Completed As GetSoftwarePackageProcedure5CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureGroupProcedureList2Completed As GetSoftwarePackageProcedureGroupProcedureList2CompletedEventHandler
    
    Public Event GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4Completed As GetSoftwarePackageProcedureGroupSoftwarePackageProcedures4CompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwarePackageProcedure5Completed is the highest numbered procedure-create event.
    ''' </summary>
    Public Event CreateSoftwarePackageProcedure5Completed As CreateSoftwarePackageProcedure5CompletedEventHandler
    
    Public Event CreateAddedSoftwarePackageProcedure4Completed As CreateAddedSoftwarePackageProcedure4CompletedEventHandler
    
    ''' <summary>
    ''' CreateAddedProcedureWithNewFilesCompleted and its 2 form are separate events.
    ''' </summary>
    Public Event CreateAddedProcedureWithNewFilesCompleted As CreateAddedProcedureWithNewFilesCompletedEventHandler
    
    Public Event CreateAddedProcedureWithNewFiles2Completed As CreateAddedProcedureWithNewFiles2CompletedEventHandler
    
    Public Event SetSoftwarePackageProcedure4Completed As SetSoftwarePackageProcedure4CompletedEventHandler
    
    Public Event SetSoftwarePackageProcedure5Completed As SetSoftwarePackageProcedure5CompletedEventHandler
    
    Public Event CreateSoftwarePackageProcedureDependency2Completed As CreateSoftwarePackageProcedureDependency2CompletedEventHandler
    
    ''' <summary>
    ''' RepositionSoftwarePackageProcedureDependenciesCompleted is separate from
    ''' RepositionSoftwareItemsCompleted.
    ''' </summary>
    Public Event RepositionSoftwarePackageProcedureDependenciesCompleted As RepositionSoftwarePackageProcedureDependenciesCompletedEventHandler
    
    Public Event RepositionSoftwareItemsCompleted As RepositionSoftwareItemsCompletedEventHandler
    
    ''' <summary>
    ''' CreateSoftwareJobCompleted is a prefix of CreateSoftwareJobContainerCompleted. Match the
    ''' whole name when searching.
    ''' </summary>
    Public Event CreateSoftwareJobCompleted As CreateSoftwareJobCompletedEventHandler
    
End Class
