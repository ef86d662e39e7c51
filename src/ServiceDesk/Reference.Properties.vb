' Defines plain data classes for one SOAP-style XML exchange: nations, mail and SMS requests, IP
' addresses, escalations, incident, ticket and hotel call-log summaries, user types, services,
' support categories, attachments, responses and locks. Every class is only private backing fields
' behind public read-write properties, with no logic, validation or links between instances.
' XmlSerializer maps each public property to an element in the namespace given by the class's
' XmlType attribute. Nearly all values, including identifiers, codes and timestamps, travel as raw
' text, so parsing, formatting and consistency checks are left to callers. Objects can be created
' empty and filled in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class NationProperties
        
        ''' <summary>
        ''' Backing fields start as Nothing. XmlSerializer leaves a Nothing string out of the XML
        ''' instead of writing an empty element, so a property never set here is absent on the wire.
        ''' </summary>
        Private nationIDField As String
        
        Private nameField As String
        
        ''' <summary>
        ''' Active is a String in this class, not a Boolean as in ServiceProperties and
        ''' SupportCategoryProperties. Whatever text arrives is kept as it is, and callers must
        ''' interpret it themselves.
        ''' </summary>
        Private activeField As String
        
        ''' <summary>
        ''' LastUpdatedOn is stored as text with no date parsing or culture handling here. Comparing
        ''' two values as strings follows character order, not time order, unless the text format
        ''' happens to sort chronologically.
        ''' </summary>
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property NationID() As String
            Get
                ' Returns the stored reference as it is. Nothing is defaulted, so a property that
                ' was never set reads back as Nothing, not as an empty string.
                Return Me.nationIDField
            End Get
            Set
                ' Accepts any value, including Nothing or an empty string, with no trimming or
                ' length check. Any validation has to happen before assignment.
                Me.nationIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Name() As String
            Get
                ' A missing element during deserialization leaves this as Nothing, while an empty
                ' element produces an empty string. Code that reads Name should handle both cases.
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Active() As String
            Get
                ' Returns whatever text was received. For example, an empty Active element yields
                ' an empty string and a missing one yields Nothing, so a check such as "is active"
                ' must cover both as well as the expected values.
                Return Me.activeField
            End Get
            Set
                ' Because the field is public through this property and the class has the
                ' Serializable attribute, binary serialization stores the private field name.
                ' Renaming the field changes that stored form even though the XML element name
                ' stays the same.
                Me.activeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                ' Keeps the caller's text exactly. The class does not stamp the current time, so
                ' LastUpdatedOn changes only when a caller sets it.
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class MailProperties
        
        ''' <summary>
        ''' Each mail field is a single string. The class neither splits nor checks recipient lists,
        ''' so the way several addresses are combined in one value is decided entirely outside this
        ''' class.
        ''' </summary>
        Private mailToField As String
        
        ''' <summary>
        ''' If MailCC is left as Nothing, the CC element is dropped from the XML, so the receiver
        ''' sees no element at all rather than an empty one.
        ''' </summary>
        Private mailCCField As String
        
        ''' <summary>
        ''' Subject is carried without encoding or length limits. XmlSerializer escapes characters
        ''' such as &lt; and &amp; when writing, so they arrive as literal text.
        ''' </summary>
        Private subjectField As String
        
        ''' <summary>
        ''' Body is plain text here. Any markup placed in it is escaped by XmlSerializer and travels
        ''' as character data, not as nested XML elements.
        ''' </summary>
        Private bodyField As String
        
        ''' <summary>
        ''' Attachments holds one string, not a collection. Any list of several attachments has to
        ''' be encoded into that single value by the caller, and the class puts no limit on its
        ''' length.
        ''' </summary>
        Private attachmentsField As String
        
        '''<remarks/>
        Public Property MailTo() As String
            Get
                ' Because XmlSerializer uses the property name as the element name, renaming
                ' MailTo would change the wire element and break the exchange with the other side.
                Return Me.mailToField
            End Get
            Set
                Me.mailToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property MailCC() As String
            Get
                Return Me.mailCCField
            End Get
            Set
                Me.mailCCField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Body() As String
            Get
                Return Me.bodyField
            End Get
            Set
                ' Stores the body reference as it is. Very large bodies are held in memory as one
                ' string and serialized in full.
                Me.bodyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Attachments() As String
            Get
                Return Me.attachmentsField
            End Get
            Set
                ' No parsing happens on assignment, so a badly formed attachment value is only
                ' detected, if at all, by whatever later reads it.
                Me.attachmentsField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SMSProperties
        
        ''' <summary>
        ''' MobileNumbers is a single string, so several numbers must share it in a form the caller
        ''' chooses. No digit, prefix or length check is done here.
        ''' </summary>
        Private mobileNumbersField As String
        
        ''' <summary>
        ''' Msg is passed through unchanged, with no truncation. Any length limit on the messaging
        ''' side is not enforced by this class.
        ''' </summary>
        Private msgField As String
        
        '''<remarks/>
        Public Property MobileNumbers() As String
            Get
                Return Me.mobileNumbersField
            End Get
            Set
                ' The setter accepts an empty string. An empty value is serialized as an empty
                ' element, while Nothing is omitted entirely, so the two reach the receiver
                ' differently.
                Me.mobileNumbersField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Msg() As String
            Get
                Return Me.msgField
            End Get
            Set
                ' Text with line breaks or non-ASCII characters is stored as it is. XmlSerializer
                ' writes it as character data in the document's encoding.
                Me.msgField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class IPAddressProperties
        
        ''' <summary>
        ''' ID is text, so comparing keys directly uses string rules. For example, "10" is less than
        ''' "9" under ordinal comparison, and numeric order requires parsing first.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' IPAddress is kept exactly as supplied and is not parsed into System.Net.IPAddress. IPv4,
        ''' IPv6 and malformed text are all accepted alike.
        ''' </summary>
        Private iPAddressField As String
        
        ''' <summary>
        ''' Location is free text with no fixed format and no link to any other field in this class.
        ''' </summary>
        Private locationField As String
        
        ''' <summary>
        ''' Like NationProperties.Active, this flag is a String, so the two classes need the same
        ''' text-based interpretation by callers.
        ''' </summary>
        Private activeField As String
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IPAddress() As String
            Get
                ' Returns the raw text. Surrounding spaces or leading zeros, such as "010" in an
                ' octet, are preserved and not normalized.
                Return Me.iPAddressField
            End Get
            Set
                ' Any string is accepted. Code that uses this value for access decisions must
                ' parse and check it itself, because the class does not.
                Me.iPAddressField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Location() As String
            Get
                Return Me.locationField
            End Get
            Set
                Me.locationField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Active() As String
            Get
                Return Me.activeField
            End Get
            Set
                ' Stores the flag text without conversion. Assigning "True", "1" or "Y" all
                ' succeed, and nothing here maps them to one meaning.
                Me.activeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                ' The timestamp is not updated automatically when other properties change. Callers
                ' set it explicitly.
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class EscalationProperties
        
        ''' <summary>
        ''' All six escalation fields are independent strings. Setting EscalatedToUserID does not
        ''' update EscalatedTo, and the two can disagree if a caller changes only one.
        ''' </summary>
        Private escalationIDField As String
        
        ''' <summary>
        ''' PrimaryID is opaque text. This class neither resolves it nor checks that it refers to an
        ''' existing record.
        ''' </summary>
        Private primaryIDField As String
        
        ''' <summary>
        ''' EscalatedByUserID and EscalatedToUserID may hold the same value. Nothing here rejects an
        ''' escalation from a user to that same user.
        ''' </summary>
        Private escalatedByUserIDField As String
        
        Private escalatedToUserIDField As String
        
        ''' <summary>
        ''' EscalatedTo sits beside EscalatedToUserID as a second representation. Keeping the pair
        ''' consistent is the caller's responsibility.
        ''' </summary>
        Private escalatedToField As String
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property EscalationID() As String
            Get
                Return Me.escalationIDField
            End Get
            Set
                ' The ID is taken as it is. An empty string is a legal value here and is written
                ' as an empty element, unlike Nothing, which is left out.
                Me.escalationIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PrimaryID() As String
            Get
                Return Me.primaryIDField
            End Get
            Set
                Me.primaryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EscalatedByUserID() As String
            Get
                Return Me.escalatedByUserIDField
            End Get
            Set
                Me.escalatedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EscalatedToUserID() As String
            Get
                Return Me.escalatedToUserIDField
            End Get
            Set
                ' No lookup takes place on assignment, so an identifier for an unknown user is
                ' stored without error.
                Me.escalatedToUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EscalatedTo() As String
            Get
                Return Me.escalatedToField
            End Get
            Set
                Me.escalatedToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class IncidentReportSummaryProperties
        
        ''' <summary>
        ''' The summary is flat. Each related entity appears as an ID field and a readable name
        ''' field side by side, so one object carries display text without further lookups, but the
        ''' class keeps none of these pairs in step.
        ''' </summary>
        Private incidentIDField As String
        
        ''' <summary>
        ''' TicketID is held alongside IncidentID. Neither value is checked against the other or
        ''' against any stored record.
        ''' </summary>
        Private ticketIDField As String
        
        Private clientIDField As String
        
        ''' <summary>
        ''' ClientName is a copy of display text. If it is changed without ClientID, or the reverse,
        ''' the summary becomes inconsistent without any error.
        ''' </summary>
        Private clientNameField As String
        
        Private serviceIDField As String
        
        Private serviceNameField As String
        
        Private supportCategoryIDField As String
        
        Private supportCategoryNameField As String
        
        ''' <summary>
        ''' Severity is spread over three strings: an ID, a code and a description. Setting one
        ''' leaves the other two unchanged, so callers that change severity should update all three.
        ''' </summary>
        Private severityIDField As String
        
        Private severityCodeField As String
        
        Private severityDescriptionField As String
        
        ''' <summary>
        ''' Priority follows the same three-part ID, code and description layout as severity, with
        ''' the same need to update the parts together.
        ''' </summary>
        Private priorityIDField As String
        
        Private priorityCodeField As String
        
        Private priorityDescriptionField As String
        
        ''' <summary>
        ''' Subject and Message are stored unescaped in memory. Escaping happens only when
        ''' XmlSerializer writes the XML.
        ''' </summary>
        Private subjectField As String
        
        Private messageField As String
        
        ''' <summary>
        ''' Impact is free text. No scale or allowed set of values is defined in this class.
        ''' </summary>
        Private impactField As String
        
        ''' <summary>
        ''' CreatedOn and UpdatedOn are text timestamps. Whether UpdatedOn is later than CreatedOn
        ''' is never checked here.
        ''' </summary>
        Private createdOnField As String
        
        Private createdByUserIDField As String
        
        Private createdByUserNameField As String
        
        ''' <summary>
        ''' The escalated-to, filled-by, last-responded-by and closed-by pairs each leave both parts
        ''' as Nothing until set. An incident that is not yet closed can therefore serialize with no
        ''' closed-by elements at all.
        ''' </summary>
        Private escalatedToUserIDField As String
        
        Private escalatedToUserNameField As String
        
        Private filledByUserIDField As String
        
        Private filledByUserNameField As String
        
        Private lastRespondedByUserIDField As String
        
        Private lastRespondedByUserNameField As String
        
        Private closedByUserIDField As String
        
        Private closedByUserNameField As String
        
        Private updatedOnField As String
        
        ''' <summary>
        ''' GroupNameCollection is a single String despite its name, not a collection type. Multiple
        ''' group names arrive packed inside one value and are not split here.
        ''' </summary>
        Private groupNameCollectionField As String
        
        ''' <summary>
        ''' TicketCreatedBy is separate from CreatedByUserID and CreatedByUserName. The class does
        ''' not relate the ticket's creator to the incident's creator.
        ''' </summary>
        Private ticketCreatedByField As String
        
        '''<remarks/>
        Public Property IncidentID() As String
            Get
                ' Getters do no work beyond returning the field. Reading a property repeatedly is
                ' cheap and has no side effects.
                Return Me.incidentIDField
            End Get
            Set
                Me.incidentIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TicketID() As String
            Get
                Return Me.ticketIDField
            End Get
            Set
                Me.ticketIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceName() As String
            Get
                Return Me.serviceNameField
            End Get
            Set
                Me.serviceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportCategoryID() As String
            Get
                Return Me.supportCategoryIDField
            End Get
            Set
                Me.supportCategoryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportCategoryName() As String
            Get
                Return Me.supportCategoryNameField
            End Get
            Set
                Me.supportCategoryNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SeverityID() As String
            Get
                Return Me.severityIDField
            End Get
            Set
                ' Assigning a new SeverityID does not clear SeverityCode or SeverityDescription,
                ' so stale text from an earlier value remains until it is overwritten.
                Me.severityIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SeverityCode() As String
            Get
                Return Me.severityCodeField
            End Get
            Set
                Me.severityCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SeverityDescription() As String
            Get
                Return Me.severityDescriptionField
            End Get
            Set
                Me.severityDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriorityID() As String
            Get
                Return Me.priorityIDField
            End Get
            Set
                Me.priorityIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriorityCode() As String
            Get
                Return Me.priorityCodeField
            End Get
            Set
                Me.priorityCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property PriorityDescription() As String
            Get
                Return Me.priorityDescriptionField
            End Get
            Set
                Me.priorityDescriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Impact() As String
            Get
                Return Me.impactField
            End Get
            Set
                Me.impactField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedOn() As String
            Get
                Return Me.createdOnField
            End Get
            Set
                ' CreatedOn can be overwritten at any time. Nothing here makes it write-once.
                Me.createdOnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedByUserID() As String
            Get
                Return Me.createdByUserIDField
            End Get
            Set
                Me.createdByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedByUserName() As String
            Get
                Return Me.createdByUserNameField
            End Get
            Set
                Me.createdByUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EscalatedToUserID() As String
            Get
                Return Me.escalatedToUserIDField
            End Get
            Set
                Me.escalatedToUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EscalatedToUserName() As String
            Get
                Return Me.escalatedToUserNameField
            End Get
            Set
                Me.escalatedToUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FilledByUserID() As String
            Get
                Return Me.filledByUserIDField
            End Get
            Set
                Me.filledByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FilledByUserName() As String
            Get
                Return Me.filledByUserNameField
            End Get
            Set
                Me.filledByUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastRespondedByUserID() As String
            Get
                Return Me.lastRespondedByUserIDField
            End Get
            Set
                Me.lastRespondedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastRespondedByUserName() As String
            Get
                Return Me.lastRespondedByUserNameField
            End Get
            Set
                Me.lastRespondedByUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClosedByUserID() As String
            Get
                Return Me.closedByUserIDField
            End Get
            Set
                ' Setting ClosedByUserID does not mark anything as closed. This summary type has
                ' no separate closed flag, so closure can be inferred only from these fields.
                Me.closedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClosedByUserName() As String
            Get
                Return Me.closedByUserNameField
            End Get
            Set
                Me.closedByUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpdatedOn() As String
            Get
                Return Me.updatedOnField
            End Get
            Set
                Me.updatedOnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GroupNameCollection() As String
            Get
                Return Me.groupNameCollectionField
            End Get
            Set
                ' The packed group text is stored as it is, so any separator inside it passes
                ' through unchanged in both directions.
                Me.groupNameCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TicketCreatedBy() As String
            Get
                Return Me.ticketCreatedByField
            End Get
            Set
                Me.ticketCreatedByField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class HotelCallLogSummaryProperties
        
        ''' <summary>
        ''' All 32 fields are strings. Dates, times, durations, signal levels and versions are
        ''' carried as text and are never parsed or range-checked in this class.
        ''' </summary>
        Private hotelCallLogIDField As String
        
        Private createdByUserIDField As String
        
        Private createdByUserNameField As String
        
        Private createdOnField As String
        
        ''' <summary>
        ''' The client, service and support category each appear as an ID and name pair here too,
        ''' with no consistency check between the two halves.
        ''' </summary>
        Private clientIDField As String
        
        Private clientNameField As String
        
        Private groupNameCollectionField As String
        
        Private serviceIDField As String
        
        Private serviceNameField As String
        
        Private supportCategoryIDField As String
        
        Private supportCategoryNameField As String
        
        ''' <summary>
        ''' CallFrom is free text with no format enforced, so it may hold a name, a number or
        ''' anything else the caller supplies.
        ''' </summary>
        Private callFromField As String
        
        Private attendedByUserIDField As String
        
        Private attendedByUserNameField As String
        
        ''' <summary>
        ''' RoomNo is text, so values keep leading zeros. For example, "0101" stays "0101", whereas
        ''' storing it as an integer would give 101.
        ''' </summary>
        Private roomNoField As String
        
        Private guestNameField As String
        
        ''' <summary>
        ''' Status is a plain string with no enumeration behind it. The allowed values are defined
        ''' outside this class.
        ''' </summary>
        Private statusField As String
        
        Private modeOfCallField As String
        
        ''' <summary>
        ''' DateOfCall and TimeOfCall are separate strings. Combining them into one moment requires
        ''' parsing by the caller, and neither is checked against CreatedOn.
        ''' </summary>
        Private dateOfCallField As String
        
        Private timeOfCallField As String
        
        ''' <summary>
        ''' TimeTaken is text with no unit fixed here. Arithmetic on it needs parsing, and its
        ''' meaning depends on how it was written.
        ''' </summary>
        Private timeTakenField As String
        
        ''' <summary>
        ''' DeviceTypeID and DeviceType form another ID and name pair. Model and OperatingSystem are
        ''' independent free text.
        ''' </summary>
        Private deviceTypeIDField As String
        
        Private deviceTypeField As String
        
        Private modelField As String
        
        Private operatingSystemField As String
        
        ''' <summary>
        ''' BrowserID and BrowserName pair up like the other identifiers. Version follows as
        ''' separate text.
        ''' </summary>
        Private browserIDField As String
        
        Private browserNameField As String
        
        Private versionField As String
        
        ''' <summary>
        ''' SignalStrength is text, so numeric comparison needs parsing first. For example, "-70"
        ''' and "-9" compare by characters, not by value.
        ''' </summary>
        Private signalStrengthField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Description and WorkDone are separate free-text fields with no length limit in this
        ''' class.
        ''' </summary>
        Private workDoneField As String
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property HotelCallLogID() As String
            Get
                Return Me.hotelCallLogIDField
            End Get
            Set
                ' A new call log can have this left as Nothing, in which case the element is
                ' omitted on serialization.
                Me.hotelCallLogIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedByUserID() As String
            Get
                Return Me.createdByUserIDField
            End Get
            Set
                Me.createdByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedByUserName() As String
            Get
                Return Me.createdByUserNameField
            End Get
            Set
                Me.createdByUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedOn() As String
            Get
                Return Me.createdOnField
            End Get
            Set
                Me.createdOnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GroupNameCollection() As String
            Get
                Return Me.groupNameCollectionField
            End Get
            Set
                Me.groupNameCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceName() As String
            Get
                Return Me.serviceNameField
            End Get
            Set
                Me.serviceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportCategoryID() As String
            Get
                Return Me.supportCategoryIDField
            End Get
            Set
                Me.supportCategoryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportCategoryName() As String
            Get
                Return Me.supportCategoryNameField
            End Get
            Set
                Me.supportCategoryNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CallFrom() As String
            Get
                Return Me.callFromField
            End Get
            Set
                Me.callFromField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AttendedByUserID() As String
            Get
                Return Me.attendedByUserIDField
            End Get
            Set
                Me.attendedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AttendedByUserName() As String
            Get
                Return Me.attendedByUserNameField
            End Get
            Set
                Me.attendedByUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RoomNo() As String
            Get
                Return Me.roomNoField
            End Get
            Set
                ' The setter keeps the exact text, so "101" and "0101" count as different values
                ' to any string comparison.
                Me.roomNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GuestName() As String
            Get
                Return Me.guestNameField
            End Get
            Set
                Me.guestNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ModeOfCall() As String
            Get
                Return Me.modeOfCallField
            End Get
            Set
                Me.modeOfCallField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DateOfCall() As String
            Get
                Return Me.dateOfCallField
            End Get
            Set
                ' Any text is accepted for the date. An unparsable value is only caught by code
                ' that later converts it.
                Me.dateOfCallField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TimeOfCall() As String
            Get
                Return Me.timeOfCallField
            End Get
            Set
                Me.timeOfCallField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TimeTaken() As String
            Get
                Return Me.timeTakenField
            End Get
            Set
                Me.timeTakenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeviceTypeID() As String
            Get
                Return Me.deviceTypeIDField
            End Get
            Set
                Me.deviceTypeIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DeviceType() As String
            Get
                Return Me.deviceTypeField
            End Get
            Set
                Me.deviceTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Model() As String
            Get
                Return Me.modelField
            End Get
            Set
                Me.modelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OperatingSystem() As String
            Get
                Return Me.operatingSystemField
            End Get
            Set
                Me.operatingSystemField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BrowserID() As String
            Get
                Return Me.browserIDField
            End Get
            Set
                Me.browserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BrowserName() As String
            Get
                Return Me.browserNameField
            End Get
            Set
                Me.browserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Version() As String
            Get
                Return Me.versionField
            End Get
            Set
                ' Version is text, so ordering versions as strings can mislead. For example,
                ' "10.0" sorts before "9.0" by character order.
                Me.versionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SignalStrength() As String
            Get
                Return Me.signalStrengthField
            End Get
            Set
                Me.signalStrengthField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WorkDone() As String
            Get
                Return Me.workDoneField
            End Get
            Set
                ' WorkDone is replaced as a whole on each assignment. Nothing appends to earlier
                ' text.
                Me.workDoneField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class UserTypeProperties
        
        ''' <summary>
        ''' Three fields are strings and one is a Boolean. Unlike the strings, the Boolean always
        ''' has a value and cannot be absent.
        ''' </summary>
        Private userAbbrField As String
        
        Private userTypeField As String
        
        ''' <summary>
        ''' Level is a String, so ordering levels as text can differ from numeric order. For
        ''' example, "10" sorts before "2" unless callers parse it first.
        ''' </summary>
        Private levelField As String
        
        ''' <summary>
        ''' supportUserField is a value type that defaults to False. XmlSerializer always writes it,
        ''' so a fresh object serializes SupportUser as false, and a missing element on read also
        ''' gives False, so "absent" and "false" cannot be told apart.
        ''' </summary>
        Private supportUserField As Boolean
        
        '''<remarks/>
        Public Property UserAbbr() As String
            Get
                ' UserAbbr is returned as stored. The class does not enforce any case or length
                ' for the abbreviation.
                Return Me.userAbbrField
            End Get
            Set
                Me.userAbbrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UserType() As String
            Get
                Return Me.userTypeField
            End Get
            Set
                Me.userTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Level() As String
            Get
                Return Me.levelField
            End Get
            Set
                Me.levelField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportUser() As Boolean
            Get
                ' Always returns a definite True or False, never Nothing, unlike the string
                ' properties in this class.
                Return Me.supportUserField
            End Get
            Set
                ' Assigning False is indistinguishable from never assigning, because False is also
                ' the field's default.
                Me.supportUserField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TicketSummaryProperties
        
        ''' <summary>
        ''' Where the incident summary uses ...UserName properties, the user names here are
        ''' CreatedBy, LastRespondedBy, EscalatedTo, LastViewedBy and ClosedBy. Code that maps
        ''' between the two summary types has to pair these by hand.
        ''' </summary>
        Private ticketIDField As String
        
        Private clientIDField As String
        
        Private clientNameField As String
        
        Private serviceIDField As String
        
        Private serviceNameField As String
        
        Private supportCategoryIDField As String
        
        Private supportCategoryNameField As String
        
        ''' <summary>
        ''' Subject and Message are plain strings. Line breaks and special characters survive
        ''' serialization because XmlSerializer escapes them on write.
        ''' </summary>
        Private subjectField As String
        
        Private messageField As String
        
        Private createdByUserIDField As String
        
        Private createdByField As String
        
        ''' <summary>
        ''' CreatedOn and UpdatedOn are text. The class does not compare them or set either one
        ''' automatically.
        ''' </summary>
        Private createdOnField As String
        
        Private lastRespondedByUserIDField As String
        
        Private lastRespondedByField As String
        
        Private updatedOnField As String
        
        Private escalatedToUserIDField As String
        
        Private escalatedToField As String
        
        ''' <summary>
        ''' LastViewedByUserID and LastViewedBy record viewing separately from responding. Changing
        ''' one pair does not affect the other.
        ''' </summary>
        Private lastViewedByUserIDField As String
        
        Private lastViewedByField As String
        
        ''' <summary>
        ''' ClosedStatus is text, not a Boolean. The values that mean open or closed are not defined
        ''' in this class, so callers must agree on them.
        ''' </summary>
        Private closedStatusField As String
        
        ''' <summary>
        ''' ClosedByUserID can be set while ClosedStatus is left unchanged, or the reverse. This
        ''' class does not tie the two together.
        ''' </summary>
        Private closedByUserIDField As String
        
        Private closedByField As String
        
        Private groupNameCollectionField As String
        
        ''' <summary>
        ''' ReportedAsIncidentStatus is also text with no fixed set of values. Nothing here links it
        ''' to an IncidentReportSummaryProperties object.
        ''' </summary>
        Private reportedAsIncidentStatusField As String
        
        '''<remarks/>
        Public Property TicketID() As String
            Get
                ' Returns the ticket key as text. An unset key comes back as Nothing, so callers
                ' indexing by TicketID must guard against it.
                Return Me.ticketIDField
            End Get
            Set
                Me.ticketIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientID() As String
            Get
                Return Me.clientIDField
            End Get
            Set
                Me.clientIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClientName() As String
            Get
                Return Me.clientNameField
            End Get
            Set
                Me.clientNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceName() As String
            Get
                Return Me.serviceNameField
            End Get
            Set
                Me.serviceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportCategoryID() As String
            Get
                Return Me.supportCategoryIDField
            End Get
            Set
                Me.supportCategoryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportCategoryName() As String
            Get
                Return Me.supportCategoryNameField
            End Get
            Set
                Me.supportCategoryNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Subject() As String
            Get
                Return Me.subjectField
            End Get
            Set
                Me.subjectField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedByUserID() As String
            Get
                Return Me.createdByUserIDField
            End Get
            Set
                Me.createdByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedBy() As String
            Get
                Return Me.createdByField
            End Get
            Set
                Me.createdByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CreatedOn() As String
            Get
                Return Me.createdOnField
            End Get
            Set
                Me.createdOnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastRespondedByUserID() As String
            Get
                Return Me.lastRespondedByUserIDField
            End Get
            Set
                Me.lastRespondedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastRespondedBy() As String
            Get
                Return Me.lastRespondedByField
            End Get
            Set
                Me.lastRespondedByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property UpdatedOn() As String
            Get
                Return Me.updatedOnField
            End Get
            Set
                Me.updatedOnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EscalatedToUserID() As String
            Get
                Return Me.escalatedToUserIDField
            End Get
            Set
                Me.escalatedToUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property EscalatedTo() As String
            Get
                Return Me.escalatedToField
            End Get
            Set
                Me.escalatedToField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastViewedByUserID() As String
            Get
                Return Me.lastViewedByUserIDField
            End Get
            Set
                ' Stores the viewer ID without checking that it matches LastViewedBy, so the pair
                ' is only as consistent as the caller keeps it.
                Me.lastViewedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastViewedBy() As String
            Get
                Return Me.lastViewedByField
            End Get
            Set
                Me.lastViewedByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClosedStatus() As String
            Get
                Return Me.closedStatusField
            End Get
            Set
                ' No conversion is applied, so "closed", "Closed" and "CLOSED" remain distinct
                ' strings to ordinal comparison.
                Me.closedStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClosedByUserID() As String
            Get
                Return Me.closedByUserIDField
            End Get
            Set
                Me.closedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ClosedBy() As String
            Get
                Return Me.closedByField
            End Get
            Set
                Me.closedByField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GroupNameCollection() As String
            Get
                Return Me.groupNameCollectionField
            End Get
            Set
                ' The same packed single-string form as in the other summaries. Splitting it is
                ' left to whoever reads it.
                Me.groupNameCollectionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ReportedAsIncidentStatus() As String
            Get
                Return Me.reportedAsIncidentStatusField
            End Get
            Set
                Me.reportedAsIncidentStatusField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class SupportCategoryProperties
        
        ''' <summary>
        ''' Each support category carries its owning service as a ServiceID and ServiceName pair.
        ''' The name is a copied value, not a reference to a ServiceProperties object.
        ''' </summary>
        Private supportCategoryIDField As String
        
        Private serviceIDField As String
        
        Private serviceNameField As String
        
        Private supportCategoryNameField As String
        
        ''' <summary>
        ''' activeField is a Boolean defaulting to False. A newly created category therefore reads
        ''' and serializes as inactive until Active is set to True.
        ''' </summary>
        Private activeField As Boolean
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property SupportCategoryID() As String
            Get
                ' The category ID is text and is not parsed. Two IDs that differ only in leading
                ' zeros or spaces count as different values.
                Return Me.supportCategoryIDField
            End Get
            Set
                Me.supportCategoryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceName() As String
            Get
                Return Me.serviceNameField
            End Get
            Set
                Me.serviceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SupportCategoryName() As String
            Get
                Return Me.supportCategoryNameField
            End Get
            Set
                Me.supportCategoryNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Active() As Boolean
            Get
                ' Never Nothing, so no null check is needed here, unlike Active in
                ' NationProperties and IPAddressProperties.
                Return Me.activeField
            End Get
            Set
                ' No other field changes on assignment. Deactivating a category does not touch
                ' LastUpdatedOn.
                Me.activeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ServiceProperties
        
        ''' <summary>
        ''' ServiceID, ServiceCode and ServiceName are three separate strings. The class does not
        ''' derive any one of them from another.
        ''' </summary>
        Private serviceIDField As String
        
        ''' <summary>
        ''' ServiceCode is held apart from ServiceID. Uniqueness of either one is not enforced here.
        ''' </summary>
        Private serviceCodeField As String
        
        Private serviceNameField As String
        
        ''' <summary>
        ''' Active behaves like SupportCategoryProperties.Active: a Boolean that defaults to False
        ''' and is always present in the serialized XML.
        ''' </summary>
        Private activeField As Boolean
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property ServiceID() As String
            Get
                Return Me.serviceIDField
            End Get
            Set
                Me.serviceIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceCode() As String
            Get
                Return Me.serviceCodeField
            End Get
            Set
                Me.serviceCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ServiceName() As String
            Get
                Return Me.serviceNameField
            End Get
            Set
                Me.serviceNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Active() As Boolean
            Get
                Return Me.activeField
            End Get
            Set
                ' Setting Active here has no effect on any SupportCategoryProperties that carries
                ' the same ServiceID.
                Me.activeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ResponseAttachmentProperties
        
        ''' <summary>
        ''' Each response attachment record has its own ID, the owning response's ID, the attachment
        ''' value and a timestamp, all as text.
        ''' </summary>
        Private responseAttachmentIDField As String
        
        ''' <summary>
        ''' TicketOrCallLogResponseID is one field for a response on either a ticket or a call log.
        ''' This class has no field saying which kind is meant, so that must be known from context.
        ''' </summary>
        Private ticketOrCallLogResponseIDField As String
        
        ''' <summary>
        ''' Attachment is a single string. This class does not determine whether it holds a name, a
        ''' path or encoded content, and it applies no encoding of its own.
        ''' </summary>
        Private attachmentField As String
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property ResponseAttachmentID() As String
            Get
                Return Me.responseAttachmentIDField
            End Get
            Set
                Me.responseAttachmentIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TicketOrCallLogResponseID() As String
            Get
                ' Returns the owner ID as text without resolving it, so a dangling reference is
                ' returned as readily as a valid one.
                Return Me.ticketOrCallLogResponseIDField
            End Get
            Set
                Me.ticketOrCallLogResponseIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Attachment() As String
            Get
                Return Me.attachmentField
            End Get
            Set
                Me.attachmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class AttachmentProperties
        
        ''' <summary>
        ''' Unlike ResponseAttachmentProperties, this record refers to the ticket or call log itself
        ''' rather than to one of its responses.
        ''' </summary>
        Private attachmentIDField As String
        
        ''' <summary>
        ''' The single TicketOrCallLogID field serves both owner kinds, and nothing here records
        ''' which one a given value refers to.
        ''' </summary>
        Private ticketOrCallLogIDField As String
        
        Private attachmentField As String
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property AttachmentID() As String
            Get
                Return Me.attachmentIDField
            End Get
            Set
                Me.attachmentIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TicketOrCallLogID() As String
            Get
                Return Me.ticketOrCallLogIDField
            End Get
            Set
                Me.ticketOrCallLogIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Attachment() As String
            Get
                Return Me.attachmentField
            End Get
            Set
                ' Overwrites the stored attachment value entirely. This class keeps no earlier
                ' value.
                Me.attachmentField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class ResponseProperties
        
        ''' <summary>
        ''' A response stores the responder as an ID and name pair next to the message. Like the
        ''' other pairs, the two are not kept in step.
        ''' </summary>
        Private responseIDField As String
        
        ''' <summary>
        ''' The shared owner key means a response object alone cannot tell whether it belongs to a
        ''' ticket or to a call log.
        ''' </summary>
        Private ticketOrCallLogIDField As String
        
        Private respondedByUserIDField As String
        
        Private respondedByUserNameField As String
        
        ''' <summary>
        ''' Message is stored and returned unchanged. Escaping for XML happens only at
        ''' serialization.
        ''' </summary>
        Private messageField As String
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property ResponseID() As String
            Get
                Return Me.responseIDField
            End Get
            Set
                Me.responseIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TicketOrCallLogID() As String
            Get
                Return Me.ticketOrCallLogIDField
            End Get
            Set
                Me.ticketOrCallLogIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RespondedByUserID() As String
            Get
                Return Me.respondedByUserIDField
            End Get
            Set
                ' Changing RespondedByUserID leaves RespondedByUserName as it was, so callers
                ' should update both together.
                Me.respondedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RespondedByUserName() As String
            Get
                Return Me.respondedByUserNameField
            End Get
            Set
                Me.respondedByUserNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.3082"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class LockProperties
        
        ''' <summary>
        ''' This class only carries lock data. Creating or holding an instance acquires nothing and
        ''' prevents no one from editing, because no locking behavior exists here.
        ''' </summary>
        Private lockIDField As String
        
        ''' <summary>
        ''' TicketOrCallLogID names what is locked. It uses the same shared key as the attachment
        ''' and response records, with no field saying which kind of owner it is.
        ''' </summary>
        Private ticketOrCallLogIDField As String
        
        ''' <summary>
        ''' LockedByUserID is text. Comparing it with the current user's ID uses string rules, so
        ''' both sides need the same format.
        ''' </summary>
        Private lockedByUserIDField As String
        
        Private lastUpdatedOnField As String
        
        '''<remarks/>
        Public Property LockID() As String
            Get
                ' LockID is returned as stored, and an unset lock ID reads as Nothing.
                Return Me.lockIDField
            End Get
            Set
                Me.lockIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TicketOrCallLogID() As String
            Get
                Return Me.ticketOrCallLogIDField
            End Get
            Set
                Me.ticketOrCallLogIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LockedByUserID() As String
            Get
                Return Me.lockedByUserIDField
            End Get
            Set
                ' Assigning a different user here only changes this object. Any effect on a real
                ' lock depends on what is done with the object afterwards.
                Me.lockedByUserIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property LastUpdatedOn() As String
            Get
                Return Me.lastUpdatedOnField
            End Get
            Set
                ' The lock's timestamp is plain text, so any expiry rule based on it must parse
                ' the value first, and this class has no such rule.
                Me.lastUpdatedOnField = value
            End Set
        End Property
    End Class
    
End Namespace
