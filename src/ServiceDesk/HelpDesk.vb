Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.3053"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="HelpDeskSoap", [Namespace]:="http://tempuri.org/")>  _
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each operation of the service has one SendOrPostCallback field here and one Completed
        ''' event further down, named alike: the field XOperationCompleted pairs with the event
        ''' XCompleted. An operation added to the service needs both, under matching names, or its
        ''' asynchronous result has nowhere to be reported. SendOrPostCallback is the delegate type
        ''' SoapHttpClientProtocol.InvokeAsync takes for completion. InvokeAsync posts it to the
        ''' SynchronizationContext captured when the call began.
        ''' </summary>
        Private EditAllUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddTicketOperationCompleted and the fields after it are instance fields, not Shared, so
        ''' each HelpDesk object carries its own set and two proxies never share a callback. As a
        ''' reference type, each field starts as Nothing on a new proxy and stays Nothing until code
        ''' assigns it, so any code that reads one has to allow for Nothing. The delegate takes a
        ''' single Object argument and returns nothing, so an operation's outcome travels through
        ''' that argument and on to the matching event, never through a return value.
        ''' </summary>
        Private AddTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CloseTicket has a field of its own, apart from AddTicket. Replacing or clearing one
        ''' callback therefore leaves every other operation's completion path as it was, and no
        ''' field here serves two operations.
        ''' </summary>
        Private CloseTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Worked example of the name pairing: remove the trailing OperationCompleted from
        ''' UpdateTicketLastViewedByUserIDOperationCompleted to get UpdateTicketLastViewedByUserID,
        ''' then add Completed to get the event UpdateTicketLastViewedByUserIDCompleted. A search on
        ''' the bare operation name finds both members at once.
        ''' </summary>
        Private UpdateTicketLastViewedByUserIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Lock, unlock and the lock check each keep a callback field of their own, in the same
        ''' order as their events further down. Because the fields are independent, a lock result
        ''' cannot arrive through the unlock or check path.
        ''' </summary>
        Private LockTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnlockTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsTicketLockedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddResponseToTicket and LoadTicketResponses complete separately. Two asynchronous calls
        ''' started one after the other are not bound to finish in that order. A response list that
        ''' must include a response just added should therefore be requested from the
        ''' AddResponseToTicketCompleted handler, not right after the add is started.
        ''' </summary>
        Private AddResponseToTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTicketResponsesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Attachment members come in two parallel sets, one for a ticket and one for its
        ''' responses, and each set has add, update and load members. The two sets differ only by
        ''' the word Response in the middle: AddTicketAttachments against
        ''' AddTicketResponseAttachments, LoadTicketAttachments against
        ''' LoadTicketResponseAttachments. An edit meant for one set has to be checked against the
        ''' full name so that it does not land on the other.
        ''' </summary>
        Private AddTicketAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTicketMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTicketResponseMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddTicketResponseAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTicketAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateTicketResponseAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTicketAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTicketResponseAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The service members follow an add, edit, delete, activate-deactivate and read pattern.
        ''' The same pattern repeats, with variations, below for support categories, users, incident
        ''' services, IP addresses, nations, clients, device types, regions, browsers and
        ''' call-logging services. Each entity has its own field for each verb, so DeleteService and
        ''' DeleteRegion, for example, never share a completion path.
        ''' </summary>
        Private AddServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' IsServiceUsed and DeleteService report through separate fields and events. If a service
        ''' should be deleted only when the is-used check finds it unused, the delete has to be
        ''' started from the IsServiceUsedCompleted handler. The two calls, if started together, may
        ''' finish in either order.
        ''' </summary>
        Private IsServiceUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LoadServiceNames, LoadServiceName, LoadServiceNamesByClientIDs, LoadServiceID and
        ''' LoadServiceNamesByClientID are five distinct fields whose names differ only by a plural
        ''' s or a suffix. LoadServiceNamesByClientID and LoadServiceNamesByClientIDs differ by a
        ''' single final letter. The pairing rule has to be applied to the full name, because
        ''' matching on a shorter prefix picks the wrong member.
        ''' </summary>
        Private LoadServiceNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServiceNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Nothing in these fields links ServiceCodeAlreadyExists to AddService or EditService. The
        ''' check comes first only if the caller orders the calls that way. A caller that must
        ''' refuse a duplicate code waits for ServiceCodeAlreadyExistsCompleted before it starts the
        ''' add.
        ''' </summary>
        Private ServiceCodeAlreadyExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServicesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServiceNamesByClientIDsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServiceIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServiceNamesByClientIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Support-category members come in three families with near-identical names: plain
        ''' (AddSupportCategory), _ALDADEX-suffixed (AddSupportCategory_ALDADEX) and
        ''' CallLogging-prefixed (AddCallLoggingSupportCategory). Each family has its own fields, so
        ''' a completion in one family is never reported through another family's event.
        ''' </summary>
        Private AddSupportCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditSupportCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSupportCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateSupportCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadSupportCategoriesNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadSupportCategoryNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadSupportCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The is-used member for the plain family is named IsTicketSupportCategoryUsed, not
        ''' IsSupportCategoryUsed, and its event is IsTicketSupportCategoryUsedCompleted. Deriving a
        ''' counterpart by pattern instead of copying the exact name would miss it.
        ''' </summary>
        Private IsTicketSupportCategoryUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddAllTicketsIntoSummaryTable, the two summary loads and LoadTicketsForAutoEscalation
        ''' each have a separate field. If a load must come after the add-all call, start it from
        ''' AddAllTicketsIntoSummaryTableCompleted. Started side by side, the load may complete
        ''' first.
        ''' </summary>
        Private AddAllTicketsIntoSummaryTableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTicketsFromSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTicketsByFilterFromSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadTicketsForAutoEscalationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' User members follow the same add, edit, delete and activate-deactivate pattern, with
        ''' many read variants after it. EditAllUsers, at the top of the field list, is a separate
        ''' operation from EditUser, and each needs its own field and event.
        ''' </summary>
        Private AddUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUserNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUserNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Worked example with an underscore: removing the trailing OperationCompleted from
        ''' LoadUserTypes_SupportOrEscalateOperationCompleted gives LoadUserTypes_SupportOrEscalate,
        ''' and adding Completed gives the event LoadUserTypes_SupportOrEscalateCompleted.
        ''' Underscores inside a name are kept exactly as they stand. LoadUserTypes, further down,
        ''' is a different operation with its own field.
        ''' </summary>
        Private LoadUserTypes_SupportOrEscalateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUserNameByTicketIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsUserUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ChangePasswordOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUserTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LoadUserNamesByGroup and LoadSelectedUserNamesForGroup differ in wording (By against
        ''' For, and the added Selected). They are distinct operations with distinct fields, and
        ''' their events keep those same words.
        ''' </summary>
        Private LoadUserNamesByGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadSelectedUserNamesForGroupOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LoadUserEmail is a prefix of LoadUserEmailMobile, so a search for LoadUserEmail finds
        ''' both fields and both events. The member to change is the one whose full name, up to
        ''' OperationCompleted, matches the operation exactly.
        ''' </summary>
        Private LoadUserEmailMobileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUserEmailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUserNamesByClientIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadAllUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The _ALDADEX support-category family sits apart from the plain one rather than next to
        ''' it. Its is-used member puts the word inside the name:
        ''' IsALDADEXSupportCategoryUsedOperationCompleted, paired with
        ''' IsALDADEXSupportCategoryUsedCompleted. Appending _ALDADEX to IsTicketSupportCategoryUsed
        ''' gives a name that exists neither as a field nor as an event.
        ''' </summary>
        Private AddSupportCategory_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditSupportCategory_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteSupportCategory_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateSupportCategory_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadSupportCategoriesNames_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadSupportCategoryName_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadSupportCategories_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsALDADEXSupportCategoryUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The hotel call-log fields form their own set: add, add-all into summary, close, load
        ''' from summary, two updates and a filtered load. None of them shares a field with the
        ''' general call-log members further down, whose names use CallLog without Hotel.
        ''' </summary>
        Private AddHotelCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddAllHotelCallLogsIntoSummaryTableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloseHotelCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadHotelCallLogsFromSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateHotelCallLogDescription and UpdateHotelCallLogWorkDone are separate operations. A
        ''' form that saves both has to wait for both completion events before treating the save as
        ''' done, because either call may finish first.
        ''' </summary>
        Private UpdateHotelCallLogDescriptionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateHotelCallLogWorkDoneOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadHotelCallLogsByFilterFromSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The incident-service members mirror the service members one for one, in the same order,
        ''' with Incident added to each name. For example, IncidentServiceCodeAlreadyExists matches
        ''' ServiceCodeAlreadyExists and LoadIncidentServiceNamesByClientIDs matches
        ''' LoadServiceNamesByClientIDs. A change to one family's fields or events is not carried
        ''' over to the other.
        ''' </summary>
        Private AddIncidentServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditIncidentServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteIncidentServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateIncidentServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsIncidentServiceUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentServiceNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentServiceNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IncidentServiceCodeAlreadyExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentServicesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentServiceNamesByClientIDsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentServiceIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentServiceNamesByClientIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddIncident, ReportTicketAsAnIncident and ReportIncident are three different operations
        ''' with three fields. Code that creates an incident through one of them and then changes it
        ''' must start the change from that same operation's completion event, not from the event of
        ''' one of the other two.
        ''' </summary>
        Private AddIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReportTicketAsAnIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReportIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' UpdateImpactInIncident and UpdateImpactInIncidentSummary come as a pair, as do
        ''' UpdateIncident and UpdateIncidentIntoSummary: one name without Summary and one with it.
        ''' Each is a separate call with its own completion, so the end of one says nothing about
        ''' the other.
        ''' </summary>
        Private UpdateImpactInIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddIncidentAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateIncidentAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The incident action members repeat the attachment pattern one level down:
        ''' AddActionToIncident and UpdateIncidentAction, then add, update and load for action
        ''' attachments, plus LoadIncidentActions. The word order is not uniform
        ''' (AddActionToIncident but UpdateIncidentAction), and each event copies its name exactly
        ''' as written.
        ''' </summary>
        Private AddActionToIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateIncidentActionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddIncidentActionAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateIncidentActionAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentActionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentActionAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AddNewIncidentIntoSummary, for a single incident, is a different member from
        ''' AddAllIncidentsIntoSummaryTable further on, and each has its own field.
        ''' </summary>
        Private AddNewIncidentIntoSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentsFromSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateIncidentIntoSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateImpactInIncidentSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CloseIncident, EscalateIncident and UpdateIncidentUpdateTime each complete on their own.
        ''' Where one must follow another, chain them through the first call's completion event.
        ''' Starting them together leaves their order open.
        ''' </summary>
        Private CloseIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EscalateIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateIncidentUpdateTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddAllIncidentsIntoSummaryTableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIncidentsByFilterFromSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The IP address members have CheckIPExists in place of an is-used check, and its event is
        ''' CheckIPExistsCompleted. A caller that adds only new addresses waits for that event
        ''' before starting AddIPAddress.
        ''' </summary>
        Private AddIPAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditIPAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteIPAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateIPAddressOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadIPAddressesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckIPExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SendSMSMail and SendMail are two operations with two fields. A message sent through both
        ''' yields two separate completions, each reporting only its own outcome.
        ''' </summary>
        Private SendSMSMailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private SendMailOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The nation members follow the IP address pattern: there is no is-used member, and
        ''' CheckNationExists, with its own field, serves as the existence check.
        ''' </summary>
        Private AddNationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditNationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteNationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateNationOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadNationsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckNationExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LoadPriorities and LoadSeverities stand outside the add-edit-delete pattern, and each
        ''' has a single field for its load.
        ''' </summary>
        Private LoadPrioritiesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadSeveritiesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' ShiftIn, ShiftOut and IsShiftOpen form a trio of fields, like the lock trio. An
        ''' IsShiftOpen result reflects only the answer to that one call. A ShiftIn or ShiftOut
        ''' started around the same time may complete before it or after it.
        ''' </summary>
        Private ShiftInOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ShiftOutOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsShiftOpenOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LoadCallLoggingServices and LoadCallLoggingServiceID sit here, apart from the other
        ''' call-logging service members at the end of the list. Their events keep the same split.
        ''' </summary>
        Private LoadCallLoggingServicesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLoggingServiceIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddCallLoggingSupportCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditCallLoggingSupportCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCallLoggingSupportCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateCallLoggingSupportCategoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLoggingSupportCategoriesNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLoggingSupportCategoryNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLoggingSupportCategoriesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The is-used member of this family is IsCallLogSupportCategoryUsed, with CallLog rather
        ''' than CallLogging. Its event copies that wording: IsCallLogSupportCategoryUsedCompleted.
        ''' </summary>
        Private IsCallLogSupportCategoryUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The call-log summary members mirror the ticket ones: AddAllCallLogsIntoSummaryTable,
        ''' LoadCallLogsFromSummary and LoadCallLogsByFilterFromSummary. The same ordering point
        ''' holds: a load that must follow the add-all call is started from
        ''' AddAllCallLogsIntoSummaryTableCompleted.
        ''' </summary>
        Private AddAllCallLogsIntoSummaryTableOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLogsFromSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLogsByFilterFromSummaryOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The client members carry many read variants: by name and ID, by status, by ticket ID, by
        ''' response ticket ID and by client ID. LoadClientNameID, LoadClientName and
        ''' LoadClientNames differ only by a suffix or a plural s, and each pairs only with the
        ''' event built from its full name.
        ''' </summary>
        Private AddClientOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditClientOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteClientOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateClientOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadClientNameIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadClientNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadClientNamesByStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadClientIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' LoadClientCodeByTicketID and LoadClientCodeByResponseTicketID differ by the word
        ''' Response. The ticket form and the response form complete through separate events.
        ''' </summary>
        Private LoadClientCodeByTicketIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadClientCodeByResponseTicketIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsClientUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadClientNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadClientCodeByClientIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The device-type members keep the usual pattern and add LoadDeviceTypes and
        ''' LoadDeviceType, plural and singular. These are two fields that are easy to mix up when
        ''' editing.
        ''' </summary>
        Private AddDeviceTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditDeviceTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteDeviceTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateDeviceTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadDeviceTypesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsDeviceTypeUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadDeviceTypeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The escalation members are AssignEscalationMapping, RemoveEscalationByGroupAndLevel,
        ''' AutoEscalateTicket and LoadUsersForEscalation. An assignment and a removal started in
        ''' quick succession may complete in either order. Chaining the removal through
        ''' AssignEscalationMappingCompleted keeps it after the assignment.
        ''' </summary>
        Private AssignEscalationMappingOperationCompleted As System.Threading.SendOrPostCallback
        
        Private RemoveEscalationByGroupAndLevelOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AutoEscalateTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadUsersForEscalationOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CreateDirectory, GetMessage and GetMessageFromOldHelpDesk each have a single field.
        ''' GetMessage and GetMessageFromOldHelpDesk are distinct despite the shared prefix.
        ''' </summary>
        Private CreateDirectoryOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMessageFromOldHelpDeskOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The region members add LoadRegionsByRegionID, LoadRegionName and LoadRegionByUserID to
        ''' the usual pattern. LoadRegions and LoadRegionsByRegionID share a prefix, while
        ''' LoadRegionByUserID uses the singular Region.
        ''' </summary>
        Private AddRegionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditRegionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteRegionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateRegionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadRegionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadRegionsByRegionIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsRegionUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadRegionNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadRegionByUserIDOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' SavePELVIRIA stands alone here, paired with the event SavePELVIRIACompleted. The name is
        ''' used as it stands.
        ''' </summary>
        Private SavePELVIRIAOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The service _ALDADEX family mirrors the plain service family with the suffix at the end
        ''' of each name. The exception is the is-used member, IsALDADEXServiceUsed, which puts the
        ''' word inside the name, as the support-category _ALDADEX family does. This family has no
        ''' ByClientID loaders.
        ''' </summary>
        Private AddService_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditService_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteService_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateService_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServiceNames_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServiceName_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ServiceCodeAlreadyExists_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServices_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadServiceID_ALDADEXOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsALDADEXServiceUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GetVersion has its own field and event, and no other operation completes through them.
        ''' </summary>
        Private GetVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The upload members cover tickets, call logs, incidents and hotel call logs, each with an
        ''' attachments variant except the hotel call log. The incident attachments member is named
        ''' UploadInicidentAttachments, and its field and event copy that spelling letter for
        ''' letter. The pairing depends on those exact characters.
        ''' </summary>
        Private UploadTicketOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadTicketAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadCallLogAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadIncidentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadInicidentAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UploadHotelCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' OpenFileFromServer and DateDifference each have a single field and stand outside any
        ''' family.
        ''' </summary>
        Private OpenFileFromServerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DateDifferenceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each path and folder-name getter completes through its own event. Code that joins
        ''' several of these values, such as a physical path and an attachments folder name, must
        ''' collect every needed event before building the result. The calls may complete in any
        ''' order.
        ''' </summary>
        Private GetVirtualPathOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPhysicalPathOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetGeneralPrefixOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The OldHelpDesk path getters have their own fields and events, separate from
        ''' GetVirtualPath and GetPhysicalPath, so a handler on one pair hears nothing from the
        ''' other.
        ''' </summary>
        Private GetOldHelpDeskVirtualPathOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetOldHelpDeskPhysicalPathOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The folder-name getters come in eight fields: an item form and an attachments form for
        ''' each of tickets, call logs, incidents and hotel call logs. The ticket one uses the
        ''' plural GetTicketsFolderName, while the other three use the singular
        ''' (GetCallLogFolderName, GetIncidentFolderName, GetHotelCallLogFolderName).
        ''' </summary>
        Private GetTicketsFolderNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetTicketAttachmentsFolderNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCallLogFolderNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetCallLogAttachmentsFolderNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetIncidentFolderNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetIncidentAttachmentsFolderNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHotelCallLogFolderNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHotelCallLogAttachmentsFolderNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The endings _SSU, _SC and _CR, and FromSC and FromSSU, are kept as they stand.
        ''' LoadCheckedServices_SSU and LoadCheckedServices_SC are two operations with two fields,
        ''' and so are LoadCheckedClients_CR and LoadCheckedClients_SC.
        ''' </summary>
        Private LoadCheckedSupportCategories_SSUOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCheckedServices_SSUOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AssignServicesToSupportUsersOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' AssignServicesToClients and AssignServicesToClient differ only by a final s, as do
        ''' AssignClientsToRegions and AssignClientsToRegion. Each pairs with the event that carries
        ''' the same ending.
        ''' </summary>
        Private AssignServicesToClientsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AssignServicesToClientOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCheckedServices_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCheckedClients_CROperationCompleted As System.Threading.SendOrPostCallback
        
        Private AssignClientsToRegionsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AssignClientsToRegionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadAssignedServiceIDsFromSCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadAssignedServiceSupportCategoryIDsFromSSUOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadRegionIDsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCheckedClients_SCOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The browser members keep the standard pattern, with LoadBrowsers and LoadBrowserName as
        ''' their readers.
        ''' </summary>
        Private AddBrowserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditBrowserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteBrowserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateBrowserOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadBrowsersOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsBrowserUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadBrowserNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The general call-log members mirror the ticket members: last-viewed update, lock trio,
        ''' responses, and attachments in item and response forms. The close member here is
        ''' CloseLoggedCall, not CloseCallLog, and its event is CloseLoggedCallCompleted.
        ''' </summary>
        Private AddCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLogsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Worked example for a name that contains Completed twice: removing only the trailing
        ''' OperationCompleted from UpdateCallLogCompletedStatusOperationCompleted leaves
        ''' UpdateCallLogCompletedStatus, and adding Completed gives
        ''' UpdateCallLogCompletedStatusCompleted. Removing the inner Completed as well gives a name
        ''' that matches nothing.
        ''' </summary>
        Private UpdateCallLogCompletedStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLogEscalatedToUserIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallLogLastViewedByUserIDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LockCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UnlockCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsCallLogLockedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddResponseToCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CloseLoggedCallOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLogResponsesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddCallLogAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallLogMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallLogResponseMessageOperationCompleted As System.Threading.SendOrPostCallback
        
        Private AddCallLogResponseAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallLogAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallLogResponseAttachmentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLogAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLogResponseAttachmentsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' EscalateCallLog, LoadCallLogsByFilter and UpdateCallLogUpdateTime each have their own
        ''' field. LoadCallLogsByFilter differs from LoadCallLogsByFilterFromSummary, listed
        ''' earlier, only by the FromSummary ending.
        ''' </summary>
        Private EscalateCallLogOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLogsByFilterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private UpdateCallLogUpdateTimeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The call-logging service members end the list and mirror the plain service members from
        ''' add through the code-exists check. This family has no ByClientID loaders, and its
        ''' LoadCallLoggingServices and LoadCallLoggingServiceID members appear earlier in the list.
        ''' </summary>
        Private AddCallLoggingServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private EditCallLoggingServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeleteCallLoggingServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ActivateDeactivateCallLoggingServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private IsCallLoggingServiceUsedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLoggingServiceNamesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private LoadCallLoggingServiceNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CallLoggingServiceCodeAlreadyExists is the last per-operation field. Declaration order
        ''' has no effect on how Visual Basic treats these fields. Keeping the field list and the
        ''' event list in the same order still lets a reader find one member from the other by
        ''' position.
        ''' </summary>
        Private CallLoggingServiceCodeAlreadyExistsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This Boolean starts as False on every new proxy. It is the only field here that is not
        ''' tied to a single operation, so it falls outside the callback and event pairing.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Handlers attached to one HelpDesk instance hear only the calls made through that same
        ''' instance. A handler attached on another instance never fires for these calls.
        ''' </summary>
        Public Event EditAllUsersCompleted As EditAllUsersCompletedEventHandler
        
        ''' <summary>
        ''' AddTicketCompleted and each event below is declared with its own delegate type named
        ''' after the event. Code outside HelpDesk can only attach or detach handlers, using
        ''' AddHandler and RemoveHandler or a WithEvents variable with Handles. Only code inside
        ''' HelpDesk can raise these events.
        ''' </summary>
        Public Event AddTicketCompleted As AddTicketCompletedEventHandler
        
        ''' <summary>
        ''' When RaiseEvent runs with no handler attached, it does nothing and no error follows. An
        ''' event keeps no copy of its arguments, so a handler attached after CloseTicket has
        ''' already completed never learns that outcome. Attach handlers before starting the call.
        ''' </summary>
        Public Event CloseTicketCompleted As CloseTicketCompletedEventHandler
        
        ''' <summary>
        ''' Handlers on one event run one after another, in the order they were attached. Attaching
        ''' the same method twice makes it run twice for each raise. RemoveHandler takes away one
        ''' attachment at a time, and removing a method that was never attached does nothing.
        ''' </summary>
        Public Event UpdateTicketLastViewedByUserIDCompleted As UpdateTicketLastViewedByUserIDCompletedEventHandler
        
        ''' <summary>
        ''' Locking, unlocking and the lock check report through three separate events. A handler on
        ''' one of them never sees the outcome of the other two. Code that must act only after a
        ''' lock has been taken has to wait for LockTicketCompleted itself, not for some other
        ''' event.
        ''' </summary>
        Public Event LockTicketCompleted As LockTicketCompletedEventHandler
        
        Public Event UnlockTicketCompleted As UnlockTicketCompletedEventHandler
        
        Public Event IsTicketLockedCompleted As IsTicketLockedCompletedEventHandler
        
        ''' <summary>
        ''' If a handler throws, the handlers attached after it on the same event do not run for
        ''' that raise, and the exception passes to the code that raised the event.
        ''' </summary>
        Public Event AddResponseToTicketCompleted As AddResponseToTicketCompletedEventHandler
        
        ''' <summary>
        ''' An event holds references to its handlers' target objects. A form or page that attaches
        ''' a handler to a longer-lived proxy stays reachable as long as the proxy does, unless it
        ''' removes the handler when it is done.
        ''' </summary>
        Public Event LoadTicketResponsesCompleted As LoadTicketResponsesCompletedEventHandler
        
        ''' <summary>
        ''' A method can be attached to an event only if its parameters fit that event's delegate
        ''' type. One handler method can serve two of these events only when its parameter list fits
        ''' both delegate types.
        ''' </summary>
        Public Event AddTicketAttachmentsCompleted As AddTicketAttachmentsCompletedEventHandler
        
        Public Event UpdateTicketMessageCompleted As UpdateTicketMessageCompletedEventHandler
        
        Public Event UpdateTicketResponseMessageCompleted As UpdateTicketResponseMessageCompletedEventHandler
        
        Public Event AddTicketResponseAttachmentsCompleted As AddTicketResponseAttachmentsCompletedEventHandler
        
        Public Event UpdateTicketAttachmentCompleted As UpdateTicketAttachmentCompletedEventHandler
        
        Public Event UpdateTicketResponseAttachmentCompleted As UpdateTicketResponseAttachmentCompletedEventHandler
        
        Public Event LoadTicketAttachmentsCompleted As LoadTicketAttachmentsCompletedEventHandler
        
        Public Event LoadTicketResponseAttachmentsCompleted As LoadTicketResponseAttachmentsCompletedEventHandler
        
        Public Event AddServiceCompleted As AddServiceCompletedEventHandler
        
        Public Event EditServiceCompleted As EditServiceCompletedEventHandler
        
        Public Event DeleteServiceCompleted As DeleteServiceCompletedEventHandler
        
        Public Event ActivateDeactivateServiceCompleted As ActivateDeactivateServiceCompletedEventHandler
        
        ''' <summary>
        ''' An event has no record of which caller started the call it reports. Every attached
        ''' handler on IsServiceUsedCompleted runs on each raise, even when the checks were started
        ''' from different places in the program through this proxy.
        ''' </summary>
        Public Event IsServiceUsedCompleted As IsServiceUsedCompletedEventHandler
        
        Public Event LoadServiceNamesCompleted As LoadServiceNamesCompletedEventHandler
        
        Public Event LoadServiceNameCompleted As LoadServiceNameCompletedEventHandler
        
        Public Event ServiceCodeAlreadyExistsCompleted As ServiceCodeAlreadyExistsCompletedEventHandler
        
        Public Event LoadServicesCompleted As LoadServicesCompletedEventHandler
        
        Public Event LoadServiceNamesByClientIDsCompleted As LoadServiceNamesByClientIDsCompletedEventHandler
        
        Public Event LoadServiceIDCompleted As LoadServiceIDCompletedEventHandler
        
        Public Event LoadServiceNamesByClientIDCompleted As LoadServiceNamesByClientIDCompletedEventHandler
        
        Public Event AddSupportCategoryCompleted As AddSupportCategoryCompletedEventHandler
        
        Public Event EditSupportCategoryCompleted As EditSupportCategoryCompletedEventHandler
        
        Public Event DeleteSupportCategoryCompleted As DeleteSupportCategoryCompletedEventHandler
        
        Public Event ActivateDeactivateSupportCategoryCompleted As ActivateDeactivateSupportCategoryCompletedEventHandler
        
        Public Event LoadSupportCategoriesNamesCompleted As LoadSupportCategoriesNamesCompletedEventHandler
        
        Public Event LoadSupportCategoryNameCompleted As LoadSupportCategoryNameCompletedEventHandler
        
        Public Event LoadSupportCategoriesCompleted As LoadSupportCategoriesCompletedEventHandler
        
        Public Event IsTicketSupportCategoryUsedCompleted As IsTicketSupportCategoryUsedCompletedEventHandler
        
        Public Event AddAllTicketsIntoSummaryTableCompleted As AddAllTicketsIntoSummaryTableCompletedEventHandler
        
        Public Event LoadTicketsFromSummaryCompleted As LoadTicketsFromSummaryCompletedEventHandler
        
        Public Event LoadTicketsByFilterFromSummaryCompleted As LoadTicketsByFilterFromSummaryCompletedEventHandler
        
        Public Event LoadTicketsForAutoEscalationCompleted As LoadTicketsForAutoEscalationCompletedEventHandler
        
        Public Event AddUserCompleted As AddUserCompletedEventHandler
        
        Public Event EditUserCompleted As EditUserCompletedEventHandler
        
        Public Event DeleteUserCompleted As DeleteUserCompletedEventHandler
        
        Public Event ActivateDeactivateUserCompleted As ActivateDeactivateUserCompletedEventHandler
        
        Public Event LoadUserNameCompleted As LoadUserNameCompletedEventHandler
        
        Public Event LoadUserNamesCompleted As LoadUserNamesCompletedEventHandler
        
        Public Event LoadUsersCompleted As LoadUsersCompletedEventHandler
        
        ''' <summary>
        ''' A Handles clause must name this event with its underscore exactly, as
        ''' proxy.LoadUserTypes_SupportOrEscalateCompleted, where proxy is a WithEvents variable of
        ''' type HelpDesk.
        ''' </summary>
        Public Event LoadUserTypes_SupportOrEscalateCompleted As LoadUserTypes_SupportOrEscalateCompletedEventHandler
        
        Public Event LoadUserCompleted As LoadUserCompletedEventHandler
        
        Public Event LoadUserNameByTicketIDCompleted As LoadUserNameByTicketIDCompletedEventHandler
        
        Public Event IsUserUsedCompleted As IsUserUsedCompletedEventHandler
        
        Public Event ChangePasswordCompleted As ChangePasswordCompletedEventHandler
        
        Public Event LoadUserTypesCompleted As LoadUserTypesCompletedEventHandler
        
        Public Event LoadUserNamesByGroupCompleted As LoadUserNamesByGroupCompletedEventHandler
        
        Public Event LoadSelectedUserNamesForGroupCompleted As LoadSelectedUserNamesForGroupCompletedEventHandler
        
        Public Event LoadUserEmailMobileCompleted As LoadUserEmailMobileCompletedEventHandler
        
        Public Event LoadUserEmailCompleted As LoadUserEmailCompletedEventHandler
        
        Public Event LoadUserNamesByClientIDCompleted As LoadUserNamesByClientIDCompletedEventHandler
        
        Public Event LoadAllUsersCompleted As LoadAllUsersCompletedEventHandler
        
        Public Event AddSupportCategory_ALDADEXCompleted As AddSupportCategory_ALDADEXCompletedEventHandler
        
        Public Event EditSupportCategory_ALDADEXCompleted As EditSupportCategory_ALDADEXCompletedEventHandler
        
        Public Event DeleteSupportCategory_ALDADEXCompleted As DeleteSupportCategory_ALDADEXCompletedEventHandler
        
        Public Event ActivateDeactivateSupportCategory_ALDADEXCompleted As ActivateDeactivateSupportCategory_ALDADEXCompletedEventHandler
        
        Public Event LoadSupportCategoriesNames_ALDADEXCompleted As LoadSupportCategoriesNames_ALDADEXCompletedEventHandler
        
        Public Event LoadSupportCategoryName_ALDADEXCompleted As LoadSupportCategoryName_ALDADEXCompletedEventHandler
        
        Public Event LoadSupportCategories_ALDADEXCompleted As LoadSupportCategories_ALDADEXCompletedEventHandler
        
        ''' <summary>
        ''' As with its field, this event puts ALDADEX inside the name. A Handles clause or
        ''' AddHandler call written as IsTicketSupportCategoryUsed_ALDADEXCompleted names nothing
        ''' and does not compile.
        ''' </summary>
        Public Event IsALDADEXSupportCategoryUsedCompleted As IsALDADEXSupportCategoryUsedCompletedEventHandler
        
        Public Event AddHotelCallLogCompleted As AddHotelCallLogCompletedEventHandler
        
        Public Event AddAllHotelCallLogsIntoSummaryTableCompleted As AddAllHotelCallLogsIntoSummaryTableCompletedEventHandler
        
        Public Event CloseHotelCallLogCompleted As CloseHotelCallLogCompletedEventHandler
        
        Public Event LoadHotelCallLogsFromSummaryCompleted As LoadHotelCallLogsFromSummaryCompletedEventHandler
        
        Public Event UpdateHotelCallLogDescriptionCompleted As UpdateHotelCallLogDescriptionCompletedEventHandler
        
        Public Event UpdateHotelCallLogWorkDoneCompleted As UpdateHotelCallLogWorkDoneCompletedEventHandler
        
        ''' <summary>
        ''' When the same filtered load is started twice, for example as a user changes filters,
        ''' both completions come through this one event and may arrive in either order. A handler
        ''' that simply shows the latest arrival can end up showing the older filter's result.
        ''' </summary>
        Public Event LoadHotelCallLogsByFilterFromSummaryCompleted As LoadHotelCallLogsByFilterFromSummaryCompletedEventHandler
        
        Public Event AddIncidentServiceCompleted As AddIncidentServiceCompletedEventHandler
        
        Public Event EditIncidentServiceCompleted As EditIncidentServiceCompletedEventHandler
        
        Public Event DeleteIncidentServiceCompleted As DeleteIncidentServiceCompletedEventHandler
        
        Public Event ActivateDeactivateIncidentServiceCompleted As ActivateDeactivateIncidentServiceCompletedEventHandler
        
        Public Event IsIncidentServiceUsedCompleted As IsIncidentServiceUsedCompletedEventHandler
        
        Public Event LoadIncidentServiceNamesCompleted As LoadIncidentServiceNamesCompletedEventHandler
        
        Public Event LoadIncidentServiceNameCompleted As LoadIncidentServiceNameCompletedEventHandler
        
        Public Event IncidentServiceCodeAlreadyExistsCompleted As IncidentServiceCodeAlreadyExistsCompletedEventHandler
        
        Public Event LoadIncidentServicesCompleted As LoadIncidentServicesCompletedEventHandler
        
        Public Event LoadIncidentServiceNamesByClientIDsCompleted As LoadIncidentServiceNamesByClientIDsCompletedEventHandler
        
        Public Event LoadIncidentServiceIDCompleted As LoadIncidentServiceIDCompletedEventHandler
        
        Public Event LoadIncidentServiceNamesByClientIDCompleted As LoadIncidentServiceNamesByClientIDCompletedEventHandler
        
        Public Event AddIncidentCompleted As AddIncidentCompletedEventHandler
        
        ''' <summary>
        ''' A handler meant to react to every new incident has to be attached to
        ''' AddIncidentCompleted, ReportTicketAsAnIncidentCompleted and ReportIncidentCompleted
        ''' alike. Attaching it to one of them covers only that operation.
        ''' </summary>
        Public Event ReportTicketAsAnIncidentCompleted As ReportTicketAsAnIncidentCompletedEventHandler
        
        Public Event ReportIncidentCompleted As ReportIncidentCompletedEventHandler
        
        Public Event UpdateIncidentCompleted As UpdateIncidentCompletedEventHandler
        
        Public Event UpdateImpactInIncidentCompleted As UpdateImpactInIncidentCompletedEventHandler
        
        Public Event AddIncidentAttachmentsCompleted As AddIncidentAttachmentsCompletedEventHandler
        
        Public Event UpdateIncidentAttachmentCompleted As UpdateIncidentAttachmentCompletedEventHandler
        
        Public Event LoadIncidentAttachmentsCompleted As LoadIncidentAttachmentsCompletedEventHandler
        
        Public Event AddActionToIncidentCompleted As AddActionToIncidentCompletedEventHandler
        
        Public Event UpdateIncidentActionCompleted As UpdateIncidentActionCompletedEventHandler
        
        Public Event AddIncidentActionAttachmentsCompleted As AddIncidentActionAttachmentsCompletedEventHandler
        
        Public Event UpdateIncidentActionAttachmentCompleted As UpdateIncidentActionAttachmentCompletedEventHandler
        
        Public Event LoadIncidentActionsCompleted As LoadIncidentActionsCompletedEventHandler
        
        Public Event LoadIncidentActionAttachmentsCompleted As LoadIncidentActionAttachmentsCompletedEventHandler
        
        Public Event AddNewIncidentIntoSummaryCompleted As AddNewIncidentIntoSummaryCompletedEventHandler
        
        Public Event LoadIncidentsFromSummaryCompleted As LoadIncidentsFromSummaryCompletedEventHandler
        
        Public Event UpdateIncidentIntoSummaryCompleted As UpdateIncidentIntoSummaryCompletedEventHandler
        
        Public Event UpdateImpactInIncidentSummaryCompleted As UpdateImpactInIncidentSummaryCompletedEventHandler
        
        Public Event CloseIncidentCompleted As CloseIncidentCompletedEventHandler
        
        Public Event EscalateIncidentCompleted As EscalateIncidentCompletedEventHandler
        
        Public Event UpdateIncidentUpdateTimeCompleted As UpdateIncidentUpdateTimeCompletedEventHandler
        
        Public Event AddAllIncidentsIntoSummaryTableCompleted As AddAllIncidentsIntoSummaryTableCompletedEventHandler
        
        Public Event LoadIncidentsByFilterFromSummaryCompleted As LoadIncidentsByFilterFromSummaryCompletedEventHandler
        
        Public Event AddIPAddressCompleted As AddIPAddressCompletedEventHandler
        
        Public Event EditIPAddressCompleted As EditIPAddressCompletedEventHandler
        
        Public Event DeleteIPAddressCompleted As DeleteIPAddressCompletedEventHandler
        
        Public Event ActivateDeactivateIPAddressCompleted As ActivateDeactivateIPAddressCompletedEventHandler
        
        Public Event LoadIPAddressesCompleted As LoadIPAddressesCompletedEventHandler
        
        Public Event CheckIPExistsCompleted As CheckIPExistsCompletedEventHandler
        
        ''' <summary>
        ''' Handlers here and on SendMailCompleted are independent. A screen that starts both sends
        ''' and waits to show that the message has gone out must count both events before doing so.
        ''' </summary>
        Public Event SendSMSMailCompleted As SendSMSMailCompletedEventHandler
        
        Public Event SendMailCompleted As SendMailCompletedEventHandler
        
        Public Event AddNationCompleted As AddNationCompletedEventHandler
        
        Public Event EditNationCompleted As EditNationCompletedEventHandler
        
        Public Event DeleteNationCompleted As DeleteNationCompletedEventHandler
        
        Public Event ActivateDeactivateNationCompleted As ActivateDeactivateNationCompletedEventHandler
        
        Public Event LoadNationsCompleted As LoadNationsCompletedEventHandler
        
        Public Event CheckNationExistsCompleted As CheckNationExistsCompletedEventHandler
        
        Public Event LoadPrioritiesCompleted As LoadPrioritiesCompletedEventHandler
        
        Public Event LoadSeveritiesCompleted As LoadSeveritiesCompletedEventHandler
        
        Public Event ShiftInCompleted As ShiftInCompletedEventHandler
        
        ''' <summary>
        ''' When a WithEvents variable of type HelpDesk is assigned a new proxy, its Handles methods
        ''' move to the new instance, and ShiftOutCompleted from the old instance no longer reaches
        ''' them.
        ''' </summary>
        Public Event ShiftOutCompleted As ShiftOutCompletedEventHandler
        
        Public Event IsShiftOpenCompleted As IsShiftOpenCompletedEventHandler
        
        Public Event LoadCallLoggingServicesCompleted As LoadCallLoggingServicesCompletedEventHandler
        
        Public Event LoadCallLoggingServiceIDCompleted As LoadCallLoggingServiceIDCompletedEventHandler
        
        Public Event AddCallLoggingSupportCategoryCompleted As AddCallLoggingSupportCategoryCompletedEventHandler
        
        Public Event EditCallLoggingSupportCategoryCompleted As EditCallLoggingSupportCategoryCompletedEventHandler
        
        Public Event DeleteCallLoggingSupportCategoryCompleted As DeleteCallLoggingSupportCategoryCompletedEventHandler
        
        Public Event ActivateDeactivateCallLoggingSupportCategoryCompleted As ActivateDeactivateCallLoggingSupportCategoryCompletedEventHandler
        
        Public Event LoadCallLoggingSupportCategoriesNamesCompleted As LoadCallLoggingSupportCategoriesNamesCompletedEventHandler
        
        Public Event LoadCallLoggingSupportCategoryNameCompleted As LoadCallLoggingSupportCategoryNameCompletedEventHandler
        
        Public Event LoadCallLoggingSupportCategoriesCompleted As LoadCallLoggingSupportCategoriesCompletedEventHandler
        
        Public Event IsCallLogSupportCategoryUsedCompleted As IsCallLogSupportCategoryUsedCompletedEventHandler
        
        Public Event AddAllCallLogsIntoSummaryTableCompleted As AddAllCallLogsIntoSummaryTableCompletedEventHandler
        
        Public Event LoadCallLogsFromSummaryCompleted As LoadCallLogsFromSummaryCompletedEventHandler
        
        Public Event LoadCallLogsByFilterFromSummaryCompleted As LoadCallLogsByFilterFromSummaryCompletedEventHandler
        
        Public Event AddClientCompleted As AddClientCompletedEventHandler
        
        Public Event EditClientCompleted As EditClientCompletedEventHandler
        
        Public Event DeleteClientCompleted As DeleteClientCompletedEventHandler
        
        Public Event ActivateDeactivateClientCompleted As ActivateDeactivateClientCompletedEventHandler
        
        ''' <summary>
        ''' Visual Basic matches names without regard to case, so Handles
        ''' proxy.loadclientnameidcompleted also binds to this event. For the same reason, two
        ''' members whose names differ only in case cannot be declared side by side.
        ''' </summary>
        Public Event LoadClientNameIDCompleted As LoadClientNameIDCompletedEventHandler
        
        Public Event LoadClientNameCompleted As LoadClientNameCompletedEventHandler
        
        Public Event LoadClientNamesByStatusCompleted As LoadClientNamesByStatusCompletedEventHandler
        
        Public Event LoadClientIDCompleted As LoadClientIDCompletedEventHandler
        
        Public Event LoadClientCodeByTicketIDCompleted As LoadClientCodeByTicketIDCompletedEventHandler
        
        Public Event LoadClientCodeByResponseTicketIDCompleted As LoadClientCodeByResponseTicketIDCompletedEventHandler
        
        Public Event IsClientUsedCompleted As IsClientUsedCompletedEventHandler
        
        Public Event LoadClientNamesCompleted As LoadClientNamesCompletedEventHandler
        
        Public Event LoadClientsCompleted As LoadClientsCompletedEventHandler
        
        Public Event LoadClientCodeByClientIDCompleted As LoadClientCodeByClientIDCompletedEventHandler
        
        Public Event AddDeviceTypeCompleted As AddDeviceTypeCompletedEventHandler
        
        Public Event EditDeviceTypeCompleted As EditDeviceTypeCompletedEventHandler
        
        Public Event DeleteDeviceTypeCompleted As DeleteDeviceTypeCompletedEventHandler
        
        Public Event ActivateDeactivateDeviceTypeCompleted As ActivateDeactivateDeviceTypeCompletedEventHandler
        
        Public Event LoadDeviceTypesCompleted As LoadDeviceTypesCompletedEventHandler
        
        Public Event IsDeviceTypeUsedCompleted As IsDeviceTypeUsedCompletedEventHandler
        
        Public Event LoadDeviceTypeCompleted As LoadDeviceTypeCompletedEventHandler
        
        Public Event AssignEscalationMappingCompleted As AssignEscalationMappingCompletedEventHandler
        
        Public Event RemoveEscalationByGroupAndLevelCompleted As RemoveEscalationByGroupAndLevelCompletedEventHandler
        
        Public Event AutoEscalateTicketCompleted As AutoEscalateTicketCompletedEventHandler
        
        Public Event LoadUsersForEscalationCompleted As LoadUsersForEscalationCompletedEventHandler
        
        Public Event CreateDirectoryCompleted As CreateDirectoryCompletedEventHandler
        
        Public Event GetMessageCompleted As GetMessageCompletedEventHandler
        
        Public Event GetMessageFromOldHelpDeskCompleted As GetMessageFromOldHelpDeskCompletedEventHandler
        
        Public Event AddRegionCompleted As AddRegionCompletedEventHandler
        
        Public Event EditRegionCompleted As EditRegionCompletedEventHandler
        
        Public Event DeleteRegionCompleted As DeleteRegionCompletedEventHandler
        
        Public Event ActivateDeactivateRegionCompleted As ActivateDeactivateRegionCompletedEventHandler
        
        Public Event LoadRegionsCompleted As LoadRegionsCompletedEventHandler
        
        Public Event LoadRegionsByRegionIDCompleted As LoadRegionsByRegionIDCompletedEventHandler
        
        Public Event IsRegionUsedCompleted As IsRegionUsedCompletedEventHandler
        
        Public Event LoadRegionNameCompleted As LoadRegionNameCompletedEventHandler
        
        Public Event LoadRegionByUserIDCompleted As LoadRegionByUserIDCompletedEventHandler
        
        Public Event SavePELVIRIACompleted As SavePELVIRIACompletedEventHandler
        
        Public Event AddService_ALDADEXCompleted As AddService_ALDADEXCompletedEventHandler
        
        Public Event EditService_ALDADEXCompleted As EditService_ALDADEXCompletedEventHandler
        
        Public Event DeleteService_ALDADEXCompleted As DeleteService_ALDADEXCompletedEventHandler
        
        Public Event ActivateDeactivateService_ALDADEXCompleted As ActivateDeactivateService_ALDADEXCompletedEventHandler
        
        Public Event LoadServiceNames_ALDADEXCompleted As LoadServiceNames_ALDADEXCompletedEventHandler
        
        Public Event LoadServiceName_ALDADEXCompleted As LoadServiceName_ALDADEXCompletedEventHandler
        
        Public Event ServiceCodeAlreadyExists_ALDADEXCompleted As ServiceCodeAlreadyExists_ALDADEXCompletedEventHandler
        
        Public Event LoadServices_ALDADEXCompleted As LoadServices_ALDADEXCompletedEventHandler
        
        Public Event LoadServiceID_ALDADEXCompleted As LoadServiceID_ALDADEXCompletedEventHandler
        
        Public Event IsALDADEXServiceUsedCompleted As IsALDADEXServiceUsedCompletedEventHandler
        
        ''' <summary>
        ''' A handler attached as a lambda can be removed only through a variable that kept that
        ''' same delegate. RemoveHandler with a new lambda of the same body removes nothing, and
        ''' GetVersionCompleted keeps calling the first one.
        ''' </summary>
        Public Event GetVersionCompleted As GetVersionCompletedEventHandler
        
        Public Event UploadTicketCompleted As UploadTicketCompletedEventHandler
        
        Public Event UploadTicketAttachmentsCompleted As UploadTicketAttachmentsCompletedEventHandler
        
        Public Event UploadCallLogCompleted As UploadCallLogCompletedEventHandler
        
        Public Event UploadCallLogAttachmentsCompleted As UploadCallLogAttachmentsCompletedEventHandler
        
        Public Event UploadIncidentCompleted As UploadIncidentCompletedEventHandler
        
        ''' <summary>
        ''' This event copies its operation's spelling, UploadInicidentAttachments, letter for
        ''' letter. A Handles clause or AddHandler call has to use that exact spelling.
        ''' </summary>
        Public Event UploadInicidentAttachmentsCompleted As UploadInicidentAttachmentsCompletedEventHandler
        
        Public Event UploadHotelCallLogCompleted As UploadHotelCallLogCompletedEventHandler
        
        Public Event OpenFileFromServerCompleted As OpenFileFromServerCompletedEventHandler
        
        Public Event DateDifferenceCompleted As DateDifferenceCompletedEventHandler
        
        Public Event GetVirtualPathCompleted As GetVirtualPathCompletedEventHandler
        
        Public Event GetPhysicalPathCompleted As GetPhysicalPathCompletedEventHandler
        
        Public Event GetGeneralPrefixCompleted As GetGeneralPrefixCompletedEventHandler
        
        Public Event GetOldHelpDeskVirtualPathCompleted As GetOldHelpDeskVirtualPathCompletedEventHandler
        
        Public Event GetOldHelpDeskPhysicalPathCompleted As GetOldHelpDeskPhysicalPathCompletedEventHandler
        
        ''' <summary>
        ''' This event keeps the plural Tickets, while the other item folder-name events use the
        ''' singular, for example GetCallLogFolderNameCompleted.
        ''' </summary>
        Public Event GetTicketsFolderNameCompleted As GetTicketsFolderNameCompletedEventHandler
        
        Public Event GetTicketAttachmentsFolderNameCompleted As GetTicketAttachmentsFolderNameCompletedEventHandler
        
        Public Event GetCallLogFolderNameCompleted As GetCallLogFolderNameCompletedEventHandler
        
        Public Event GetCallLogAttachmentsFolderNameCompleted As GetCallLogAttachmentsFolderNameCompletedEventHandler
        
        Public Event GetIncidentFolderNameCompleted As GetIncidentFolderNameCompletedEventHandler
        
        Public Event GetIncidentAttachmentsFolderNameCompleted As GetIncidentAttachmentsFolderNameCompletedEventHandler
        
        Public Event GetHotelCallLogFolderNameCompleted As GetHotelCallLogFolderNameCompletedEventHandler
        
        Public Event GetHotelCallLogAttachmentsFolderNameCompleted As GetHotelCallLogAttachmentsFolderNameCompletedEventHandler
        
        Public Event LoadCheckedSupportCategories_SSUCompleted As LoadCheckedSupportCategories_SSUCompletedEventHandler
        
        Public Event LoadCheckedServices_SSUCompleted As LoadCheckedServices_SSUCompletedEventHandler
        
        Public Event AssignServicesToSupportUsersCompleted As AssignServicesToSupportUsersCompletedEventHandler
        
        Public Event AssignServicesToClientsCompleted As AssignServicesToClientsCompletedEventHandler
        
        ''' <summary>
        ''' AssignServicesToClientCompleted and AssignServicesToClientsCompleted are separate
        ''' events. A handler attached to one hears nothing from the other's operation.
        ''' </summary>
        Public Event AssignServicesToClientCompleted As AssignServicesToClientCompletedEventHandler
        
        Public Event LoadCheckedServices_SCCompleted As LoadCheckedServices_SCCompletedEventHandler
        
        Public Event LoadCheckedClients_CRCompleted As LoadCheckedClients_CRCompletedEventHandler
        
        Public Event AssignClientsToRegionsCompleted As AssignClientsToRegionsCompletedEventHandler
        
        Public Event AssignClientsToRegionCompleted As AssignClientsToRegionCompletedEventHandler
        
        Public Event LoadAssignedServiceIDsFromSCCompleted As LoadAssignedServiceIDsFromSCCompletedEventHandler
        
        Public Event LoadAssignedServiceSupportCategoryIDsFromSSUCompleted As LoadAssignedServiceSupportCategoryIDsFromSSUCompletedEventHandler
        
        Public Event LoadRegionIDsCompleted As LoadRegionIDsCompletedEventHandler
        
        Public Event LoadCheckedClients_SCCompleted As LoadCheckedClients_SCCompletedEventHandler
        
        Public Event AddBrowserCompleted As AddBrowserCompletedEventHandler
        
        Public Event EditBrowserCompleted As EditBrowserCompletedEventHandler
        
        Public Event DeleteBrowserCompleted As DeleteBrowserCompletedEventHandler
        
        Public Event ActivateDeactivateBrowserCompleted As ActivateDeactivateBrowserCompletedEventHandler
        
        Public Event LoadBrowsersCompleted As LoadBrowsersCompletedEventHandler
        
        Public Event IsBrowserUsedCompleted As IsBrowserUsedCompletedEventHandler
        
        Public Event LoadBrowserNameCompleted As LoadBrowserNameCompletedEventHandler
        
        Public Event AddCallLogCompleted As AddCallLogCompletedEventHandler
        
        Public Event LoadCallLogsCompleted As LoadCallLogsCompletedEventHandler
        
        ''' <summary>
        ''' The inner Completed in this event's name belongs to the operation
        ''' UpdateCallLogCompletedStatus, and only the last word marks the event. Code that finds
        ''' events by the ending Completed still matches this one event once.
        ''' </summary>
        Public Event UpdateCallLogCompletedStatusCompleted As UpdateCallLogCompletedStatusCompletedEventHandler
        
        Public Event LoadCallLogEscalatedToUserIDCompleted As LoadCallLogEscalatedToUserIDCompletedEventHandler
        
        Public Event UpdateCallLogLastViewedByUserIDCompleted As UpdateCallLogLastViewedByUserIDCompletedEventHandler
        
        ''' <summary>
        ''' Call logs follow the same pattern as tickets, with separate Lock, Unlock and IsLocked
        ''' completion events. The same rule applies: each outcome is seen only by handlers on its
        ''' own event.
        ''' </summary>
        Public Event LockCallLogCompleted As LockCallLogCompletedEventHandler
        
        Public Event UnlockCallLogCompleted As UnlockCallLogCompletedEventHandler
        
        Public Event IsCallLogLockedCompleted As IsCallLogLockedCompletedEventHandler
        
        Public Event AddResponseToCallLogCompleted As AddResponseToCallLogCompletedEventHandler
        
        ''' <summary>
        ''' This event is named after CloseLoggedCall, so a search for a close event among the
        ''' call-log names has to look for LoggedCall, not CallLog.
        ''' </summary>
        Public Event CloseLoggedCallCompleted As CloseLoggedCallCompletedEventHandler
        
        Public Event LoadCallLogResponsesCompleted As LoadCallLogResponsesCompletedEventHandler
        
        Public Event AddCallLogAttachmentsCompleted As AddCallLogAttachmentsCompletedEventHandler
        
        Public Event UpdateCallLogMessageCompleted As UpdateCallLogMessageCompletedEventHandler
        
        Public Event UpdateCallLogResponseMessageCompleted As UpdateCallLogResponseMessageCompletedEventHandler
        
        Public Event AddCallLogResponseAttachmentsCompleted As AddCallLogResponseAttachmentsCompletedEventHandler
        
        Public Event UpdateCallLogAttachmentCompleted As UpdateCallLogAttachmentCompletedEventHandler
        
        Public Event UpdateCallLogResponseAttachmentCompleted As UpdateCallLogResponseAttachmentCompletedEventHandler
        
        Public Event LoadCallLogAttachmentsCompleted As LoadCallLogAttachmentsCompletedEventHandler
        
        Public Event LoadCallLogResponseAttachmentsCompleted As LoadCallLogResponseAttachmentsCompletedEventHandler
        
        Public Event EscalateCallLogCompleted As EscalateCallLogCompletedEventHandler
        
        ''' <summary>
        ''' LoadCallLogsByFilterCompleted and LoadCallLogsByFilterFromSummaryCompleted report two
        ''' different loads. A handler on one of them never receives the other's results.
        ''' </summary>
        Public Event LoadCallLogsByFilterCompleted As LoadCallLogsByFilterCompletedEventHandler
        
        Public Event UpdateCallLogUpdateTimeCompleted As UpdateCallLogUpdateTimeCompletedEventHandler
        
        Public Event AddCallLoggingServiceCompleted As AddCallLoggingServiceCompletedEventHandler
        
        Public Event EditCallLoggingServiceCompleted As EditCallLoggingServiceCompletedEventHandler
        
        Public Event DeleteCallLoggingServiceCompleted As DeleteCallLoggingServiceCompletedEventHandler
        
        Public Event ActivateDeactivateCallLoggingServiceCompleted As ActivateDeactivateCallLoggingServiceCompletedEventHandler
        
        Public Event IsCallLoggingServiceUsedCompleted As IsCallLoggingServiceUsedCompletedEventHandler
        
        Public Event LoadCallLoggingServiceNamesCompleted As LoadCallLoggingServiceNamesCompletedEventHandler
        
        Public Event LoadCallLoggingServiceNameCompleted As LoadCallLoggingServiceNameCompletedEventHandler
        
        ''' <summary>
        ''' A handler that allows AddCallLoggingService only when this check finds no existing code
        ''' must start the add from inside itself. An add started earlier, alongside the check, may
        ''' already have completed before this event fires.
        ''' </summary>
        Public Event CallLoggingServiceCodeAlreadyExistsCompleted As CallLoggingServiceCodeAlreadyExistsCompletedEventHandler
        
    End Class
    
End Namespace
