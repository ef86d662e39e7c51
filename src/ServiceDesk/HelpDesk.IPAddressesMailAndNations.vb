' Client-side calls to a SOAP web service for incidents, IP address records, mail and SMS sending,
' and nation records, built on SoapHttpClientProtocol. Most operations come as a blocking method
' plus asynchronous overloads. The blocking method packs its arguments in order into an Object
' array, passes them to Invoke and casts element 0 of the reply. The asynchronous overloads hand
' the same array to InvokeAsync with a completion delegate. That delegate is created on the first
' asynchronous call and kept in a per-operation field. When the call ends, a private handler
' converts the base-class arguments and raises the matching Completed event.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub CloseIncidentAsync(ByVal IncidentID As String, ByVal ClosedByUserID As String, ByVal ClosedBy As String, ByVal userState As Object)
            ' The completion delegate is built only on the first asynchronous call and then kept
            ' in this field, so later calls reuse the same delegate instead of creating a new one
            ' each time.
            If (Me.CloseIncidentOperationCompleted Is Nothing) Then
                Me.CloseIncidentOperationCompleted = AddressOf Me.OnCloseIncidentOperationCompleted
            End If
            ' InvokeAsync finds the SOAP metadata by this method name on the proxy class, so the
            ' string must match a method that carries a SoapDocumentMethodAttribute. The three
            ' values are sent in this order, which must follow that method's parameters. userState
            ' comes back unchanged in the completion arguments, so a caller can match results to
            ' calls.
            Me.InvokeAsync("CloseIncident", New Object() {IncidentID, ClosedByUserID, ClosedBy}, Me.CloseIncidentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the CloseIncident request finishes, whether it succeeded,
        ''' failed or was cancelled. It turns the base-class arguments into the form the public
        ''' event expects.
        ''' </summary>
        Private Sub OnCloseIncidentOperationCompleted(ByVal arg As Object)
            ' CloseIncidentCompletedEvent is the hidden delegate field that Visual Basic creates
            ' for the CloseIncidentCompleted event. When no handler is attached, the outcome,
            ' including any Error, is dropped without being thrown.
            If (Not (Me.CloseIncidentCompletedEvent) Is Nothing) Then
                ' The base class passes its InvokeCompletedEventArgs typed as Object. This cast
                ' gets back Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' CloseIncident returns no value, so plain AsyncCompletedEventArgs is enough and
                ' Results is not passed on.
                RaiseEvent CloseIncidentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EscalateIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EscalateIncident(ByVal objEscalation As EscalationProperties)
            ' This call blocks until the service replies. Because the binding is wrapped literal,
            ' XmlSerializer writes objEscalation as one child element inside an EscalateIncident
            ' wrapper in the request namespace. A SOAP fault or transport error is raised here as
            ' an exception. The returned array is ignored because the operation sends nothing
            ' back.
            Me.Invoke("EscalateIncident", New Object() {objEscalation})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EscalateIncidentAsync(ByVal objEscalation As EscalationProperties)
            ' With Nothing as userState, the completion event carries no caller token. Callers
            ' that start several escalations at once cannot tell the results apart through this
            ' overload.
            Me.EscalateIncidentAsync(objEscalation, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EscalateIncidentAsync(ByVal objEscalation As EscalationProperties, ByVal userState As Object)
            If (Me.EscalateIncidentOperationCompleted Is Nothing) Then
                Me.EscalateIncidentOperationCompleted = AddressOf Me.OnEscalateIncidentOperationCompleted
            End If
            ' This only starts the request. The outcome arrives later through
            ' OnEscalateIncidentOperationCompleted, via the delegate stored just above.
            Me.InvokeAsync("EscalateIncident", New Object() {objEscalation}, Me.EscalateIncidentOperationCompleted, userState)
        End Sub
        
        Private Sub OnEscalateIncidentOperationCompleted(ByVal arg As Object)
            ' This uses the same no-subscriber guard as the other handlers, so a failed escalation
            ' that nobody listens for goes unseen.
            If (Not (Me.EscalateIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EscalateIncidentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateIncidentUpdateTime", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateIncidentUpdateTime(ByVal IncidentID As String)
            ' The incident identifier is sent as a string exactly as given. The client does no
            ' trimming or checking.
            Me.Invoke("UpdateIncidentUpdateTime", New Object() {IncidentID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentUpdateTimeAsync(ByVal IncidentID As String)
            ' Passes Nothing as userState to the two-argument overload, which does the work.
            Me.UpdateIncidentUpdateTimeAsync(IncidentID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateIncidentUpdateTimeAsync(ByVal IncidentID As String, ByVal userState As Object)
            If (Me.UpdateIncidentUpdateTimeOperationCompleted Is Nothing) Then
                Me.UpdateIncidentUpdateTimeOperationCompleted = AddressOf Me.OnUpdateIncidentUpdateTimeOperationCompleted
            End If
            Me.InvokeAsync("UpdateIncidentUpdateTime", New Object() {IncidentID}, Me.UpdateIncidentUpdateTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateIncidentUpdateTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateIncidentUpdateTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateIncidentUpdateTimeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddAllIncidentsIntoSummaryTable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddAllIncidentsIntoSummaryTable()
            ' New Object(-1) {} declares an array with upper bound -1, which means zero elements.
            ' The request is therefore an empty AddAllIncidentsIntoSummaryTable wrapper with no
            ' parameters.
            Me.Invoke("AddAllIncidentsIntoSummaryTable", New Object(-1) {})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddAllIncidentsIntoSummaryTableAsync()
            ' Forwards with a Nothing userState, just as the other short overloads do.
            Me.AddAllIncidentsIntoSummaryTableAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddAllIncidentsIntoSummaryTableAsync(ByVal userState As Object)
            If (Me.AddAllIncidentsIntoSummaryTableOperationCompleted Is Nothing) Then
                Me.AddAllIncidentsIntoSummaryTableOperationCompleted = AddressOf Me.OnAddAllIncidentsIntoSummaryTableOperationCompleted
            End If
            ' Uses the same empty parameter array as the blocking call, so both paths send the
            ' same request.
            Me.InvokeAsync("AddAllIncidentsIntoSummaryTable", New Object(-1) {}, Me.AddAllIncidentsIntoSummaryTableOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAllIncidentsIntoSummaryTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAllIncidentsIntoSummaryTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns no value, so subscribers learn only whether it failed or
                ' was cancelled.
                RaiseEvent AddAllIncidentsIntoSummaryTableCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentsByFilterFromSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentsByFilterFromSummary(ByVal RegionID As Integer, ByVal ClientID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal IsFilled As Boolean, ByVal ClosedTickets As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal IncidentID As Integer) As IncidentReportSummaryProperties()
            ' The nine arguments are packed by position. Several are Integers and two are
            ' Booleans, so swapping, for example, RegionID and ClientID still compiles but sends a
            ' different filter. Invoke puts the return value first in the results array, followed
            ' by any out parameters. This operation has none, so the array holds one element.
            Dim results() As Object = Me.Invoke("LoadIncidentsByFilterFromSummary", New Object() {RegionID, ClientID, ServiceID, SupportCategoryID, IsFilled, ClosedTickets, LoginUserClientID, LoginUserRegionID, IncidentID})
            ' CType to the array type does not copy anything. If results(0) is Nothing, the cast
            ' gives Nothing rather than an empty array, so callers must check for Nothing before
            ' looping.
            Return CType(results(0),IncidentReportSummaryProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentsByFilterFromSummaryAsync(ByVal RegionID As Integer, ByVal ClientID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal IsFilled As Boolean, ByVal ClosedTickets As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal IncidentID As Integer)
            ' Forwards all nine filter values unchanged, with Nothing as userState.
            Me.LoadIncidentsByFilterFromSummaryAsync(RegionID, ClientID, ServiceID, SupportCategoryID, IsFilled, ClosedTickets, LoginUserClientID, LoginUserRegionID, IncidentID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadIncidentsByFilterFromSummaryAsync(ByVal RegionID As Integer, ByVal ClientID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal IsFilled As Boolean, ByVal ClosedTickets As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal IncidentID As Integer, ByVal userState As Object)
            If (Me.LoadIncidentsByFilterFromSummaryOperationCompleted Is Nothing) Then
                Me.LoadIncidentsByFilterFromSummaryOperationCompleted = AddressOf Me.OnLoadIncidentsByFilterFromSummaryOperationCompleted
            End If
            ' Uses the same argument order as the blocking call. With this path, the typed array
            ' reaches the caller only through the completion event.
            Me.InvokeAsync("LoadIncidentsByFilterFromSummary", New Object() {RegionID, ClientID, ServiceID, SupportCategoryID, IsFilled, ClosedTickets, LoginUserClientID, LoginUserRegionID, IncidentID}, Me.LoadIncidentsByFilterFromSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadIncidentsByFilterFromSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentsByFilterFromSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the handlers for operations with no return value, this one passes
                ' invokeArgs.Results into LoadIncidentsByFilterFromSummaryCompletedEventArgs. That
                ' lets the subscriber read the incident array from the event.
                RaiseEvent LoadIncidentsByFilterFromSummaryCompleted(Me, New LoadIncidentsByFilterFromSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddIPAddress", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIPAddress(ByVal objIPAddressProperty As IPAddressProperties) As Boolean
            ' XmlSerializer serializes the whole IPAddressProperties object as the only parameter,
            ' so only its public fields and read/write properties reach the service.
            Dim results() As Object = Me.Invoke("AddIPAddress", New Object() {objIPAddressProperty})
            ' In Visual Basic, CType of Nothing to Boolean gives False. A missing return value
            ' therefore looks the same as a service that answered False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddIPAddressAsync(ByVal objIPAddressProperty As IPAddressProperties)
            ' Forwards with Nothing as userState.
            Me.AddIPAddressAsync(objIPAddressProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddIPAddressAsync(ByVal objIPAddressProperty As IPAddressProperties, ByVal userState As Object)
            If (Me.AddIPAddressOperationCompleted Is Nothing) Then
                Me.AddIPAddressOperationCompleted = AddressOf Me.OnAddIPAddressOperationCompleted
            End If
            ' The object reference goes into the request array. It is serialized when the request
            ' is actually sent, not at this line.
            Me.InvokeAsync("AddIPAddress", New Object() {objIPAddressProperty}, Me.AddIPAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIPAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddIPAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results on so the subscriber receives the Boolean outcome. When the call
                ' failed, Error is set instead.
                RaiseEvent AddIPAddressCompleted(Me, New AddIPAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditIPAddress", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditIPAddress(ByVal objIPAddressProperty As IPAddressProperties) As Boolean
            ' The request shape matches AddIPAddress: the whole object is the only parameter, so
            ' whatever identifies the record to change must travel inside it.
            Dim results() As Object = Me.Invoke("EditIPAddress", New Object() {objIPAddressProperty})
            ' The same Nothing-to-False conversion as in AddIPAddress applies here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditIPAddressAsync(ByVal objIPAddressProperty As IPAddressProperties)
            ' Forwards with Nothing as userState.
            Me.EditIPAddressAsync(objIPAddressProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditIPAddressAsync(ByVal objIPAddressProperty As IPAddressProperties, ByVal userState As Object)
            If (Me.EditIPAddressOperationCompleted Is Nothing) Then
                Me.EditIPAddressOperationCompleted = AddressOf Me.OnEditIPAddressOperationCompleted
            End If
            ' Starts the edit without blocking. The Boolean comes back later through
            ' EditIPAddressCompletedEventArgs.
            Me.InvokeAsync("EditIPAddress", New Object() {objIPAddressProperty}, Me.EditIPAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditIPAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditIPAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on because EditIPAddress returns a value, unlike
                ' DeleteIPAddress below.
                RaiseEvent EditIPAddressCompleted(Me, New EditIPAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteIPAddress", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteIPAddress(ByVal ID As String)
            ' Only the identifier is sent. Because this is a Sub, the caller gets no signal of the
            ' outcome other than an exception on a SOAP fault or transport error.
            Me.Invoke("DeleteIPAddress", New Object() {ID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIPAddressAsync(ByVal ID As String)
            ' Forwards with Nothing as userState.
            Me.DeleteIPAddressAsync(ID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteIPAddressAsync(ByVal ID As String, ByVal userState As Object)
            If (Me.DeleteIPAddressOperationCompleted Is Nothing) Then
                Me.DeleteIPAddressOperationCompleted = AddressOf Me.OnDeleteIPAddressOperationCompleted
            End If
            ' Sends the identifier as the only parameter, matching the blocking call.
            Me.InvokeAsync("DeleteIPAddress", New Object() {ID}, Me.DeleteIPAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteIPAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteIPAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results are passed on, so subscribers can only see whether the delete failed
                ' or was cancelled.
                RaiseEvent DeleteIPAddressCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateIPAddress", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateIPAddress(ByVal ID As String, ByVal ActiveValue As String)
            ' Both values are strings, so ActiveValue goes over the wire as whatever text the
            ' caller supplies. The client neither converts nor checks it.
            Me.Invoke("ActivateDeactivateIPAddress", New Object() {ID, ActiveValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateIPAddressAsync(ByVal ID As String, ByVal ActiveValue As String)
            ' Forwards both strings unchanged, with Nothing as userState.
            Me.ActivateDeactivateIPAddressAsync(ID, ActiveValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateIPAddressAsync(ByVal ID As String, ByVal ActiveValue As String, ByVal userState As Object)
            If (Me.ActivateDeactivateIPAddressOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateIPAddressOperationCompleted = AddressOf Me.OnActivateDeactivateIPAddressOperationCompleted
            End If
            ' The order must stay ID then ActiveValue. Both are strings, so a swap would compile
            ' and send the wrong values.
            Me.InvokeAsync("ActivateDeactivateIPAddress", New Object() {ID, ActiveValue}, Me.ActivateDeactivateIPAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateIPAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateIPAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so the event carries only Error, Cancelled and
                ' UserState.
                RaiseEvent ActivateDeactivateIPAddressCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIPAddresses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIPAddresses(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean) As IPAddressProperties()
            ' The two Booleans share a type, so reversing them compiles but changes the query.
            ' They are sent as ActiveStatusRequired first, then IsActive.
            Dim results() As Object = Me.Invoke("LoadIPAddresses", New Object() {ActiveStatusRequired, IsActive})
            ' The same rule as the incident summary query applies: a missing array comes back as
            ' Nothing, not as an empty array.
            Return CType(results(0),IPAddressProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadIPAddressesAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean)
            ' Forwards both flags in the same order, with Nothing as userState.
            Me.LoadIPAddressesAsync(ActiveStatusRequired, IsActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadIPAddressesAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadIPAddressesOperationCompleted Is Nothing) Then
                Me.LoadIPAddressesOperationCompleted = AddressOf Me.OnLoadIPAddressesOperationCompleted
            End If
            ' The arguments here are in the same order as in the blocking LoadIPAddresses call.
            Me.InvokeAsync("LoadIPAddresses", New Object() {ActiveStatusRequired, IsActive}, Me.LoadIPAddressesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadIPAddressesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIPAddressesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results on so the subscriber can read the IPAddressProperties array from
                ' LoadIPAddressesCompletedEventArgs.
                RaiseEvent LoadIPAddressesCompleted(Me, New LoadIPAddressesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckIPExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckIPExists(ByVal IPAddress As String) As Boolean
            ' The client does not parse or normalise the address text before sending it.
            Dim results() As Object = Me.Invoke("CheckIPExists", New Object() {IPAddress})
            ' A missing return element reads as False, just as for AddIPAddress.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CheckIPExistsAsync(ByVal IPAddress As String)
            ' Forwards with Nothing as userState.
            Me.CheckIPExistsAsync(IPAddress, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CheckIPExistsAsync(ByVal IPAddress As String, ByVal userState As Object)
            If (Me.CheckIPExistsOperationCompleted Is Nothing) Then
                Me.CheckIPExistsOperationCompleted = AddressOf Me.OnCheckIPExistsOperationCompleted
            End If
            ' Sends the same single string parameter as the blocking call.
            Me.InvokeAsync("CheckIPExists", New Object() {IPAddress}, Me.CheckIPExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckIPExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckIPExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results on so the Boolean existence answer reaches the subscriber.
                RaiseEvent CheckIPExistsCompleted(Me, New CheckIPExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendSMSMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendSMSMail(ByVal SMSProperty As SMSProperties, ByVal MailProperty As MailProperties, ByVal ClientID As String, ByVal EscalationLevel As String, ByVal TypeOfMailSMS As EnumTypeOfMailSMS, ByVal TicketID As String) As String
            ' Six values are packed by position. ClientID, EscalationLevel and TicketID are all
            ' strings, so their order matters. XmlSerializer writes the EnumTypeOfMailSMS value by
            ' its member name, so renaming an enum member changes the message that is sent.
            Dim results() As Object = Me.Invoke("SendSMSMail", New Object() {SMSProperty, MailProperty, ClientID, EscalationLevel, TypeOfMailSMS, TicketID})
            ' The service's string reply is returned unchanged. If results(0) is Nothing, the cast
            ' gives Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendSMSMailAsync(ByVal SMSProperty As SMSProperties, ByVal MailProperty As MailProperties, ByVal ClientID As String, ByVal EscalationLevel As String, ByVal TypeOfMailSMS As EnumTypeOfMailSMS, ByVal TicketID As String)
            ' Forwards all six values with Nothing as userState.
            Me.SendSMSMailAsync(SMSProperty, MailProperty, ClientID, EscalationLevel, TypeOfMailSMS, TicketID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendSMSMailAsync(ByVal SMSProperty As SMSProperties, ByVal MailProperty As MailProperties, ByVal ClientID As String, ByVal EscalationLevel As String, ByVal TypeOfMailSMS As EnumTypeOfMailSMS, ByVal TicketID As String, ByVal userState As Object)
            If (Me.SendSMSMailOperationCompleted Is Nothing) Then
                Me.SendSMSMailOperationCompleted = AddressOf Me.OnSendSMSMailOperationCompleted
            End If
            ' Uses the same six-value array as the blocking call. The string reply arrives only
            ' through SendSMSMailCompletedEventArgs.
            Me.InvokeAsync("SendSMSMail", New Object() {SMSProperty, MailProperty, ClientID, EscalationLevel, TypeOfMailSMS, TicketID}, Me.SendSMSMailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendSMSMailOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendSMSMailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results on so the subscriber can read the returned string.
                RaiseEvent SendSMSMailCompleted(Me, New SendSMSMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SendMail", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SendMail(ByVal MailProperty As MailProperties, ByVal objUserProperties() As UserProperties, ByVal TypeOfMailSMS As EnumTypeOfMailSMS) As String
            ' XmlSerializer sends objUserProperties as one array parameter: a single element
            ' holding one child per UserProperties item, in array order.
            Dim results() As Object = Me.Invoke("SendMail", New Object() {MailProperty, objUserProperties, TypeOfMailSMS})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SendMailAsync(ByVal MailProperty As MailProperties, ByVal objUserProperties() As UserProperties, ByVal TypeOfMailSMS As EnumTypeOfMailSMS)
            ' Forwards the mail, recipients and type with Nothing as userState.
            Me.SendMailAsync(MailProperty, objUserProperties, TypeOfMailSMS, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SendMailAsync(ByVal MailProperty As MailProperties, ByVal objUserProperties() As UserProperties, ByVal TypeOfMailSMS As EnumTypeOfMailSMS, ByVal userState As Object)
            If (Me.SendMailOperationCompleted Is Nothing) Then
                Me.SendMailOperationCompleted = AddressOf Me.OnSendMailOperationCompleted
            End If
            ' Same three-value order as the blocking SendMail call.
            Me.InvokeAsync("SendMail", New Object() {MailProperty, objUserProperties, TypeOfMailSMS}, Me.SendMailOperationCompleted, userState)
        End Sub
        
        Private Sub OnSendMailOperationCompleted(ByVal arg As Object)
            If (Not (Me.SendMailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results on so the string reply reaches the subscriber.
                RaiseEvent SendMailCompleted(Me, New SendMailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddNation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddNation(ByVal objNationProperty As NationProperties) As Boolean
            ' The whole NationProperties object is serialized as the only parameter.
            Dim results() As Object = Me.Invoke("AddNation", New Object() {objNationProperty})
            ' As with the IP address calls, a missing return value becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddNationAsync(ByVal objNationProperty As NationProperties)
            ' Forwards with Nothing as userState.
            Me.AddNationAsync(objNationProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddNationAsync(ByVal objNationProperty As NationProperties, ByVal userState As Object)
            If (Me.AddNationOperationCompleted Is Nothing) Then
                Me.AddNationOperationCompleted = AddressOf Me.OnAddNationOperationCompleted
            End If
            ' Starts the request without blocking. The Boolean outcome comes back through
            ' AddNationCompletedEventArgs.
            Me.InvokeAsync("AddNation", New Object() {objNationProperty}, Me.AddNationOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddNationOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddNationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results on so the subscriber can read whether the service accepted the
                ' nation.
                RaiseEvent AddNationCompleted(Me, New AddNationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditNation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditNation(ByVal objNationProperty As NationProperties) As Boolean
            ' Same request shape as AddNation, so the record to update must be identified by data
            ' inside objNationProperty.
            Dim results() As Object = Me.Invoke("EditNation", New Object() {objNationProperty})
            ' Nothing converts to False here too, so a missing reply cannot be told apart from a
            ' refusal.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditNationAsync(ByVal objNationProperty As NationProperties)
            ' Supplies Nothing as userState and forwards to the two-argument EditNationAsync.
            Me.EditNationAsync(objNationProperty, Nothing)
        End Sub
        
    End Class
    
End Namespace
