' Calls a help-desk SOAP web service for nations, priorities, severities, user shifts,
' call-logging services and call-logging support categories. Each operation has a blocking method
' and an event-based asynchronous pair. A blocking method hands the operation name and an ordered
' argument array to the inherited Invoke, which sends the request and returns the reply values;
' the first value is then cast to the declared return type. An asynchronous method creates a
' completion delegate on first use and keeps it in a per-operation field, then passes it to
' InvokeAsync together with the arguments and the caller's state. The matching handler later wraps
' the outcome in event arguments and raises that operation's Completed event, so an operation's
' name string, attribute and argument order must stay in step.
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
        Public Overloads Sub EditNationAsync(ByVal objNationProperty As NationProperties, ByVal userState As Object)
            ' The delegate is built only on the first asynchronous EditNation call and kept in the
            ' field, so later calls reuse that one instance instead of creating a new one each
            ' time. A field that is still Nothing means no such call has been made on this
            ' instance.
            If (Me.EditNationOperationCompleted Is Nothing) Then
                Me.EditNationOperationCompleted = AddressOf Me.OnEditNationOperationCompleted
            End If
            ' InvokeAsync returns at once and the request runs in the background; the cached
            ' delegate is called with the outcome later. userState comes back unchanged in the
            ' completion arguments, so keeping it distinct for each pending call lets a handler,
            ' or CancelAsync, tell concurrent calls apart.
            Me.InvokeAsync("EditNation", New Object() {objNationProperty}, Me.EditNationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the outcome of a background EditNation call; arg is cast to
        ''' InvokeCompletedEventArgs because that is the type InvokeAsync passes to its callback.
        ''' </summary>
        Private Sub OnEditNationOperationCompleted(ByVal arg As Object)
            ' EditNationCompletedEvent is the hidden backing delegate of the EditNationCompleted
            ' event and is Nothing while no handler is attached; in that case the outcome,
            ' including any error, is dropped without being reported.
            If (Not (Me.EditNationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation's own
                ' argument type, so handlers read the reply there; on this path a server fault
                ' arrives in Error instead of being thrown.
                RaiseEvent EditNationCompleted(Me, New EditNationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteNation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteNation(ByVal NationID As String)
            ' Invoke finds the SOAP details through the method of this class whose name equals the
            ' string, so the string must match the method name exactly, and the array is matched
            ' to parameters by position. A fault or transport failure is thrown here to the
            ' caller, and because the method returns nothing, any reply values are ignored.
            Me.Invoke("DeleteNation", New Object() {NationID})
        End Sub
        
        '''<remarks/>
        Public Sub DeleteNationAsync(ByVal NationID As String)
            ' Passing Nothing as userState leaves the completion event without a caller tag; this
            ' is enough when callers do not need to tell concurrent deletes apart.
            Me.DeleteNationAsync(NationID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub DeleteNationAsync(ByVal NationID As String, ByVal userState As Object)
            ' The field belongs to this operation alone, so the DeleteNation handler is cached
            ' separately from those of the other operations.
            If (Me.DeleteNationOperationCompleted Is Nothing) Then
                Me.DeleteNationOperationCompleted = AddressOf Me.OnDeleteNationOperationCompleted
            End If
            ' NationID is the only element of the argument array, which matches the single
            ' parameter of the blocking DeleteNation.
            Me.InvokeAsync("DeleteNation", New Object() {NationID}, Me.DeleteNationOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteNationOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteNationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' DeleteNation has no return value, so the plain AsyncCompletedEventArgs is raised
                ' and invokeArgs.Results is not passed on; handlers learn only whether the call
                ' failed or was cancelled, and which userState it carried.
                RaiseEvent DeleteNationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateNation", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateNation(ByVal NationID As String, ByVal ActiveValue As String)
            ' The values are sent in the order NationID, ActiveValue. Because Invoke pairs values
            ' with parameters by position, swapping them in the array would send each value under
            ' the other's name; for example, an ID of "7" would go out as ActiveValue.
            Me.Invoke("ActivateDeactivateNation", New Object() {NationID, ActiveValue})
        End Sub
        
        '''<remarks/>
        Public Sub ActivateDeactivateNationAsync(ByVal NationID As String, ByVal ActiveValue As String)
            ' Forwards with Nothing as userState, so the completion event cannot be tied to a
            ' particular caller.
            Me.ActivateDeactivateNationAsync(NationID, ActiveValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ActivateDeactivateNationAsync(ByVal NationID As String, ByVal ActiveValue As String, ByVal userState As Object)
            If (Me.ActivateDeactivateNationOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateNationOperationCompleted = AddressOf Me.OnActivateDeactivateNationOperationCompleted
            End If
            ' This array must list the same two values in the same order as the blocking call;
            ' otherwise the background request would differ from the blocking one.
            Me.InvokeAsync("ActivateDeactivateNation", New Object() {NationID, ActiveValue}, Me.ActivateDeactivateNationOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateNationOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateNationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' As with the delete handler, there is no result to carry, so only the error, the
                ' cancellation flag and the caller state reach subscribers.
                RaiseEvent ActivateDeactivateNationCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadNations", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadNations(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean) As NationProperties()
            ' Both Booleans are sent unchanged. LoadNations(True, False) sends
            ' ActiveStatusRequired=True and IsActive=False as child elements of the wrapped
            ' request element, in that order.
            Dim results() As Object = Me.Invoke("LoadNations", New Object() {ActiveStatusRequired, IsActive})
            ' results(0) holds the deserialized return value. If it is Nothing, the cast yields
            ' Nothing rather than an empty array, so a caller should check for Nothing before
            ' reading Length or looping.
            Return CType(results(0),NationProperties())
        End Function
        
        '''<remarks/>
        Public Sub LoadNationsAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean)
            ' Forwards with Nothing as userState and keeps both flags in the same order as the
            ' blocking call.
            Me.LoadNationsAsync(ActiveStatusRequired, IsActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub LoadNationsAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadNationsOperationCompleted Is Nothing) Then
                Me.LoadNationsOperationCompleted = AddressOf Me.OnLoadNationsOperationCompleted
            End If
            ' The flags go into the array in the same order as in the blocking LoadNations; the
            ' cached handler receives the reply.
            Me.InvokeAsync("LoadNations", New Object() {ActiveStatusRequired, IsActive}, Me.LoadNationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadNationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadNationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed to LoadNationsCompletedEventArgs, so handlers
                ' read the returned nations from the event arguments, not from a return value.
                RaiseEvent LoadNationsCompleted(Me, New LoadNationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CheckNationExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckNationExists(ByVal Name As String) As Boolean
            ' Name is the only argument, and the reply's first value is the answer.
            Dim results() As Object = Me.Invoke("CheckNationExists", New Object() {Name})
            ' Option Strict Off lets CType convert the boxed reply: a boxed True becomes True, and
            ' a Nothing element would become False, so False alone does not show whether the reply
            ' was empty.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Sub CheckNationExistsAsync(ByVal Name As String)
            ' Forwards with Nothing as userState, which leaves the completion event without a
            ' caller tag.
            Me.CheckNationExistsAsync(Name, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub CheckNationExistsAsync(ByVal Name As String, ByVal userState As Object)
            If (Me.CheckNationExistsOperationCompleted Is Nothing) Then
                Me.CheckNationExistsOperationCompleted = AddressOf Me.OnCheckNationExistsOperationCompleted
            End If
            ' Name is the only argument for the background call as well; the cached handler raises
            ' CheckNationExistsCompleted when the reply arrives.
            Me.InvokeAsync("CheckNationExists", New Object() {Name}, Me.CheckNationExistsOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckNationExistsOperationCompleted(ByVal arg As Object)
            If (Not (Me.CheckNationExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer travels inside Results to
                ' CheckNationExistsCompletedEventArgs, along with the error and cancellation
                ' state.
                RaiseEvent CheckNationExistsCompleted(Me, New CheckNationExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadPriorities", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadPriorities() As PriorityProperties()
            ' New Object(-1) {} is an array whose upper bound is -1, which means it has no
            ' elements, matching the fact that LoadPriorities takes no parameters.
            Dim results() As Object = Me.Invoke("LoadPriorities", New Object(-1) {})
            ' If the reply contains, for example, three priorities, results(0) is a three-element
            ' PriorityProperties array and the cast returns it as is; a Nothing element is
            ' returned as Nothing.
            Return CType(results(0),PriorityProperties())
        End Function
        
        '''<remarks/>
        Public Sub LoadPrioritiesAsync()
            Me.LoadPrioritiesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub LoadPrioritiesAsync(ByVal userState As Object)
            If (Me.LoadPrioritiesOperationCompleted Is Nothing) Then
                Me.LoadPrioritiesOperationCompleted = AddressOf Me.OnLoadPrioritiesOperationCompleted
            End If
            ' The background call uses the same empty argument array, so the request carries only
            ' the operation's wrapper element.
            Me.InvokeAsync("LoadPriorities", New Object(-1) {}, Me.LoadPrioritiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadPrioritiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadPrioritiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The priorities reach handlers through the Results array inside
                ' LoadPrioritiesCompletedEventArgs.
                RaiseEvent LoadPrioritiesCompleted(Me, New LoadPrioritiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadSeverities", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadSeverities() As SeverityProperties()
            ' This follows the same pattern as LoadPriorities: no arguments, and the first reply
            ' value is cast to a SeverityProperties array, or to Nothing if the value is Nothing.
            Dim results() As Object = Me.Invoke("LoadSeverities", New Object(-1) {})
            Return CType(results(0),SeverityProperties())
        End Function
        
        '''<remarks/>
        Public Sub LoadSeveritiesAsync()
            Me.LoadSeveritiesAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub LoadSeveritiesAsync(ByVal userState As Object)
            If (Me.LoadSeveritiesOperationCompleted Is Nothing) Then
                Me.LoadSeveritiesOperationCompleted = AddressOf Me.OnLoadSeveritiesOperationCompleted
            End If
            ' An empty argument array and the cached handler are used, as for LoadPrioritiesAsync.
            Me.InvokeAsync("LoadSeverities", New Object(-1) {}, Me.LoadSeveritiesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadSeveritiesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadSeveritiesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The severities reach handlers through the Results array inside
                ' LoadSeveritiesCompletedEventArgs.
                RaiseEvent LoadSeveritiesCompleted(Me, New LoadSeveritiesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShiftIn", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftIn(ByVal UserID As String) As Boolean
            ' UserID is sent exactly as given, and the Boolean reply is cast from results(0); a
            ' Nothing value would convert to False.
            Dim results() As Object = Me.Invoke("ShiftIn", New Object() {UserID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Sub ShiftInAsync(ByVal UserID As String)
            ' Forwards with Nothing as userState; a caller that starts several shift-ins at once
            ' should use the two-argument overload with distinct states instead.
            Me.ShiftInAsync(UserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ShiftInAsync(ByVal UserID As String, ByVal userState As Object)
            If (Me.ShiftInOperationCompleted Is Nothing) Then
                Me.ShiftInOperationCompleted = AddressOf Me.OnShiftInOperationCompleted
            End If
            ' UserID is the only element, matching the blocking ShiftIn.
            Me.InvokeAsync("ShiftIn", New Object() {UserID}, Me.ShiftInOperationCompleted, userState)
        End Sub
        
        Private Sub OnShiftInOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShiftInCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' ShiftInCompletedEventArgs receives the Results array, so the Boolean outcome
                ' reaches the handler together with the error and cancellation flags.
                RaiseEvent ShiftInCompleted(Me, New ShiftInCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ShiftOut", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ShiftOut(ByVal UserID As String) As Boolean
            ' This is shaped like ShiftIn but targets a different operation name, and that string
            ' alone decides which operation the service receives.
            Dim results() As Object = Me.Invoke("ShiftOut", New Object() {UserID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Sub ShiftOutAsync(ByVal UserID As String)
            Me.ShiftOutAsync(UserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub ShiftOutAsync(ByVal UserID As String, ByVal userState As Object)
            If (Me.ShiftOutOperationCompleted Is Nothing) Then
                Me.ShiftOutOperationCompleted = AddressOf Me.OnShiftOutOperationCompleted
            End If
            ' UserID is the only argument; the cached handler raises ShiftOutCompleted when the
            ' call finishes.
            Me.InvokeAsync("ShiftOut", New Object() {UserID}, Me.ShiftOutOperationCompleted, userState)
        End Sub
        
        Private Sub OnShiftOutOperationCompleted(ByVal arg As Object)
            If (Not (Me.ShiftOutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome travels in Results to ShiftOutCompletedEventArgs; handlers
                ' are skipped entirely when none are attached.
                RaiseEvent ShiftOutCompleted(Me, New ShiftOutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsShiftOpen", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsShiftOpen(ByVal UserID As String) As Boolean
            ' UserID is sent and the Boolean reply is cast from results(0); a Nothing value would
            ' convert to False.
            Dim results() As Object = Me.Invoke("IsShiftOpen", New Object() {UserID})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Sub IsShiftOpenAsync(ByVal UserID As String)
            Me.IsShiftOpenAsync(UserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub IsShiftOpenAsync(ByVal UserID As String, ByVal userState As Object)
            If (Me.IsShiftOpenOperationCompleted Is Nothing) Then
                Me.IsShiftOpenOperationCompleted = AddressOf Me.OnIsShiftOpenOperationCompleted
            End If
            ' UserID is the only element; the reply comes back through the IsShiftOpenCompleted
            ' event rather than as a return value.
            Me.InvokeAsync("IsShiftOpen", New Object() {UserID}, Me.IsShiftOpenOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsShiftOpenOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsShiftOpenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer is carried in Results by IsShiftOpenCompletedEventArgs.
                RaiseEvent IsShiftOpenCompleted(Me, New IsShiftOpenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLoggingServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLoggingServices(ByVal IsActive As Boolean) As CallLoggingServiceProperties()
            ' Only the single IsActive flag is sent here, whereas LoadNations sends two Booleans;
            ' the first reply value is cast to a CallLoggingServiceProperties array.
            Dim results() As Object = Me.Invoke("LoadCallLoggingServices", New Object() {IsActive})
            Return CType(results(0),CallLoggingServiceProperties())
        End Function
        
        '''<remarks/>
        Public Sub LoadCallLoggingServicesAsync(ByVal IsActive As Boolean)
            Me.LoadCallLoggingServicesAsync(IsActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub LoadCallLoggingServicesAsync(ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadCallLoggingServicesOperationCompleted Is Nothing) Then
                Me.LoadCallLoggingServicesOperationCompleted = AddressOf Me.OnLoadCallLoggingServicesOperationCompleted
            End If
            ' IsActive is the only element, in step with the blocking call.
            Me.InvokeAsync("LoadCallLoggingServices", New Object() {IsActive}, Me.LoadCallLoggingServicesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLoggingServicesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLoggingServicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The service list reaches handlers through the Results array inside
                ' LoadCallLoggingServicesCompletedEventArgs.
                RaiseEvent LoadCallLoggingServicesCompleted(Me, New LoadCallLoggingServicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLoggingServiceID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLoggingServiceID(ByVal ServiceCode As String) As String
            ' ServiceCode is the only argument, and the string reply is read from results(0).
            Dim results() As Object = Me.Invoke("LoadCallLoggingServiceID", New Object() {ServiceCode})
            ' If the reply element is Nothing, the cast yields Nothing rather than an empty
            ' string, so callers comparing the result should allow for Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Sub LoadCallLoggingServiceIDAsync(ByVal ServiceCode As String)
            Me.LoadCallLoggingServiceIDAsync(ServiceCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub LoadCallLoggingServiceIDAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.LoadCallLoggingServiceIDOperationCompleted Is Nothing) Then
                Me.LoadCallLoggingServiceIDOperationCompleted = AddressOf Me.OnLoadCallLoggingServiceIDOperationCompleted
            End If
            ' ServiceCode is the only element; the string reply comes back through
            ' LoadCallLoggingServiceIDCompleted.
            Me.InvokeAsync("LoadCallLoggingServiceID", New Object() {ServiceCode}, Me.LoadCallLoggingServiceIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLoggingServiceIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLoggingServiceIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadCallLoggingServiceIDCompleted(Me, New LoadCallLoggingServiceIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddCallLoggingSupportCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddCallLoggingSupportCategory(ByVal objCLSupportCategoryProperty As CallLoggingSupportCategoryProperties) As Boolean
            ' The whole CallLoggingSupportCategoryProperties object is turned into XML by
            ' XmlSerializer for the request, so only members that XmlSerializer writes, such as
            ' public read/write properties and fields, reach the service.
            Dim results() As Object = Me.Invoke("AddCallLoggingSupportCategory", New Object() {objCLSupportCategoryProperty})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Sub AddCallLoggingSupportCategoryAsync(ByVal objCLSupportCategoryProperty As CallLoggingSupportCategoryProperties)
            Me.AddCallLoggingSupportCategoryAsync(objCLSupportCategoryProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub AddCallLoggingSupportCategoryAsync(ByVal objCLSupportCategoryProperty As CallLoggingSupportCategoryProperties, ByVal userState As Object)
            If (Me.AddCallLoggingSupportCategoryOperationCompleted Is Nothing) Then
                Me.AddCallLoggingSupportCategoryOperationCompleted = AddressOf Me.OnAddCallLoggingSupportCategoryOperationCompleted
            End If
            ' The same properties object is passed for the background call; it is serialized when
            ' the request is sent, so changing it before then can change what is sent.
            Me.InvokeAsync("AddCallLoggingSupportCategory", New Object() {objCLSupportCategoryProperty}, Me.AddCallLoggingSupportCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddCallLoggingSupportCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddCallLoggingSupportCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply of the add reaches handlers through Results in
                ' AddCallLoggingSupportCategoryCompletedEventArgs.
                RaiseEvent AddCallLoggingSupportCategoryCompleted(Me, New AddCallLoggingSupportCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditCallLoggingSupportCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditCallLoggingSupportCategory(ByVal objCLSupportCategoryProperty As CallLoggingSupportCategoryProperties) As Boolean
            ' Edit sends the same object type as Add, so the operation name string is the only
            ' thing that separates an edit from an add in the request.
            Dim results() As Object = Me.Invoke("EditCallLoggingSupportCategory", New Object() {objCLSupportCategoryProperty})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Sub EditCallLoggingSupportCategoryAsync(ByVal objCLSupportCategoryProperty As CallLoggingSupportCategoryProperties)
            Me.EditCallLoggingSupportCategoryAsync(objCLSupportCategoryProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub EditCallLoggingSupportCategoryAsync(ByVal objCLSupportCategoryProperty As CallLoggingSupportCategoryProperties, ByVal userState As Object)
            If (Me.EditCallLoggingSupportCategoryOperationCompleted Is Nothing) Then
                Me.EditCallLoggingSupportCategoryOperationCompleted = AddressOf Me.OnEditCallLoggingSupportCategoryOperationCompleted
            End If
            ' The properties object is again the only element; the cached handler raises
            ' EditCallLoggingSupportCategoryCompleted.
            Me.InvokeAsync("EditCallLoggingSupportCategory", New Object() {objCLSupportCategoryProperty}, Me.EditCallLoggingSupportCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditCallLoggingSupportCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditCallLoggingSupportCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply of the edit is carried in Results by its own event argument
                ' type.
                RaiseEvent EditCallLoggingSupportCategoryCompleted(Me, New EditCallLoggingSupportCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteCallLoggingSupportCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteCallLoggingSupportCategory(ByVal SupportCategoryID As String)
            ' SupportCategoryID is sent alone; there is no return value, and failures are thrown
            ' to the caller.
            Me.Invoke("DeleteCallLoggingSupportCategory", New Object() {SupportCategoryID})
        End Sub
        
        '''<remarks/>
        Public Sub DeleteCallLoggingSupportCategoryAsync(ByVal SupportCategoryID As String)
            Me.DeleteCallLoggingSupportCategoryAsync(SupportCategoryID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Sub DeleteCallLoggingSupportCategoryAsync(ByVal SupportCategoryID As String, ByVal userState As Object)
            If (Me.DeleteCallLoggingSupportCategoryOperationCompleted Is Nothing) Then
                Me.DeleteCallLoggingSupportCategoryOperationCompleted = AddressOf Me.OnDeleteCallLoggingSupportCategoryOperationCompleted
            End If
            ' SupportCategoryID is the only element, matching the blocking delete.
            Me.InvokeAsync("DeleteCallLoggingSupportCategory", New Object() {SupportCategoryID}, Me.DeleteCallLoggingSupportCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteCallLoggingSupportCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteCallLoggingSupportCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The delete returns nothing, so only the error, cancellation and userState are
                ' passed on, through the plain AsyncCompletedEventArgs.
                RaiseEvent DeleteCallLoggingSupportCategoryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateCallLoggingSupportCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateCallLoggingSupportCategory(ByVal SupportCategoryID As String, ByVal ActiveValue As String)
            ' The values are sent in the order SupportCategoryID, ActiveValue; as with
            ' ActivateDeactivateNation, the positions in the array decide which parameter each
            ' value fills.
            Me.Invoke("ActivateDeactivateCallLoggingSupportCategory", New Object() {SupportCategoryID, ActiveValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateCallLoggingSupportCategoryAsync(ByVal SupportCategoryID As String, ByVal ActiveValue As String)
            ' Supplies Nothing as userState and forwards to the overload that also takes a
            ' userState, keeping the two strings in the same order.
            Me.ActivateDeactivateCallLoggingSupportCategoryAsync(SupportCategoryID, ActiveValue, Nothing)
        End Sub
        
    End Class
    
End Namespace
