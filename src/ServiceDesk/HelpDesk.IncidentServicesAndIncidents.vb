' Client-side SOAP calls to a web service that manages incident services and incidents. Each
' remote operation has a blocking function and an event-based asynchronous pair of overloads. The
' blocking function boxes its arguments into an Object array in parameter order and passes them to
' the inherited Invoke, which serialises them as literal, wrapped document XML; it then casts the
' first returned value to the declared type. The Async overloads pass the same operation name and
' arguments to InvokeAsync with a cached completion callback. When the reply arrives, that
' callback turns the library's InvokeCompletedEventArgs into an operation-specific event, and
' userState tells apart several calls in flight at once.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. Completions of several concurrent
        ''' calls made through this overload therefore carry no value that a handler could use to
        ''' tell them apart.
        ''' </summary>
        Public Overloads Sub ActivateDeactivateIncidentServiceAsync(ByVal ServiceCode As String, ByVal ActiveValue As String)
            Me.ActivateDeactivateIncidentServiceAsync(ServiceCode, ActiveValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call and returns at once; the outcome arrives later through
        ''' ActivateDeactivateIncidentServiceCompleted. userState is handed back untouched in the
        ''' event args, so a handler can match a completion to the request that caused it.
        ''' </summary>
        Public Overloads Sub ActivateDeactivateIncidentServiceAsync(ByVal ServiceCode As String, ByVal ActiveValue As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so later calls
            ' reuse one delegate instead of allocating a new one each time.
            If (Me.ActivateDeactivateIncidentServiceOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateIncidentServiceOperationCompleted = AddressOf Me.OnActivateDeactivateIncidentServiceOperationCompleted
            End If
            ' The operation name must match the SOAP-attributed method of that name on this class,
            ' because the library reads that method's metadata to build the message. ServiceCode
            ' and ActiveValue are both Strings, so swapping them would still compile but send each
            ' value under the other's element.
            Me.InvokeAsync("ActivateDeactivateIncidentService", New Object() {ServiceCode, ActiveValue}, Me.ActivateDeactivateIncidentServiceOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. The library calls it with an
        ''' InvokeCompletedEventArgs once the reply, a fault or a cancellation is in.
        ''' </summary>
        Private Sub OnActivateDeactivateIncidentServiceOperationCompleted(ByVal arg As Object)
            ' ActivateDeactivateIncidentServiceCompletedEvent is the event's backing delegate.
            ' When no handler is attached, the completion is dropped without building any event
            ' args.
            If (Not (Me.ActivateDeactivateIncidentServiceCompletedEvent) Is Nothing) Then
                ' This method is only referenced through AddressOf above, so arg always comes from
                ' InvokeAsync and the cast holds.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState are forwarded, because plain
                ' AsyncCompletedEventArgs has no result slot; anything in invokeArgs.Results is
                ' discarded. A failed call is reported only through Error and is not thrown here,
                ' so a handler that ignores Error never learns of the failure.
                RaiseEvent ActivateDeactivateIncidentServiceCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAPAction and namespaces and selects literal use with
        ''' wrapped parameters. The request body is one element named after the operation, with one
        ''' child element per parameter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsIncidentServiceUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsIncidentServiceUsed(ByVal ServiceCode As String) As Boolean
            ' Invoke blocks until the reply arrives and throws on a SOAP fault or transport error.
            ' results holds the response's return value first, followed by any out parameters.
            Dim results() As Object = Me.Invoke("IsIncidentServiceUsed", New Object() {ServiceCode})
            ' CType unboxes the deserialised Boolean. If results(0) were Nothing, Visual Basic
            ' would yield False rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' No userState is passed, so the answer arrives only through
        ''' IsIncidentServiceUsedCompleted, indistinguishable from other calls made the same way.
        ''' </summary>
        Public Overloads Sub IsIncidentServiceUsedAsync(ByVal ServiceCode As String)
            Me.IsIncidentServiceUsedAsync(ServiceCode, Nothing)
        End Sub
        
        Public Overloads Sub IsIncidentServiceUsedAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.IsIncidentServiceUsedOperationCompleted Is Nothing) Then
                Me.IsIncidentServiceUsedOperationCompleted = AddressOf Me.OnIsIncidentServiceUsedOperationCompleted
            End If
            ' Uses the same operation name as the blocking IsIncidentServiceUsed above, so both
            ' forms share one message definition and stay in step if that attribute changes.
            Me.InvokeAsync("IsIncidentServiceUsed", New Object() {ServiceCode}, Me.IsIncidentServiceUsedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsIncidentServiceUsedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsIncidentServiceUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the activate callback, this one forwards the whole Results array, so
                ' IsIncidentServiceUsedCompletedEventArgs can expose the Boolean. Error, Cancelled
                ' and UserState travel alongside it.
                RaiseEvent IsIncidentServiceUsedCompleted(Me, New IsIncidentServiceUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' An operation with no parameters that returns an array of ServiceProperties deserialised
        ''' from the response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentServiceNames", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentServiceNames() As ServiceProperties()
            ' New Object(-1) {} is an empty array: its upper bound is -1, so it has zero elements.
            ' The wrapped request element therefore carries no children.
            Dim results() As Object = Me.Invoke("LoadIncidentServiceNames", New Object(-1) {})
            ' The cast targets the array type itself. If results(0) is Nothing, the cast yields
            ' Nothing rather than an empty array, so callers that loop over the result must check
            ' for it.
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadIncidentServiceNamesAsync()
            Me.LoadIncidentServiceNamesAsync(Nothing)
        End Sub
        
        Public Overloads Sub LoadIncidentServiceNamesAsync(ByVal userState As Object)
            If (Me.LoadIncidentServiceNamesOperationCompleted Is Nothing) Then
                Me.LoadIncidentServiceNamesOperationCompleted = AddressOf Me.OnLoadIncidentServiceNamesOperationCompleted
            End If
            ' Sends the same empty argument array as the blocking call. Only userState
            ' distinguishes concurrent loads when their completions arrive.
            Me.InvokeAsync("LoadIncidentServiceNames", New Object(-1) {}, Me.LoadIncidentServiceNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadIncidentServiceNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentServiceNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results unchanged; the ServiceProperties array is reachable only
                ' through LoadIncidentServiceNamesCompletedEventArgs.
                RaiseEvent LoadIncidentServiceNamesCompleted(Me, New LoadIncidentServiceNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a String id and a Boolean filter as sibling child elements, in this order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentServiceName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentServiceName(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean) As String
            ' OnlyActiveServices is boxed into the Object array. The array order, ServiceID then
            ' OnlyActiveServices, must follow the parameter list, since values are matched by
            ' position.
            Dim results() As Object = Me.Invoke("LoadIncidentServiceName", New Object() {ServiceID, OnlyActiveServices})
            ' A Nothing result stays Nothing after CType to String, so callers get no name rather
            ' than an exception.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadIncidentServiceNameAsync(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean)
            Me.LoadIncidentServiceNameAsync(ServiceID, OnlyActiveServices, Nothing)
        End Sub
        
        Public Overloads Sub LoadIncidentServiceNameAsync(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean, ByVal userState As Object)
            If (Me.LoadIncidentServiceNameOperationCompleted Is Nothing) Then
                Me.LoadIncidentServiceNameOperationCompleted = AddressOf Me.OnLoadIncidentServiceNameOperationCompleted
            End If
            ' The Boolean is boxed when this line runs, so the value sent is the one passed in at
            ' call time, whatever the caller's variable holds later.
            Me.InvokeAsync("LoadIncidentServiceName", New Object() {ServiceID, OnlyActiveServices}, Me.LoadIncidentServiceNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadIncidentServiceNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentServiceNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadIncidentServiceNameCompleted(Me, New LoadIncidentServiceNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IncidentServiceCodeAlreadyExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IncidentServiceCodeAlreadyExists(ByVal ServiceCode As String) As Boolean
            Dim results() As Object = Me.Invoke("IncidentServiceCodeAlreadyExists", New Object() {ServiceCode})
            ' As with IsIncidentServiceUsed, a Nothing in results(0) would read as False here.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IncidentServiceCodeAlreadyExistsAsync(ByVal ServiceCode As String)
            Me.IncidentServiceCodeAlreadyExistsAsync(ServiceCode, Nothing)
        End Sub
        
        Public Overloads Sub IncidentServiceCodeAlreadyExistsAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.IncidentServiceCodeAlreadyExistsOperationCompleted Is Nothing) Then
                Me.IncidentServiceCodeAlreadyExistsOperationCompleted = AddressOf Me.OnIncidentServiceCodeAlreadyExistsOperationCompleted
            End If
            ' The answer arrives on IncidentServiceCodeAlreadyExistsCompleted. A caller that must
            ' act on it before going on has to use the blocking function instead.
            Me.InvokeAsync("IncidentServiceCodeAlreadyExists", New Object() {ServiceCode}, Me.IncidentServiceCodeAlreadyExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OnIncidentServiceCodeAlreadyExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.IncidentServiceCodeAlreadyExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded whole. When the call failed, Error is set, and a handler
                ' should check it before trusting any result.
                RaiseEvent IncidentServiceCodeAlreadyExistsCompleted(Me, New IncidentServiceCodeAlreadyExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentServices(ByVal IsActive As Boolean) As ServiceProperties()
            ' IsActive is the only argument and is sent as the single child element of the wrapped
            ' request.
            Dim results() As Object = Me.Invoke("LoadIncidentServices", New Object() {IsActive})
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadIncidentServicesAsync(ByVal IsActive As Boolean)
            Me.LoadIncidentServicesAsync(IsActive, Nothing)
        End Sub
        
        Public Overloads Sub LoadIncidentServicesAsync(ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadIncidentServicesOperationCompleted Is Nothing) Then
                Me.LoadIncidentServicesOperationCompleted = AddressOf Me.OnLoadIncidentServicesOperationCompleted
            End If
            ' The same boxed Boolean argument as the blocking call, so both forms produce the same
            ' request body.
            Me.InvokeAsync("LoadIncidentServices", New Object() {IsActive}, Me.LoadIncidentServicesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadIncidentServicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentServicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadIncidentServicesCompleted(Me, New LoadIncidentServicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentServiceNamesByClientIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentServiceNamesByClientIDs(ByVal ClientIDs() As String) As ServiceProperties()
            ' ClientIDs is wrapped inside a one-element Object array so the whole String array
            ' travels as a single parameter. Because of array covariance, passing ClientIDs
            ' directly would compile, but each id would be treated as a separate argument.
            Dim results() As Object = Me.Invoke("LoadIncidentServiceNamesByClientIDs", New Object() {ClientIDs})
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadIncidentServiceNamesByClientIDsAsync(ByVal ClientIDs() As String)
            Me.LoadIncidentServiceNamesByClientIDsAsync(ClientIDs, Nothing)
        End Sub
        
        Public Overloads Sub LoadIncidentServiceNamesByClientIDsAsync(ByVal ClientIDs() As String, ByVal userState As Object)
            If (Me.LoadIncidentServiceNamesByClientIDsOperationCompleted Is Nothing) Then
                Me.LoadIncidentServiceNamesByClientIDsOperationCompleted = AddressOf Me.OnLoadIncidentServiceNamesByClientIDsOperationCompleted
            End If
            ' Keeps the same one-element wrapping as the blocking call; dropping it here would
            ' break the request in the same way.
            Me.InvokeAsync("LoadIncidentServiceNamesByClientIDs", New Object() {ClientIDs}, Me.LoadIncidentServiceNamesByClientIDsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadIncidentServiceNamesByClientIDsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentServiceNamesByClientIDsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results so LoadIncidentServiceNamesByClientIDsCompletedEventArgs can
                ' hand out the ServiceProperties array.
                RaiseEvent LoadIncidentServiceNamesByClientIDsCompleted(Me, New LoadIncidentServiceNamesByClientIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentServiceID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentServiceID(ByVal ServiceCode As String) As String
            ' Sends ServiceCode and gets the id back as a String, the same type
            ' LoadIncidentServiceName accepts for ServiceID.
            Dim results() As Object = Me.Invoke("LoadIncidentServiceID", New Object() {ServiceCode})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadIncidentServiceIDAsync(ByVal ServiceCode As String)
            Me.LoadIncidentServiceIDAsync(ServiceCode, Nothing)
        End Sub
        
        Public Overloads Sub LoadIncidentServiceIDAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.LoadIncidentServiceIDOperationCompleted Is Nothing) Then
                Me.LoadIncidentServiceIDOperationCompleted = AddressOf Me.OnLoadIncidentServiceIDOperationCompleted
            End If
            ' The single ServiceCode argument goes into a one-element array, matching the blocking
            ' form.
            Me.InvokeAsync("LoadIncidentServiceID", New Object() {ServiceCode}, Me.LoadIncidentServiceIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadIncidentServiceIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentServiceIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadIncidentServiceIDCompleted(Me, New LoadIncidentServiceIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadIncidentServiceNamesByClientID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadIncidentServiceNamesByClientID(ByVal ClientID As String) As ServiceProperties()
            ' Single-client form of the ClientIDs lookup: one String is sent as a plain element
            ' rather than as an array.
            Dim results() As Object = Me.Invoke("LoadIncidentServiceNamesByClientID", New Object() {ClientID})
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadIncidentServiceNamesByClientIDAsync(ByVal ClientID As String)
            Me.LoadIncidentServiceNamesByClientIDAsync(ClientID, Nothing)
        End Sub
        
        Public Overloads Sub LoadIncidentServiceNamesByClientIDAsync(ByVal ClientID As String, ByVal userState As Object)
            If (Me.LoadIncidentServiceNamesByClientIDOperationCompleted Is Nothing) Then
                Me.LoadIncidentServiceNamesByClientIDOperationCompleted = AddressOf Me.OnLoadIncidentServiceNamesByClientIDOperationCompleted
            End If
            ' ClientID is a String, so a one-element array is enough here, and covariance plays no
            ' part.
            Me.InvokeAsync("LoadIncidentServiceNamesByClientID", New Object() {ClientID}, Me.LoadIncidentServiceNamesByClientIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadIncidentServiceNamesByClientIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadIncidentServiceNamesByClientIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadIncidentServiceNamesByClientIDCompleted(Me, New LoadIncidentServiceNamesByClientIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddIncident(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties) As IncidentReportSummaryProperties
            ' The whole IncidentReportSummaryProperties object is XML-serialised into the request,
            ' so only its public serialisable members reach the server.
            Dim results() As Object = Me.Invoke("AddIncident", New Object() {objIncidentReportSummaryProperty})
            ' The returned object is a new instance deserialised from the response, and the
            ' argument passed in is not updated. Callers must use the return value to see what
            ' came back.
            Return CType(results(0),IncidentReportSummaryProperties)
        End Function
        
        Public Overloads Sub AddIncidentAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties)
            Me.AddIncidentAsync(objIncidentReportSummaryProperty, Nothing)
        End Sub
        
        Public Overloads Sub AddIncidentAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties, ByVal userState As Object)
            If (Me.AddIncidentOperationCompleted Is Nothing) Then
                Me.AddIncidentOperationCompleted = AddressOf Me.OnAddIncidentOperationCompleted
            End If
            ' The deserialised IncidentReportSummaryProperties reaches the caller only through
            ' AddIncidentCompletedEventArgs, once the call has completed.
            Me.InvokeAsync("AddIncident", New Object() {objIncidentReportSummaryProperty}, Me.AddIncidentOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddIncidentOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddIncidentCompleted(Me, New AddIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportTicketAsAnIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportTicketAsAnIncident(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties) As Boolean
            ' Takes the same argument type as AddIncident, but the reply is a Boolean, so no
            ' incident object comes back.
            Dim results() As Object = Me.Invoke("ReportTicketAsAnIncident", New Object() {objIncidentReportSummaryProperty})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ReportTicketAsAnIncidentAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties)
            Me.ReportTicketAsAnIncidentAsync(objIncidentReportSummaryProperty, Nothing)
        End Sub
        
        Public Overloads Sub ReportTicketAsAnIncidentAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties, ByVal userState As Object)
            If (Me.ReportTicketAsAnIncidentOperationCompleted Is Nothing) Then
                Me.ReportTicketAsAnIncidentOperationCompleted = AddressOf Me.OnReportTicketAsAnIncidentOperationCompleted
            End If
            ' Same one-element argument array as the blocking form; the Boolean outcome arrives on
            ' ReportTicketAsAnIncidentCompleted.
            Me.InvokeAsync("ReportTicketAsAnIncident", New Object() {objIncidentReportSummaryProperty}, Me.ReportTicketAsAnIncidentOperationCompleted, userState)
        End Sub
        
        Private Sub OnReportTicketAsAnIncidentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReportTicketAsAnIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReportTicketAsAnIncidentCompleted(Me, New ReportTicketAsAnIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ReportIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReportIncident(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties) As Boolean
            ' Has exactly the same message shape as ReportTicketAsAnIncident and differs only in
            ' the operation name. Swapping the name strings would compile and silently call the
            ' other operation.
            Dim results() As Object = Me.Invoke("ReportIncident", New Object() {objIncidentReportSummaryProperty})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub ReportIncidentAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties)
            Me.ReportIncidentAsync(objIncidentReportSummaryProperty, Nothing)
        End Sub
        
        Public Overloads Sub ReportIncidentAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties, ByVal userState As Object)
            If (Me.ReportIncidentOperationCompleted Is Nothing) Then
                Me.ReportIncidentOperationCompleted = AddressOf Me.OnReportIncidentOperationCompleted
            End If
            ' The operation name here must stay identical to the blocking form above, since it
            ' selects the message definition used for the request.
            Me.InvokeAsync("ReportIncident", New Object() {objIncidentReportSummaryProperty}, Me.ReportIncidentOperationCompleted, userState)
        End Sub
        
        Private Sub OnReportIncidentOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReportIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReportIncidentCompleted(Me, New ReportIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateIncident(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties) As IncidentReportSummaryProperties
            ' Like AddIncident, this returns a freshly deserialised
            ' IncidentReportSummaryProperties and leaves the argument object unchanged.
            Dim results() As Object = Me.Invoke("UpdateIncident", New Object() {objIncidentReportSummaryProperty})
            Return CType(results(0),IncidentReportSummaryProperties)
        End Function
        
        Public Overloads Sub UpdateIncidentAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties)
            Me.UpdateIncidentAsync(objIncidentReportSummaryProperty, Nothing)
        End Sub
        
        Public Overloads Sub UpdateIncidentAsync(ByVal objIncidentReportSummaryProperty As IncidentReportSummaryProperties, ByVal userState As Object)
            If (Me.UpdateIncidentOperationCompleted Is Nothing) Then
                Me.UpdateIncidentOperationCompleted = AddressOf Me.OnUpdateIncidentOperationCompleted
            End If
            ' The updated incident is delivered only through UpdateIncidentCompletedEventArgs, not
            ' by changing the object passed in.
            Me.InvokeAsync("UpdateIncident", New Object() {objIncidentReportSummaryProperty}, Me.UpdateIncidentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateIncidentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent UpdateIncidentCompleted(Me, New UpdateIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateImpactInIncident", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateImpactInIncident(ByVal IncidentID As String, ByVal Impact As String) As Boolean
            ' Sends only an incident id and an impact value as two Strings, rather than the full
            ' summary object that UpdateIncident sends.
            Dim results() As Object = Me.Invoke("UpdateImpactInIncident", New Object() {IncidentID, Impact})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdateImpactInIncidentAsync(ByVal IncidentID As String, ByVal Impact As String)
            Me.UpdateImpactInIncidentAsync(IncidentID, Impact, Nothing)
        End Sub
        
        Public Overloads Sub UpdateImpactInIncidentAsync(ByVal IncidentID As String, ByVal Impact As String, ByVal userState As Object)
            If (Me.UpdateImpactInIncidentOperationCompleted Is Nothing) Then
                Me.UpdateImpactInIncidentOperationCompleted = AddressOf Me.OnUpdateImpactInIncidentOperationCompleted
            End If
            ' IncidentID and Impact travel in that order. Both are Strings, so a swapped order
            ' would still compile and serialise but put each value under the wrong element.
            Me.InvokeAsync("UpdateImpactInIncident", New Object() {IncidentID, Impact}, Me.UpdateImpactInIncidentOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateImpactInIncidentOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateImpactInIncidentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Follows the same pattern as the other handlers: no event args are built without
                ' a subscriber, and the Boolean outcome is reachable only through the forwarded
                ' Results.
                RaiseEvent UpdateImpactInIncidentCompleted(Me, New UpdateImpactInIncidentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
