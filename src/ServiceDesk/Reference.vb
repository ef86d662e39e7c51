Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing has to be turned away before the Uri is built, because constructing a Uri
            ' from Nothing throws.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' A missing address is reported as not local instead of raising an error, so a
                ' caller can pass an unset URL without a guard of its own.
                Return false
            End If
            ' A relative or malformed URL makes this constructor throw UriFormatException. Nothing
            ' here catches it, so it reaches the caller.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold, so a high port on any other host still gives False. The
            ' host test is ordinal and ignores case, so "LOCALHOST" and "LocalHost" match, but a
            ' loopback IP address or a machine name never does.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class UserProperties
        
        ''' <summary>
        ''' One user record as exchanged with the service. Each public property maps to an element
        ''' of the same name in the namespace given on the type attribute. Renaming a property, or
        ''' changing that namespace, leaves the field at its default after a reply is read.
        ''' </summary>
        Private userIDField As String
        
        ''' <summary>
        ''' ClientID, RegionID and ClientOrRegionName are three separate values. Nothing requires
        ''' only one ID to be set, and the name is not tied to either ID by any code here.
        ''' </summary>
        Private clientIDField As String
        
        ''' <summary>
        ''' IDs are held as text, so they compare by string rules: "007" and "7" are different keys,
        ''' and an equality test must use the exact form the service sends.
        ''' </summary>
        Private regionIDField As String
        
        ''' <summary>
        ''' This value can be set and read whatever ClientID and RegionID hold, so it may describe
        ''' an ID that has since been changed.
        ''' </summary>
        Private clientOrRegionNameField As String
        
        ''' <summary>
        ''' Case and whitespace are kept exactly as received. The record does not trim or normalise,
        ''' so any code that matches user names must choose its own comparison rule.
        ''' </summary>
        Private userNameField As String
        
        ''' <summary>
        ''' Stored and returned exactly as given, with no change made in this class. Because the
        ''' type is marked Serializable and the property is public, the value is included in both
        ''' XML and binary serialization of the record.
        ''' </summary>
        Private userPasswordField As String
        
        ''' <summary>
        ''' UserType and UserLevel are free text, and this type fixes no set of allowed values. A
        ''' test against a literal must use the same spelling and case that the service writes.
        ''' </summary>
        Private userTypeField As String
        
        ''' <summary>
        ''' A short form kept next to UserName. Changing one leaves the other as it was.
        ''' </summary>
        Private userAbbrField As String
        
        ''' <summary>
        ''' A level held as text sorts character by character: "10" comes before "9". Parse it
        ''' before comparing levels by size.
        ''' </summary>
        Private userLevelField As String
        
        ''' <summary>
        ''' No format check is made, so any string, including an empty one, is accepted and passed
        ''' on.
        ''' </summary>
        Private userEmailField As String
        
        ''' <summary>
        ''' This is a Boolean here, while Active is a String on the browser, region and device-type
        ''' records. If the element is missing from a reply, the field stays False. Text that is not
        ''' a valid xsd:boolean value makes deserialization fail.
        ''' </summary>
        Private activeField As Boolean
        
        ''' <summary>
        ''' Kept as text, so this record does no date parsing or time-zone handling. Comparing two
        ''' values as strings orders them correctly only if the text is in a sortable form.
        ''' </summary>
        Private lastUpdatedOnField As String
        
        ''' <summary>
        ''' Kept as text so that leading zeros and a leading plus sign survive. Converting it to a
        ''' number would drop both.
        ''' </summary>
        Private mobileField As String
        
        ''' <summary>
        ''' A separate value from ClientOrRegionName. Updating one leaves the other unchanged.
        ''' </summary>
        Private clientNameField As String
        
        ''' <summary>
        ''' The XML serializer reads and writes each public read-write property below. A String
        ''' property left as Nothing is left out of the outgoing XML, while an empty string is
        ''' written as an empty element, so Nothing and "" reach the service in different forms.
        ''' </summary>
        Public Property UserID() As String
            Get
                ' Returns Nothing until a value is set or until a reply carrying this element is
                ' read. Code that calls string methods on the result must handle Nothing first.
                Return Me.userIDField
            End Get
            Set
                ' Each setter in this namespace stores the value as given, with no check. Nothing,
                ' empty text and duplicate IDs are all accepted here, and only the service can
                ' reject them.
                Me.userIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The type carries the debugger step-through attribute, so stepping into this or any other
        ''' accessor passes straight over it.
        ''' </summary>
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        Public Property RegionID() As String
            Get
                Return Me.regionIDField
            End Get
            Set
                Me.regionIDField = value
            End Set
        End Property
        
        Public Property ClientOrRegionName() As String
            Get
                Return Me.clientOrRegionNameField
            End Get
            Set
                Me.clientOrRegionNameField = value
            End Set
        End Property
        
        Public Property UserName() As String
            Get
                Return Me.userNameField
            End Get
            Set
                Me.userNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The public setter lets any caller replace the value. The record keeps no earlier value
        ''' and does not record that a change was made.
        ''' </summary>
        Public Property UserPassword() As String
            Get
                Return Me.userPasswordField
            End Get
            Set
                Me.userPasswordField = value
            End Set
        End Property
        
        Public Property UserType() As String
            Get
                Return Me.userTypeField
            End Get
            Set
                Me.userTypeField = value
            End Set
        End Property
        
        Public Property UserAbbr() As String
            Get
                Return Me.userAbbrField
            End Get
            Set
                Me.userAbbrField = value
            End Set
        End Property
        
        Public Property UserLevel() As String
            Get
                Return Me.userLevelField
            End Get
            Set
                Me.userLevelField = value
            End Set
        End Property
        
        Public Property UserEmail() As String
            Get
                Return Me.userEmailField
            End Get
            Set
                Me.userEmailField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The serializer writes this Boolean as the text true or false, never as the free-text
        ''' forms the String Active properties on other records may hold.
        ''' </summary>
        Public Property Active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                ' A Boolean has no empty state in this type, so a record built in code that never
                ' assigns Active holds False.
                Me.activeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Passed through in both directions without change. Setting another property does not
        ''' stamp it, so a record edited in code keeps its old timestamp unless this is set too.
        ''' </summary>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the text unchanged, so any formatting for display or dialling is left to the
        ''' caller.
        ''' </summary>
        Public Property Mobile() As String
            Get
                Return Me.mobileField
            End Get
            Set
                Me.mobileField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Not linked to ClientID; a renamed client keeps the old name in this record until it is
        ''' set again.
        ''' </summary>
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CallLogProperties
        
        ''' <summary>
        ''' One logged support call. Most IDs have a matching name field: client, service, support
        ''' category, creator, completer, viewer, closer and escalation target. Nothing here keeps a
        ''' pair consistent, so setting an ID leaves its name unchanged.
        ''' </summary>
        Private callLogIDField As String
        
        ''' <summary>
        ''' Creator ID. Its display name is the separate property CallLogCreateByUserName.
        ''' </summary>
        Private callLogCreatedByUserIDField As String
        
        Private callLogCreateByUserNameField As String
        
        ''' <summary>
        ''' Client key for the call. It is a String, like ClientProperties.ClientID and
        ''' UserProperties.ClientID, so matching a call to a client is a plain string equality, and
        ''' the IDs must be in the same form on both sides.
        ''' </summary>
        Private callLogClientIDField As String
        
        Private callLogClientNameField As String
        
        ''' <summary>
        ''' ServiceID and SupportCategoryID are set separately. This record does not check that the
        ''' category belongs to the service. CallLoggingSupportCategoryProperties holds that link
        ''' through its CallLoggingServiceID.
        ''' </summary>
        Private callLogServiceIDField As String
        
        Private callLogServiceNameField As String
        
        Private callLogSupportCategoryIDField As String
        
        Private callLogSupportCategoryNameField As String
        
        ''' <summary>
        ''' Free text with no length limit set here, so any cap comes from the service or its
        ''' storage.
        ''' </summary>
        Private callLogSubjectField As String
        
        ''' <summary>
        ''' Characters such as &lt; and &amp; are escaped by the XML serializer when the record is
        ''' sent and restored when it is read, so callers pass and receive plain text.
        ''' </summary>
        Private callLogMessageField As String
        
        ''' <summary>
        ''' CompletedStatus and ClosedStatus are independent strings. This record accepts any
        ''' combination of the two, with or without the matching user fields filled in.
        ''' </summary>
        Private completedStatusField As String
        
        ''' <summary>
        ''' CallLogSummaryProperties holds the same pair under the names CompletedByUserID and
        ''' CompletedBy.
        ''' </summary>
        Private completedStatusUpdatedByUserIDField As String
        
        Private completedStatusUpdatedByUserNameField As String
        
        ''' <summary>
        ''' Kept as text, like LastUpdatedOn, so the record does not check whether a call was
        ''' updated after it was created.
        ''' </summary>
        Private createdOnField As String
        
        Private lastViewedByUserIDField As String
        
        Private lastViewedByUserNameField As String
        
        ''' <summary>
        ''' Free text like CompletedStatus. A test for a closed call must compare strings and use
        ''' the exact value the service writes.
        ''' </summary>
        Private closedStatusField As String
        
        Private closedByUserIDField As String
        
        Private closedByUserNameField As String
        
        ''' <summary>
        ''' Separate from CreatedOn. The matching value on CallLogSummaryProperties is named
        ''' UpdatedOn.
        ''' </summary>
        Private lastUpdatedOnField As String
        
        ''' <summary>
        ''' Only the target user is stored, not the escalation level or region, so the level a call
        ''' reached cannot be read back from this record.
        ''' </summary>
        Private callLogEscalatedToUserIDField As String
        
        Private callLogEscatedToUserNameField As String
        
        ''' <summary>
        ''' The call's key. Other records refer to a call by this text, so an update keyed on it
        ''' works only on the exact ID string.
        ''' </summary>
        Public Property CallLogID() As String
            Get
                Return Me.callLogIDField
            End Get
            Set
                Me.callLogIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Compare with CallLogCreateByUserName: the two are set one at a time and can drift apart
        ''' if only one is assigned.
        ''' </summary>
        Public Property CallLogCreatedByUserID() As String
            Get
                Return Me.callLogCreatedByUserIDField
            End Get
            Set
                Me.callLogCreatedByUserIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property name is also the element name the serializer expects. Its form differs
        ''' from CallLogCreatedByUserID, and changing it to match would stop this value from
        ''' binding.
        ''' </summary>
        Public Property CallLogCreateByUserName() As String
            Get
                Return Me.callLogCreateByUserNameField
            End Get
            Set
                Me.callLogCreateByUserNameField = value
            End Set
        End Property
        
        Public Property CallLogClientID() As String
            Get
                Return Me.callLogClientIDField
            End Get
            Set
                Me.callLogClientIDField = value
            End Set
        End Property
        
        Public Property CallLogClientName() As String
            Get
                Return Me.callLogClientNameField
            End Get
            Set
                Me.callLogClientNameField = value
            End Set
        End Property
        
        Public Property CallLogServiceID() As String
            Get
                Return Me.callLogServiceIDField
            End Get
            Set
                Me.callLogServiceIDField = value
            End Set
        End Property
        
        Public Property CallLogServiceName() As String
            Get
                Return Me.callLogServiceNameField
            End Get
            Set
                Me.callLogServiceNameField = value
            End Set
        End Property
        
        Public Property CallLogSupportCategoryID() As String
            Get
                Return Me.callLogSupportCategoryIDField
            End Get
            Set
                Me.callLogSupportCategoryIDField = value
            End Set
        End Property
        
        Public Property CallLogSupportCategoryName() As String
            Get
                Return Me.callLogSupportCategoryNameField
            End Get
            Set
                Me.callLogSupportCategoryNameField = value
            End Set
        End Property
        
        Public Property CallLogSubject() As String
            Get
                Return Me.callLogSubjectField
            End Get
            Set
                Me.callLogSubjectField = value
            End Set
        End Property
        
        Public Property CallLogMessage() As String
            Get
                Return Me.callLogMessageField
            End Get
            Set
                Me.callLogMessageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this does not fill CompletedStatusUpdatedByUserID or
        ''' CompletedStatusUpdatedByUserName. Code that marks a call complete must set all three
        ''' itself.
        ''' </summary>
        Public Property CompletedStatus() As String
            Get
                Return Me.completedStatusField
            End Get
            Set
                Me.completedStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read back as Nothing on a call whose reply did not include this element, even when
        ''' CompletedStatus holds a value.
        ''' </summary>
        Public Property CompletedStatusUpdatedByUserID() As String
            Get
                Return Me.completedStatusUpdatedByUserIDField
            End Get
            Set
                Me.completedStatusUpdatedByUserIDField = value
            End Set
        End Property
        
        Public Property CompletedStatusUpdatedByUserName() As String
            Get
                Return Me.completedStatusUpdatedByUserNameField
            End Get
            Set
                Me.completedStatusUpdatedByUserNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The text is kept as the service sends it. DateTime.Parse follows the current culture, so
        ''' "03/04" can read as 3 April or 4 March depending on the machine. DateTime.ParseExact
        ''' with a fixed format avoids that.
        ''' </summary>
        Public Property CreatedOn() As String
            Get
                Return Me.createdOnField
            End Get
            Set
                Me.createdOnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting a new viewer here leaves LastViewedByUserName as it was, so both must be set
        ''' together.
        ''' </summary>
        Public Property LastViewedByUserID() As String
            Get
                Return Me.lastViewedByUserIDField
            End Get
            Set
                Me.lastViewedByUserIDField = value
            End Set
        End Property
        
        Public Property LastViewedByUserName() As String
            Get
                Return Me.lastViewedByUserNameField
            End Get
            Set
                Me.lastViewedByUserNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Closing does not clear CompletedStatus, and completing does not clear this, so both
        ''' values travel exactly as set.
        ''' </summary>
        Public Property ClosedStatus() As String
            Get
                Return Me.closedStatusField
            End Get
            Set
                Me.closedStatusField = value
            End Set
        End Property
        
        ''' <summary>
        ''' May hold a value while ClosedStatus is empty. Nothing here checks that they agree.
        ''' </summary>
        Public Property ClosedByUserID() As String
            Get
                Return Me.closedByUserIDField
            End Get
            Set
                Me.closedByUserIDField = value
            End Set
        End Property
        
        Public Property ClosedByUserName() As String
            Get
                Return Me.closedByUserNameField
            End Get
            Set
                Me.closedByUserNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Comparing this with CreatedOn as strings gives time order only when both use a
        ''' year-first format such as 2020-01-31.
        ''' </summary>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Empty or Nothing when no target is stored. String.IsNullOrEmpty covers both cases in one
        ''' test.
        ''' </summary>
        Public Property CallLogEscalatedToUserID() As String
            Get
                Return Me.callLogEscalatedToUserIDField
            End Get
            Set
                Me.callLogEscalatedToUserIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property name is the element name on the wire. It differs in form from
        ''' CallLogEscalatedToUserID, and changing it would leave the value unset after
        ''' deserialization.
        ''' </summary>
        Public Property CallLogEscatedToUserName() As String
            Get
                Return Me.callLogEscatedToUserNameField
            End Get
            Set
                Me.callLogEscatedToUserNameField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class BrowserProperties
        
        ''' <summary>
        ''' Active here is a String, not a Boolean as on UserProperties and ClientProperties. Code
        ''' that tests it must compare text, and this type does not fix which values appear.
        ''' </summary>
        Private browserIDField As String
        
        ''' <summary>
        ''' There is no uniqueness rule on the name, so two records may carry the same name under
        ''' different IDs.
        ''' </summary>
        Private browserNameField As String
        
        ''' <summary>
        ''' Any text is accepted, including empty. With the default Option Compare Binary, the test
        ''' Active = "True" is case-sensitive, so "true" does not match.
        ''' </summary>
        Private activeField As String
        
        ''' <summary>
        ''' Text timestamp, handled the same way as on the other lookup records.
        ''' </summary>
        Private lastUpdatedOnField As String
        
        ''' <summary>
        ''' The key used to find or update a browser entry. It is matched as exact text.
        ''' </summary>
        Public Property BrowserID() As String
            Get
                Return Me.browserIDField
            End Get
            Set
                Me.browserIDField = value
            End Set
        End Property
        
        Public Property BrowserName() As String
            Get
                Return Me.browserNameField
            End Get
            Set
                Me.browserNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As a String, an absent element leaves this Nothing rather than False. The VB = operator
        ''' treats Nothing as an empty string, but calling Trim or Equals on it throws, so check for
        ''' Nothing first when a missing flag must count as inactive.
        ''' </summary>
        Public Property Active() As String
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClientsToRegionsProperties
        
        ''' <summary>
        ''' Link record joining one client to one region. CRID identifies the link itself and is
        ''' separate from both IDs. Nothing here stops two links from carrying the same client and
        ''' region.
        ''' </summary>
        Private cRIDField As String
        
        ''' <summary>
        ''' This type holds one pair, so the regions of a client are found by filtering a set of
        ''' these records on ClientID and reading RegionID.
        ''' </summary>
        Private clientIDField As String
        
        ''' <summary>
        ''' Text key, matched to a region record's RegionID by exact string equality.
        ''' </summary>
        Private regionIDField As String
        
        Private lastUpdatedOnField As String
        
        ''' <summary>
        ''' Two links can carry the same ClientID and RegionID, so only this value tells them apart.
        ''' </summary>
        Public Property CRID() As String
            Get
                Return Me.cRIDField
            End Get
            Set
                Me.cRIDField = value
            End Set
        End Property
        
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        Public Property RegionID() As String
            Get
                Return Me.regionIDField
            End Get
            Set
                Me.regionIDField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ServicesToClientsProperties
        
        ''' <summary>
        ''' Link record joining one service to one client, identified by its own SCID. Duplicate
        ''' service and client pairs are not prevented here.
        ''' </summary>
        Private sCIDField As String
        
        ''' <summary>
        ''' Held as text, so matching it to a service is a string comparison, and IDs written
        ''' differently, for example with leading zeros, do not match.
        ''' </summary>
        Private serviceIDField As String
        
        Private clientIDField As String
        
        Private lastUpdatedOnField As String
        
        ''' <summary>
        ''' Only this value separates two links that carry the same ServiceID and ClientID.
        ''' </summary>
        Public Property SCID() As String
            Get
                Return Me.sCIDField
            End Get
            Set
                Me.sCIDField = value
            End Set
        End Property
        
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ServicesToSupportUsersProperties
        
        ''' <summary>
        ''' Link record tying one user to a service and a support category, identified by SSUID. The
        ''' record does not check that the category belongs to that service.
        ''' </summary>
        Private sSUIDField As String
        
        ''' <summary>
        ''' There is one category field per record, so a user who handles several categories of one
        ''' service appears in several records, each with its own SSUID.
        ''' </summary>
        Private serviceIDField As String
        
        ''' <summary>
        ''' The same user may appear in many records across services and categories. No single
        ''' record lists them all.
        ''' </summary>
        Private userIDField As String
        
        ''' <summary>
        ''' A single value. One record never covers more than one category.
        ''' </summary>
        Private supportCategoryIDField As String
        
        Private lastUpdatedOnField As String
        
        Public Property SSUID() As String
            Get
                Return Me.sSUIDField
            End Get
            Set
                Me.sSUIDField = value
            End Set
        End Property
        
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Set on its own, without reference to ServiceID, so the two can be given values that do
        ''' not belong together.
        ''' </summary>
        Public Property SupportCategoryID() As String
            Get
                Return Me.supportCategoryIDField
            End Get
            Set
                Me.supportCategoryIDField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PELVIRIAReportSummaryProperties
        
        ''' <summary>
        ''' One guest-experience summary row. Every value is a String, including ratings, counts,
        ''' flags and dates. Sums, averages or date ranges therefore need parsing first, and the
        ''' caller has to handle empty or non-numeric text.
        ''' </summary>
        Private clientIDField As String
        
        ''' <summary>
        ''' Travels with ClientID and is not looked up from it, so the row keeps whatever name it
        ''' was given.
        ''' </summary>
        Private clientNameField As String
        
        Private guestNameField As String
        
        ''' <summary>
        ''' Text, so room numbers such as 12A keep their letters and 007 keeps its leading zeros.
        ''' </summary>
        Private roomNoField As String
        
        Private genderField As String
        
        Private nationalityField As String
        
        Private visitTypeField As String
        
        ''' <summary>
        ''' A yes/no-style value held as text. This type does not fix the spelling, so compare
        ''' against the values the service writes.
        ''' </summary>
        Private calledForAssistanceField As String
        
        ''' <summary>
        ''' Ratings held as text sort character by character, so "10" comes before "9". Convert to
        ''' numbers before ranking or averaging.
        ''' </summary>
        Private rating_LoginFirstAttemptField As String
        
        Private rating_CyberButlerInteractionField As String
        
        Private rating_BrowserExperinceField As String
        
        ''' <summary>
        ''' A single string, not a list. If it holds several plans, splitting them is left to
        ''' whoever reads the row.
        ''' </summary>
        Private plansSelectedField As String
        
        ''' <summary>
        ''' NoOfLogins and NoOfTimesLoginFailed are separate strings. Nothing here keeps failures at
        ''' or below total logins, so a failure rate such as 3 of 12 = 25% needs both values parsed
        ''' and a zero-logins check.
        ''' </summary>
        Private noOfLoginsField As String
        
        ''' <summary>
        ''' Integer.TryParse on empty or non-numeric text returns False and leaves the result at 0,
        ''' so a report can skip bad rows instead of failing.
        ''' </summary>
        Private noOfTimesLoginFailedField As String
        
        ''' <summary>
        ''' Free text that can be present whether or not NoOfTimesLoginFailed is zero.
        ''' </summary>
        Private reasonForLoginFailureField As String
        
        Private guestCommentsField As String
        
        ''' <summary>
        ''' Separate from GuestComments. Setting one never changes the other.
        ''' </summary>
        Private hDECommentsField As String
        
        Private usedFromField As String
        
        ''' <summary>
        ''' Independent of UsedFrom. Nothing here ties the two values together.
        ''' </summary>
        Private usedFromBCField As String
        
        Private usedWiredWiFiField As String
        
        ''' <summary>
        ''' A count held as text. Summing across rows needs each value parsed, and the caller must
        ''' treat an empty value as zero or skip it.
        ''' </summary>
        Private noOfDevicesUsedField As String
        
        Private courtesyCallMadeField As String
        
        Private courtesyCallMadeByField As String
        
        Private courtesyCallCommentsField As String
        
        ''' <summary>
        ''' A date held as text. DateTime.ParseExact with a fixed format keeps the machine's culture
        ''' from deciding which part is the day and which is the month.
        ''' </summary>
        Private dateOfCardField As String
        
        ''' <summary>
        ''' CheckIn and CheckOut are unchecked text. This record does not ensure that check-out
        ''' follows check-in.
        ''' </summary>
        Private checkInField As String
        
        Private checkOutField As String
        
        ''' <summary>
        ''' Text whose form is not fixed here, so joining it to a user record depends on the format
        ''' the service uses.
        ''' </summary>
        Private createdByField As String
        
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
        
        Public Property GuestName() As String
            Get
                Return Me.guestNameField
            End Get
            Set
                Me.guestNameField = value
            End Set
        End Property
        
        Public Property RoomNo() As String
            Get
                Return Me.roomNoField
            End Get
            Set
                Me.roomNoField = value
            End Set
        End Property
        
        Public Property Gender() As String
            Get
                Return Me.genderField
            End Get
            Set
                Me.genderField = value
            End Set
        End Property
        
        Public Property Nationality() As String
            Get
                Return Me.nationalityField
            End Get
            Set
                Me.nationalityField = value
            End Set
        End Property
        
        Public Property VisitType() As String
            Get
                Return Me.visitTypeField
            End Get
            Set
                Me.visitTypeField = value
            End Set
        End Property
        
        Public Property CalledForAssistance() As String
            Get
                Return Me.calledForAssistanceField
            End Get
            Set
                Me.calledForAssistanceField = value
            End Set
        End Property
        
        ''' <summary>
        ''' To average three rows rated "4", "5" and "4", parse each one first. 13 / 3 gives 4.33
        ''' with VB's / operator, while \ truncates it to 4.
        ''' </summary>
        Public Property Rating_LoginFirstAttempt() As String
            Get
                Return Me.rating_LoginFirstAttemptField
            End Get
            Set
                Me.rating_LoginFirstAttemptField = value
            End Set
        End Property
        
        Public Property Rating_CyberButlerInteraction() As String
            Get
                Return Me.rating_CyberButlerInteractionField
            End Get
            Set
                Me.rating_CyberButlerInteractionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' This property name is the element name on the wire. Changing its spelling would stop the
        ''' rating from binding.
        ''' </summary>
        Public Property Rating_BrowserExperince() As String
            Get
                Return Me.rating_BrowserExperinceField
            End Get
            Set
                Me.rating_BrowserExperinceField = value
            End Set
        End Property
        
        Public Property PlansSelected() As String
            Get
                Return Me.plansSelectedField
            End Get
            Set
                Me.plansSelectedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Parse this before dividing. With NoOfLogins at "0", a failure rate would divide by zero,
        ''' and a Double division gives infinity or NaN instead of an error.
        ''' </summary>
        Public Property NoOfLogins() As String
            Get
                Return Me.noOfLoginsField
            End Get
            Set
                Me.noOfLoginsField = value
            End Set
        End Property
        
        Public Property NoOfTimesLoginFailed() As String
            Get
                Return Me.noOfTimesLoginFailedField
            End Get
            Set
                Me.noOfTimesLoginFailedField = value
            End Set
        End Property
        
        Public Property ReasonForLoginFailure() As String
            Get
                Return Me.reasonForLoginFailureField
            End Get
            Set
                Me.reasonForLoginFailureField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Free text. Any line breaks and markup characters are carried through serialization as
        ''' they are.
        ''' </summary>
        Public Property GuestComments() As String
            Get
                Return Me.guestCommentsField
            End Get
            Set
                Me.guestCommentsField = value
            End Set
        End Property
        
        Public Property HDEComments() As String
            Get
                Return Me.hDECommentsField
            End Get
            Set
                Me.hDECommentsField = value
            End Set
        End Property
        
        Public Property UsedFrom() As String
            Get
                Return Me.usedFromField
            End Get
            Set
                Me.usedFromField = value
            End Set
        End Property
        
        Public Property UsedFromBC() As String
            Get
                Return Me.usedFromBCField
            End Get
            Set
                Me.usedFromBCField = value
            End Set
        End Property
        
        Public Property UsedWiredWiFi() As String
            Get
                Return Me.usedWiredWiFiField
            End Get
            Set
                Me.usedWiredWiFiField = value
            End Set
        End Property
        
        ''' <summary>
        ''' "2" and "10" held as text sort as 10 before 2, so parse before ranking rows by devices
        ''' used.
        ''' </summary>
        Public Property NoOfDevicesUsed() As String
            Get
                Return Me.noOfDevicesUsedField
            End Get
            Set
                Me.noOfDevicesUsedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as text rather than a Boolean, so CourtesyCallMadeBy and CourtesyCallComments may
        ''' be filled in whatever this flag says.
        ''' </summary>
        Public Property CourtesyCallMade() As String
            Get
                Return Me.courtesyCallMadeField
            End Get
            Set
                Me.courtesyCallMadeField = value
            End Set
        End Property
        
        Public Property CourtesyCallMadeBy() As String
            Get
                Return Me.courtesyCallMadeByField
            End Get
            Set
                Me.courtesyCallMadeByField = value
            End Set
        End Property
        
        Public Property CourtesyCallComments() As String
            Get
                Return Me.courtesyCallCommentsField
            End Get
            Set
                Me.courtesyCallCommentsField = value
            End Set
        End Property
        
        Public Property DateOfCard() As String
            Get
                Return Me.dateOfCardField
            End Get
            Set
                Me.dateOfCardField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A stay length needs both CheckIn and CheckOut parsed. For 10 June to 13 June, the
        ''' TimeSpan difference is 3 days, and a negative result is possible because order is not
        ''' enforced.
        ''' </summary>
        Public Property CheckIn() As String
            Get
                Return Me.checkInField
            End Get
            Set
                Me.checkInField = value
            End Set
        End Property
        
        Public Property CheckOut() As String
            Get
                Return Me.checkOutField
            End Get
            Set
                Me.checkOutField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Independent of the other fields. A row can carry any value here whatever its ClientID.
        ''' </summary>
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RegionProperties
        
        ''' <summary>
        ''' Region lookup record. Active is a String here, so a test for active regions must compare
        ''' text rather than read a Boolean.
        ''' </summary>
        Private regionIDField As String
        
        ''' <summary>
        ''' No uniqueness rule on the name, so two regions may share one.
        ''' </summary>
        Private regionNameField As String
        
        ''' <summary>
        ''' A String flag, like the one on BrowserProperties. Callers must agree on one spelling,
        ''' because VB string comparison is case-sensitive by default.
        ''' </summary>
        Private activeField As String
        
        Private lastUpdatedOnField As String
        
        ''' <summary>
        ''' Text key used by ClientsToRegionsProperties and EscalationMappingProperties through
        ''' their own RegionID, always matched as an exact string.
        ''' </summary>
        Public Property RegionID() As String
            Get
                Return Me.regionIDField
            End Get
            Set
                Me.regionIDField = value
            End Set
        End Property
        
        Public Property RegionName() As String
            Get
                Return Me.regionNameField
            End Get
            Set
                Me.regionNameField = value
            End Set
        End Property
        
        Public Property Active() As String
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EscalationMappingProperties
        
        ''' <summary>
        ''' Maps an escalation level within a region to a user. Unlike the lookup records, it has no
        ''' LastUpdatedOn. EscalationLevel is a String, so ordering levels as text puts "10" before
        ''' "2". Parse it before choosing the next level.
        ''' </summary>
        Private eMIDField As String
        
        ''' <summary>
        ''' Finding the next level after a given one means parsing every level for the region and
        ''' taking the smallest value greater than it. With 1, 2 and 10 stored, the level after 2 is
        ''' 10.
        ''' </summary>
        Private escalationLevelField As String
        
        ''' <summary>
        ''' Nothing here stops one region from having two users at the same level, or the same level
        ''' number appearing in many regions.
        ''' </summary>
        Private regionIDField As String
        
        ''' <summary>
        ''' A single user per mapping row, so several users at one level need several rows, each
        ''' with its own EMID.
        ''' </summary>
        Private userIDField As String
        
        ''' <summary>
        ''' Identity of the mapping row, separate from the level and region it describes.
        ''' </summary>
        Public Property EMID() As String
            Get
                Return Me.eMIDField
            End Get
            Set
                Me.eMIDField = value
            End Set
        End Property
        
        Public Property EscalationLevel() As String
            Get
                Return Me.escalationLevelField
            End Get
            Set
                Me.escalationLevelField = value
            End Set
        End Property
        
        Public Property RegionID() As String
            Get
                Return Me.regionIDField
            End Get
            Set
                Me.regionIDField = value
            End Set
        End Property
        
        Public Property UserID() As String
            Get
                Return Me.userIDField
            End Get
            Set
                Me.userIDField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class DeviceTypeProperties
        
        ''' <summary>
        ''' Device-type lookup record. Active is a String, as on the browser and region records.
        ''' </summary>
        Private deviceTypeIDField As String
        
        ''' <summary>
        ''' The property named DeviceType holds this display text, while the key is DeviceTypeID.
        ''' </summary>
        Private deviceTypeField As String
        
        ''' <summary>
        ''' A String flag that stays Nothing when the element is absent. It does not default to an
        ''' inactive value.
        ''' </summary>
        Private activeField As String
        
        Private lastUpdatedOnField As String
        
        Public Property DeviceTypeID() As String
            Get
                Return Me.deviceTypeIDField
            End Get
            Set
                Me.deviceTypeIDField = value
            End Set
        End Property
        
        ''' <summary>
        ''' No uniqueness rule, so two device types may share a display name.
        ''' </summary>
        Public Property DeviceType() As String
            Get
                Return Me.deviceTypeField
            End Get
            Set
                Me.deviceTypeField = value
            End Set
        End Property
        
        Public Property Active() As String
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ClientProperties
        
        ''' <summary>
        ''' Client record. Active is a Boolean, so a missing element reads as False. LogoPath is
        ''' plain text, and this record never checks that the path exists or can be read.
        ''' </summary>
        Private clientIDField As String
        
        ''' <summary>
        ''' A code separate from ClientID. Both are text, and nothing here requires the code to be
        ''' unique or in one letter case.
        ''' </summary>
        Private clientCodeField As String
        
        Private clientNameField As String
        
        Private contactPersonField As String
        
        ''' <summary>
        ''' Contact details are unchecked text. An empty or malformed email address or number is
        ''' carried as it is.
        ''' </summary>
        Private contactPersonEmailField As String
        
        Private contactPersonMobileField As String
        
        ''' <summary>
        ''' Whether the path is relative or absolute is not fixed here. Code that opens it must
        ''' resolve it against a known base.
        ''' </summary>
        Private logoPathField As String
        
        Private activeField As Boolean
        
        Private lastUpdatedOnField As String
        
        ''' <summary>
        ''' Same text key that UserProperties, CallLogProperties and the link records carry as
        ''' ClientID, matched by exact string equality.
        ''' </summary>
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        Public Property ClientCode() As String
            Get
                Return Me.clientCodeField
            End Get
            Set
                Me.clientCodeField = value
            End Set
        End Property
        
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
        
        Public Property ContactPerson() As String
            Get
                Return Me.contactPersonField
            End Get
            Set
                Me.contactPersonField = value
            End Set
        End Property
        
        Public Property ContactPersonEmail() As String
            Get
                Return Me.contactPersonEmailField
            End Get
            Set
                Me.contactPersonEmailField = value
            End Set
        End Property
        
        Public Property ContactPersonMobile() As String
            Get
                Return Me.contactPersonMobileField
            End Get
            Set
                Me.contactPersonMobileField = value
            End Set
        End Property
        
        Public Property LogoPath() As String
            Get
                Return Me.logoPathField
            End Get
            Set
                Me.logoPathField = value
            End Set
        End Property
        
        Public Property Active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CallLogSummaryProperties
        
        ''' <summary>
        ''' Flattened view of a call for listings. Names such as CreatedBy, EscalatedTo and ClosedBy
        ''' sit beside their user IDs. Property names differ from CallLogProperties, for example
        ''' Subject versus CallLogSubject, so copying between the two types needs an explicit
        ''' field-by-field map.
        ''' </summary>
        Private callLogIDField As String
        
        Private clientIDField As String
        
        Private clientNameField As String
        
        Private serviceIDField As String
        
        Private serviceNameField As String
        
        Private supportCategoryIDField As String
        
        Private supportCategoryNameField As String
        
        Private subjectField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' The key, while CreatedBy holds display text. A listing can show one and link on the
        ''' other, and they can disagree because neither is derived from the other.
        ''' </summary>
        Private createdByUserIDField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' Text sorts character by character, so a listing sorted on this is in time order only for
        ''' year-first formats.
        ''' </summary>
        Private createdOnField As String
        
        ''' <summary>
        ''' Has no counterpart in CallLogProperties, which carries last-viewed fields instead. A
        ''' copy in either direction leaves one side empty.
        ''' </summary>
        Private lastRespondedByUserIDField As String
        
        Private lastRespondedByField As String
        
        ''' <summary>
        ''' Named UpdatedOn here but LastUpdatedOn on CallLogProperties.
        ''' </summary>
        Private updatedOnField As String
        
        Private escalatedToUserIDField As String
        
        ''' <summary>
        ''' Nothing when the element is absent and "" when it is empty. String.IsNullOrEmpty covers
        ''' both cases when checking whether a call has an escalation target.
        ''' </summary>
        Private escalatedToField As String
        
        Private completedStatusField As String
        
        Private completedByUserIDField As String
        
        Private completedByField As String
        
        ''' <summary>
        ''' Free text, like CompletedStatus, and set independently of it, so a row may show any
        ''' combination of the two.
        ''' </summary>
        Private closedStatusField As String
        
        Private closedByUserIDField As String
        
        Private closedByField As String
        
        ''' <summary>
        ''' A single String, not a list. Any splitting into separate group names is up to whoever
        ''' reads it.
        ''' </summary>
        Private groupNameCollectionField As String
        
        ''' <summary>
        ''' Key shared with CallLogProperties.CallLogID, so a listing row and a full call record are
        ''' matched by this text.
        ''' </summary>
        Public Property CallLogID() As String
            Get
                Return Me.callLogIDField
            End Get
            Set
                Me.callLogIDField = value
            End Set
        End Property
        
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
        
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        Public Property ServiceName() As String
            Get
                Return Me.serviceNameField
            End Get
            Set
                Me.serviceNameField = value
            End Set
        End Property
        
        Public Property SupportCategoryID() As String
            Get
                Return Me.supportCategoryIDField
            End Get
            Set
                Me.supportCategoryIDField = value
            End Set
        End Property
        
        Public Property SupportCategoryName() As String
            Get
                Return Me.supportCategoryNameField
            End Get
            Set
                Me.supportCategoryNameField = value
            End Set
        End Property
        
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        Public Property CreatedByUserID() As String
            Get
                Return Me.createdByUserIDField
            End Get
            Set
                Me.createdByUserIDField = value
            End Set
        End Property
        
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
        
        Public Property CreatedOn() As String
            Get
                Return Me.createdOnField
            End Get
            Set
                Me.createdOnField = value
            End Set
        End Property
        
        Public Property LastRespondedByUserID() As String
            Get
                Return Me.lastRespondedByUserIDField
            End Get
            Set
                Me.lastRespondedByUserIDField = value
            End Set
        End Property
        
        Public Property LastRespondedBy() As String
            Get
                Return Me.lastRespondedByField
            End Get
            Set
                Me.lastRespondedByField = value
            End Set
        End Property
        
        Public Property UpdatedOn() As String
            Get
                Return Me.updatedOnField
            End Get
            Set
                Me.updatedOnField = value
            End Set
        End Property
        
        Public Property EscalatedToUserID() As String
            Get
                Return Me.escalatedToUserIDField
            End Get
            Set
                Me.escalatedToUserIDField = value
            End Set
        End Property
        
        Public Property EscalatedTo() As String
            Get
                Return Me.escalatedToField
            End Get
            Set
                Me.escalatedToField = value
            End Set
        End Property
        
        Public Property CompletedStatus() As String
            Get
                Return Me.completedStatusField
            End Get
            Set
                Me.completedStatusField = value
            End Set
        End Property
        
        Public Property CompletedByUserID() As String
            Get
                Return Me.completedByUserIDField
            End Get
            Set
                Me.completedByUserIDField = value
            End Set
        End Property
        
        Public Property CompletedBy() As String
            Get
                Return Me.completedByField
            End Get
            Set
                Me.completedByField = value
            End Set
        End Property
        
        Public Property ClosedStatus() As String
            Get
                Return Me.closedStatusField
            End Get
            Set
                Me.closedStatusField = value
            End Set
        End Property
        
        Public Property ClosedByUserID() As String
            Get
                Return Me.closedByUserIDField
            End Get
            Set
                Me.closedByUserIDField = value
            End Set
        End Property
        
        Public Property ClosedBy() As String
            Get
                Return Me.closedByField
            End Get
            Set
                Me.closedByField = value
            End Set
        End Property
        
        ''' <summary>
        ''' String.Split on an empty value returns an array holding one empty entry, not an empty
        ''' array, so check for empty before splitting on any separator.
        ''' </summary>
        Public Property GroupNameCollection() As String
            Get
                Return Me.groupNameCollectionField
            End Get
            Set
                Me.groupNameCollectionField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CallLoggingSupportCategoryProperties
        
        ''' <summary>
        ''' Support category tied to one service by CallLoggingServiceID, with the service name
        ''' carried alongside. Nothing here keeps that name in step with the ID.
        ''' </summary>
        Private callLoggingSupportCategoryIDField As String
        
        ''' <summary>
        ''' Service key the category belongs to. Filtering the categories of one service compares
        ''' this text with CallLoggingServiceProperties.CallLoggingServiceID.
        ''' </summary>
        Private callLoggingServiceIDField As String
        
        ''' <summary>
        ''' Carried next to the ID and not looked up from it, so it keeps the service name it was
        ''' given even after the service is renamed.
        ''' </summary>
        Private callLoggingServiceNameField As String
        
        ''' <summary>
        ''' No uniqueness rule, so two categories under one service may share a name.
        ''' </summary>
        Private callLoggingSupportCategoryNameField As String
        
        ''' <summary>
        ''' This is a Boolean, so a missing element reads as False and the category appears
        ''' inactive.
        ''' </summary>
        Private activeField As Boolean
        
        Private lastUpdatedOnField As String
        
        Public Property CallLoggingSupportCategoryID() As String
            Get
                Return Me.callLoggingSupportCategoryIDField
            End Get
            Set
                Me.callLoggingSupportCategoryIDField = value
            End Set
        End Property
        
        Public Property CallLoggingServiceID() As String
            Get
                Return Me.callLoggingServiceIDField
            End Get
            Set
                Me.callLoggingServiceIDField = value
            End Set
        End Property
        
        Public Property CallLoggingServiceName() As String
            Get
                Return Me.callLoggingServiceNameField
            End Get
            Set
                Me.callLoggingServiceNameField = value
            End Set
        End Property
        
        Public Property CallLoggingSupportCategoryName() As String
            Get
                Return Me.callLoggingSupportCategoryNameField
            End Get
            Set
                Me.callLoggingSupportCategoryNameField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning False is the only way to mark a category inactive. A record built in code
        ''' starts out False as well.
        ''' </summary>
        Public Property Active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class CallLoggingServiceProperties
        
        ''' <summary>
        ''' Call-logging service record. Active is a Boolean, so it reads as False when the element
        ''' is absent.
        ''' </summary>
        Private callLoggingServiceIDField As String
        
        ''' <summary>
        ''' A short code next to the ID and name. Nothing here makes it unique.
        ''' </summary>
        Private callLoggingServiceCodeField As String
        
        Private callLoggingServiceNameField As String
        
        ''' <summary>
        ''' A Boolean, like the flag on the support-category record. A filter for active services
        ''' reads it directly, with no text comparison.
        ''' </summary>
        Private activeField As Boolean
        
        Private lastUpdatedOnField As String
        
        Public Property CallLoggingServiceID() As String
            Get
                Return Me.callLoggingServiceIDField
            End Get
            Set
                Me.callLoggingServiceIDField = value
            End Set
        End Property
        
        Public Property CallLoggingServiceCode() As String
            Get
                Return Me.callLoggingServiceCodeField
            End Get
            Set
                Me.callLoggingServiceCodeField = value
            End Set
        End Property
        
        Public Property CallLoggingServiceName() As String
            Get
                Return Me.callLoggingServiceNameField
            End Get
            Set
                Me.callLoggingServiceNameField = value
            End Set
        End Property
        
        Public Property Active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                Me.activeField = value
            End Set
        End Property
        
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SeverityProperties
        
        ''' <summary>
        ''' Severity lookup with no Active flag or timestamp. SeverityCode is text, so any ranking
        ''' of severities must parse it rather than rely on string order.
        ''' </summary>
        Private severityIDField As String
        
        ''' <summary>
        ''' A text code. "10" and "9" compare as text with 10 first, so parse the code to rank by
        ''' number.
        ''' </summary>
        Private severityCodeField As String
        
        Private severityDefinitionField As String
        
        Private severityDetailsField As String
        
        ''' <summary>
        ''' The ID, not the code, is the key. Nothing here stops two severities from carrying the
        ''' same code.
        ''' </summary>
        Public Property SeverityID() As String
            Get
                Return Me.severityIDField
            End Get
            Set
                Me.severityIDField = value
            End Set
        End Property
        
        Public Property SeverityCode() As String
            Get
                Return Me.severityCodeField
            End Get
            Set
                Me.severityCodeField = value
            End Set
        End Property
        
        Public Property SeverityDefinition() As String
            Get
                Return Me.severityDefinitionField
            End Get
            Set
                Me.severityDefinitionField = value
            End Set
        End Property
        
        Public Property SeverityDetails() As String
            Get
                Return Me.severityDetailsField
            End Get
            Set
                Me.severityDetailsField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PriorityProperties
        
        ''' <summary>
        ''' Priority lookup with the same shape as SeverityProperties. PriorityCode is text, so
        ''' ordering by string puts "10" before "2".
        ''' </summary>
        Private priorityIDField As String
        
        ''' <summary>
        ''' To rank priorities, run Integer.TryParse on each code. A code that does not parse, such
        ''' as "P1", returns False and needs its own rule.
        ''' </summary>
        Private priorityCodeField As String
        
        Private priorityDefinitionField As String
        
        Private priorityDetailsField As String
        
        ''' <summary>
        ''' Same shape as SeverityProperties but a separate type, so a value of one cannot be
        ''' assigned to the other without copying each property.
        ''' </summary>
        Public Property PriorityID() As String
            Get
                Return Me.priorityIDField
            End Get
            Set
                Me.priorityIDField = value
            End Set
        End Property
        
        Public Property PriorityCode() As String
            Get
                Return Me.priorityCodeField
            End Get
            Set
                Me.priorityCodeField = value
            End Set
        End Property
        
        Public Property PriorityDefinition() As String
            Get
                Return Me.priorityDefinitionField
            End Get
            Set
                Me.priorityDefinitionField = value
            End Set
        End Property
        
        Public Property PriorityDetails() As String
            Get
                Return Me.priorityDetailsField
            End Get
            Set
                ' Like every setter here, this stores the string reference as given. Strings
                ' cannot change in place, so later changes the caller makes to its own variable do
                ' not reach the stored value.
                Me.priorityDetailsField = value
            End Set
        End Property
    End Class
    
End Namespace
