' Client-side SOAP proxy calls for a help-desk web service: each public method packs its arguments
' into an object array and passes it, with the operation name, to the inherited Invoke or
' InvokeAsync, which serializes a document/literal wrapped request, sends it and deserializes the
' reply. Synchronous Functions block and return element 0 of the reply array cast to the declared
' type, while Sub operations discard the reply. Most operations also have an async pair: a short
' overload that forwards Nothing as user state, and a full overload that lazily caches a
' completion delegate in a per-operation field. A private callback then turns the base class's
' InvokeCompletedEventArgs into that operation's Completed event. The cached delegates and the
' events belong to the proxy instance and are shared by every call of the same operation on it.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditAllUsers", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditAllUsers(ByVal objUserProperty As UserProperties) As Boolean
            ' Invoke finds this proxy method by the string name, so the string must match the VB
            ' method name exactly. The array is matched by position to the declared parameters,
            ' producing an objUserProperty element inside a wrapped EditAllUsers element, sent
            ' with the SOAPAction named in the attribute above. A SOAP fault or transport error is
            ' thrown from this call rather than returned.
            Dim results() As Object = Me.Invoke("EditAllUsers", New Object() {objUserProperty})
            ' With no ByRef parameters, the reply array holds only the return value at index 0,
            ' which the explicit CType unboxes to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditAllUsersAsync(ByVal objUserProperty As UserProperties)
            ' Nothing as user state means the completion event's UserState is Nothing, so a caller
            ' with several overlapping calls cannot tell their completions apart through it.
            Me.EditAllUsersAsync(objUserProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditAllUsersAsync(ByVal objUserProperty As UserProperties, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so later calls
            ' reuse the same instance instead of building a new one each time.
            If (Me.EditAllUsersOperationCompleted Is Nothing) Then
                Me.EditAllUsersOperationCompleted = AddressOf Me.OnEditAllUsersOperationCompleted
            End If
            ' Returns at once; the reply, error or cancellation arrives later through the cached
            ' callback, and userState is carried through unchanged so it can be matched in the
            ' event args or passed to CancelAsync.
            Me.InvokeAsync("EditAllUsers", New Object() {objUserProperty}, Me.EditAllUsersOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditAllUsersOperationCompleted(ByVal arg As Object)
            ' arg is the InvokeCompletedEventArgs built by the base class. This test on the
            ' event's implicit backing field skips the cast and the args construction when nobody
            ' has subscribed, so the outcome of an unobserved call, including its error, is
            ' dropped silently.
            If (Not (Me.EditAllUsersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is forwarded whole, together with the error, cancellation flag and user
                ' state, and subscribers receive this proxy as sender.
                RaiseEvent EditAllUsersCompleted(Me, New EditAllUsersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTicket(ByVal objTicketProperty As TicketProperties, ByVal Attachments As String) As TicketProperties
            ' The array order objTicketProperty then Attachments must follow the declaration, or
            ' values would be serialized under the wrong element names. Attachments travels as a
            ' plain string element.
            Dim results() As Object = Me.Invoke("AddTicket", New Object() {objTicketProperty, Attachments})
            ' The returned TicketProperties is a new object deserialized from the reply, not the
            ' instance passed in, so server-side changes are visible only through the return
            ' value.
            Return CType(results(0),TicketProperties)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddTicketAsync(ByVal objTicketProperty As TicketProperties, ByVal Attachments As String)
            ' Forwards with Nothing as user state, like the other short overloads.
            Me.AddTicketAsync(objTicketProperty, Attachments, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddTicketAsync(ByVal objTicketProperty As TicketProperties, ByVal Attachments As String, ByVal userState As Object)
            ' Lazily caches the AddTicket callback so all AddTicket calls on this proxy share one
            ' delegate.
            If (Me.AddTicketOperationCompleted Is Nothing) Then
                Me.AddTicketOperationCompleted = AddressOf Me.OnAddTicketOperationCompleted
            End If
            ' Sends the same two-element argument array as the synchronous AddTicket, in the same
            ' order.
            Me.InvokeAsync("AddTicket", New Object() {objTicketProperty, Attachments}, Me.AddTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddTicketOperationCompleted(ByVal arg As Object)
            ' Without subscribers to AddTicketCompleted, the returned ticket and any error are
            ' discarded.
            If (Not (Me.AddTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results carries the deserialized TicketProperties at index 0 for the typed args.
                RaiseEvent AddTicketCompleted(Me, New AddTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CloseTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CloseTicket(ByVal TicketID As String, ByVal ClosedByUserID As String)
            ' The operation returns nothing, so Invoke's result array is ignored. The call still
            ' blocks until the response arrives and throws on a fault.
            Me.Invoke("CloseTicket", New Object() {TicketID, ClosedByUserID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CloseTicketAsync(ByVal TicketID As String, ByVal ClosedByUserID As String)
            ' TicketID and ClosedByUserID are both plain strings; swapping them compiles silently
            ' but sends each value under the other's element name.
            Me.CloseTicketAsync(TicketID, ClosedByUserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CloseTicketAsync(ByVal TicketID As String, ByVal ClosedByUserID As String, ByVal userState As Object)
            If (Me.CloseTicketOperationCompleted Is Nothing) Then
                Me.CloseTicketOperationCompleted = AddressOf Me.OnCloseTicketOperationCompleted
            End If
            ' Argument order here must match the synchronous CloseTicket for the request to
            ' serialize correctly.
            Me.InvokeAsync("CloseTicket", New Object() {TicketID, ClosedByUserID}, Me.CloseTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloseTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.CloseTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value there is nothing to wrap, so plain AsyncCompletedEventArgs
                ' carries only the error, cancellation flag and user state.
                RaiseEvent CloseTicketCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UpdateTicketLastViewedByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UpdateTicketLastViewedByUserID(ByVal TicketID As String, ByVal ViewedByUserID As String)
            ' Like CloseTicket, a void operation taking two string IDs whose positions decide
            ' which element each is sent as.
            Me.Invoke("UpdateTicketLastViewedByUserID", New Object() {TicketID, ViewedByUserID})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketLastViewedByUserIDAsync(ByVal TicketID As String, ByVal ViewedByUserID As String)
            ' Forwards with Nothing as user state.
            Me.UpdateTicketLastViewedByUserIDAsync(TicketID, ViewedByUserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateTicketLastViewedByUserIDAsync(ByVal TicketID As String, ByVal ViewedByUserID As String, ByVal userState As Object)
            ' Cached on first async use, like the other operation callbacks.
            If (Me.UpdateTicketLastViewedByUserIDOperationCompleted Is Nothing) Then
                Me.UpdateTicketLastViewedByUserIDOperationCompleted = AddressOf Me.OnUpdateTicketLastViewedByUserIDOperationCompleted
            End If
            ' The completion arrives through the cached delegate; no result is expected.
            Me.InvokeAsync("UpdateTicketLastViewedByUserID", New Object() {TicketID, ViewedByUserID}, Me.UpdateTicketLastViewedByUserIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateTicketLastViewedByUserIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateTicketLastViewedByUserIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with plain AsyncCompletedEventArgs because the operation has no result.
                RaiseEvent UpdateTicketLastViewedByUserIDCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LockTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LockTicket(ByVal objTicketLockProperty As LockProperties)
            ' The whole LockProperties object is serialized as a single objTicketLockProperty
            ' element; its members decide what the server receives.
            Me.Invoke("LockTicket", New Object() {objTicketLockProperty})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LockTicketAsync(ByVal objTicketLockProperty As LockProperties)
            ' Forwards with Nothing as user state.
            Me.LockTicketAsync(objTicketLockProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LockTicketAsync(ByVal objTicketLockProperty As LockProperties, ByVal userState As Object)
            If (Me.LockTicketOperationCompleted Is Nothing) Then
                ' Each operation keeps its own cached delegate, so lock and unlock completions
                ' never share a callback.
                Me.LockTicketOperationCompleted = AddressOf Me.OnLockTicketOperationCompleted
            End If
            ' The result is reported only through the LockTicketCompleted event.
            Me.InvokeAsync("LockTicket", New Object() {objTicketLockProperty}, Me.LockTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnLockTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.LockTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no payload beyond the error, cancellation flag and user state.
                RaiseEvent LockTicketCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UnlockTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub UnlockTicket(ByVal objTicketLockProperty As LockProperties)
            ' Takes the same LockProperties type as LockTicket, serialized under the same element
            ' name objTicketLockProperty.
            Me.Invoke("UnlockTicket", New Object() {objTicketLockProperty})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnlockTicketAsync(ByVal objTicketLockProperty As LockProperties)
            ' Forwards with Nothing as user state.
            Me.UnlockTicketAsync(objTicketLockProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UnlockTicketAsync(ByVal objTicketLockProperty As LockProperties, ByVal userState As Object)
            If (Me.UnlockTicketOperationCompleted Is Nothing) Then
                Me.UnlockTicketOperationCompleted = AddressOf Me.OnUnlockTicketOperationCompleted
            End If
            ' Sends UnlockTicket with the same argument shape LockTicketAsync uses.
            Me.InvokeAsync("UnlockTicket", New Object() {objTicketLockProperty}, Me.UnlockTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnUnlockTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.UnlockTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no result; the event only signals completion or failure.
                RaiseEvent UnlockTicketCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsTicketLocked", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsTicketLocked(ByVal TicketID As String) As Boolean
            ' Sends one TicketID string element and blocks until the server answers.
            Dim results() As Object = Me.Invoke("IsTicketLocked", New Object() {TicketID})
            ' Element 0 is the server's Boolean answer, unboxed by CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsTicketLockedAsync(ByVal TicketID As String)
            ' Forwards with Nothing as user state.
            Me.IsTicketLockedAsync(TicketID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsTicketLockedAsync(ByVal TicketID As String, ByVal userState As Object)
            If (Me.IsTicketLockedOperationCompleted Is Nothing) Then
                Me.IsTicketLockedOperationCompleted = AddressOf Me.OnIsTicketLockedOperationCompleted
            End If
            ' The Boolean answer arrives later inside the Results array of the completion args.
            Me.InvokeAsync("IsTicketLocked", New Object() {TicketID}, Me.IsTicketLockedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsTicketLockedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsTicketLockedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed to the typed args, which expose the Boolean
                ' answer.
                RaiseEvent IsTicketLockedCompleted(Me, New IsTicketLockedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddResponseToTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddResponseToTicket(ByVal objTicketResponseProperty As ResponseProperties, <System.Xml.Serialization.XmlElementAttribute("CloseTicket")> ByVal CloseTicket1 As Boolean, ByVal Attachments As String) As ResponseProperties
            ' The XmlElement attribute sends CloseTicket1 under the element name CloseTicket, so
            ' renaming the VB parameter leaves the message unchanged, but editing the attribute
            ' changes it. For example, (resp, True, "a.txt") is sent as objTicketResponseProperty,
            ' CloseTicket=true and Attachments="a.txt", in that order, inside an
            ' AddResponseToTicket element.
            Dim results() As Object = Me.Invoke("AddResponseToTicket", New Object() {objTicketResponseProperty, CloseTicket1, Attachments})
            ' As with AddTicket, the returned ResponseProperties is a freshly deserialized object
            ' separate from the argument.
            Return CType(results(0),ResponseProperties)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddResponseToTicketAsync(ByVal objTicketResponseProperty As ResponseProperties, ByVal CloseTicket1 As Boolean, ByVal Attachments As String)
            ' The Boolean is passed positionally, so it still serializes as the CloseTicket
            ' element.
            Me.AddResponseToTicketAsync(objTicketResponseProperty, CloseTicket1, Attachments, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddResponseToTicketAsync(ByVal objTicketResponseProperty As ResponseProperties, ByVal CloseTicket1 As Boolean, ByVal Attachments As String, ByVal userState As Object)
            If (Me.AddResponseToTicketOperationCompleted Is Nothing) Then
                Me.AddResponseToTicketOperationCompleted = AddressOf Me.OnAddResponseToTicketOperationCompleted
            End If
            ' The argument array must keep the same three-element order as the synchronous call.
            Me.InvokeAsync("AddResponseToTicket", New Object() {objTicketResponseProperty, CloseTicket1, Attachments}, Me.AddResponseToTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddResponseToTicketOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddResponseToTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results index 0 holds the deserialized ResponseProperties for subscribers.
                RaiseEvent AddResponseToTicketCompleted(Me, New AddResponseToTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadTicketResponses", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadTicketResponses(ByVal TicketID As String) As ResponseProperties()
            ' One string argument; the reply's single element is a whole sequence of responses.
            Dim results() As Object = Me.Invoke("LoadTicketResponses", New Object() {TicketID})
            ' Index 0 is the entire ResponseProperties array, so CType casts the array itself
            ' rather than picking its first response.
            Return CType(results(0),ResponseProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadTicketResponsesAsync(ByVal TicketID As String)
            ' Forwards with Nothing as user state.
            Me.LoadTicketResponsesAsync(TicketID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadTicketResponsesAsync(ByVal TicketID As String, ByVal userState As Object)
            If (Me.LoadTicketResponsesOperationCompleted Is Nothing) Then
                Me.LoadTicketResponsesOperationCompleted = AddressOf Me.OnLoadTicketResponsesOperationCompleted
            End If
            ' The response array arrives inside the Results array of the completion args.
            Me.InvokeAsync("LoadTicketResponses", New Object() {TicketID}, Me.LoadTicketResponsesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadTicketResponsesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadTicketResponsesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the outer Results array, whose element 0 is the
                ' ResponseProperties array.
                RaiseEvent LoadTicketResponsesCompleted(Me, New LoadTicketResponsesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddTicketAttachments", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddTicketAttachments(ByVal objTicketAttachmentProperty As AttachmentProperties) As AttachmentProperties
            ' One AttachmentProperties element is sent, and the call blocks until the reply
            ' arrives.
            Dim results() As Object = Me.Invoke("AddTicketAttachments", New Object() {objTicketAttachmentProperty})
            ' The reply is deserialized into a new AttachmentProperties and returned from index 0.
            Return CType(results(0),AttachmentProperties)
        End Function
        
    End Class
    
End Namespace
