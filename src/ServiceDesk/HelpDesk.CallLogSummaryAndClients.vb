' Client-side SOAP calls to a help-desk web service covering call-logging support categories, the
' call-log summary and client records. Most operations follow one pattern. A synchronous method
' packs its arguments into an object array in parameter order, calls the base class Invoke, and
' casts the first returned element. An Async overload without userState forwards Nothing to the
' one that takes it, and that overload lazily stores a callback delegate in a per-instance field
' before calling InvokeAsync. A private completion handler then turns the framework's
' InvokeCompletedEventArgs into the event's argument type and raises the matching Completed event,
' so the operation name string, the argument order and these fields must stay in step across all
' three or four members of each operation.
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
        
        ''' <summary>
        ''' Starts the call without blocking, so the caller learns the outcome only through the
        ''' ActivateDeactivateCallLoggingSupportCategoryCompleted event. Both the ID and the active
        ''' value travel as strings exactly as given, with no conversion or checking on this side.
        ''' </summary>
        Public Overloads Sub ActivateDeactivateCallLoggingSupportCategoryAsync(ByVal SupportCategoryID As String, ByVal ActiveValue As String, ByVal userState As Object)
            ' The delegate is built on the first asynchronous call and kept in the field, so every
            ' later call of this operation on the same instance reuses one delegate pointing at
            ' the same handler.
            If (Me.ActivateDeactivateCallLoggingSupportCategoryOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateCallLoggingSupportCategoryOperationCompleted = AddressOf Me.OnActivateDeactivateCallLoggingSupportCategoryOperationCompleted
            End If
            ' The name string is how the base class finds the operation's SOAP metadata, and the
            ' array is matched to its parameters by position, ID first and value second. userState
            ' comes back unchanged in the completion arguments, which lets a caller with several
            ' calls in flight tell them apart.
            Me.InvokeAsync("ActivateDeactivateCallLoggingSupportCategory", New Object() {SupportCategoryID, ActiveValue}, Me.ActivateDeactivateCallLoggingSupportCategoryOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Called by the base class when the request finishes; arg carries the framework's
        ''' InvokeCompletedEventArgs, which the cast below relies on.
        ''' </summary>
        Private Sub OnActivateDeactivateCallLoggingSupportCategoryOperationCompleted(ByVal arg As Object)
            ' Checks the hidden backing field Visual Basic creates for the event, which stays
            ' Nothing until a handler is added. With no subscriber, the outcome, including any
            ' error, is silently discarded.
            If (Not (Me.ActivateDeactivateCallLoggingSupportCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The operation returns nothing, so only Error, Cancelled and UserState are
                ' forwarded in a plain AsyncCompletedEventArgs. On this path a SOAP fault arrives
                ' in Error instead of being thrown.
                RaiseEvent ActivateDeactivateCallLoggingSupportCategoryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal with wrapped parameters: the arguments become child elements of one
        ''' request element named after the operation, and the reply is unwrapped the same way
        ''' before results are returned.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLoggingSupportCategoriesNames", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLoggingSupportCategoriesNames(ByVal CLServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean) As CallLoggingSupportCategoryProperties()
            ' Invoke blocks the calling thread until the reply arrives and throws if the service
            ' answers with a fault or the transport fails, so this method either returns a value
            ' or raises.
            Dim results() As Object = Me.Invoke("LoadCallLoggingSupportCategoriesNames", New Object() {CLServiceID, OnlyActiveSupportCategories})
            ' Element 0 of the results array holds the operation's return value. If it is Nothing,
            ' the cast yields a Nothing array, so callers should check before looping.
            Return CType(results(0),CallLoggingSupportCategoryProperties())
        End Function
        
        ''' <summary>
        ''' Same request with userState Nothing, for callers that never run two of these at once.
        ''' </summary>
        Public Overloads Sub LoadCallLoggingSupportCategoriesNamesAsync(ByVal CLServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean)
            Me.LoadCallLoggingSupportCategoriesNamesAsync(CLServiceID, OnlyActiveSupportCategories, Nothing)
        End Sub
        
        ''' <summary>
        ''' The integer service ID and the active-only flag are sent as typed values, unlike the
        ''' string IDs some other operations take.
        ''' </summary>
        Public Overloads Sub LoadCallLoggingSupportCategoriesNamesAsync(ByVal CLServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean, ByVal userState As Object)
            If (Me.LoadCallLoggingSupportCategoriesNamesOperationCompleted Is Nothing) Then
                Me.LoadCallLoggingSupportCategoriesNamesOperationCompleted = AddressOf Me.OnLoadCallLoggingSupportCategoriesNamesOperationCompleted
            End If
            ' Example: calling with (3, True, tag) sends {3, True} and later raises
            ' LoadCallLoggingSupportCategoriesNamesCompleted with tag as its UserState.
            Me.InvokeAsync("LoadCallLoggingSupportCategoriesNames", New Object() {CLServiceID, OnlyActiveSupportCategories}, Me.LoadCallLoggingSupportCategoriesNamesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the names lookup; it only does work when someone has subscribed
        ''' to the Completed event.
        ''' </summary>
        Private Sub OnLoadCallLoggingSupportCategoriesNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLoggingSupportCategoriesNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Unlike the operations without a return value, the Results array is passed to the
                ' typed event arguments so the returned array reaches the subscriber together with
                ' the error and cancellation flags.
                RaiseEvent LoadCallLoggingSupportCategoriesNamesCompleted(Me, New LoadCallLoggingSupportCategoriesNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped document/literal binding as the other operations; here the reply body holds
        ''' a single string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLoggingSupportCategoryName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLoggingSupportCategoryName(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean) As String
            Dim results() As Object = Me.Invoke("LoadCallLoggingSupportCategoryName", New Object() {SupportCategoryID, OnlyActiveSupportCategories})
            ' A Nothing in results(0) stays Nothing after the cast, so callers should test for it
            ' before using string members.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadCallLoggingSupportCategoryNameAsync(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean)
            ' Forwards with userState Nothing; the parameter order is unchanged.
            Me.LoadCallLoggingSupportCategoryNameAsync(SupportCategoryID, OnlyActiveSupportCategories, Nothing)
        End Sub
        
        Public Overloads Sub LoadCallLoggingSupportCategoryNameAsync(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean, ByVal userState As Object)
            If (Me.LoadCallLoggingSupportCategoryNameOperationCompleted Is Nothing) Then
                Me.LoadCallLoggingSupportCategoryNameOperationCompleted = AddressOf Me.OnLoadCallLoggingSupportCategoryNameOperationCompleted
            End If
            ' Sends the category ID and flag in the same order as the synchronous call, because
            ' both paths resolve metadata through the same operation name.
            Me.InvokeAsync("LoadCallLoggingSupportCategoryName", New Object() {SupportCategoryID, OnlyActiveSupportCategories}, Me.LoadCallLoggingSupportCategoryNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLoggingSupportCategoryNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLoggingSupportCategoryNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadCallLoggingSupportCategoryNameCompleted(Me, New LoadCallLoggingSupportCategoryNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ActiveStatusRequired and IsActive go to the service as two separate flags. This client
        ''' neither combines nor validates them; any filtering they cause is up to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLoggingSupportCategories", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLoggingSupportCategories(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean) As CallLoggingSupportCategoryProperties()
            ' Example: LoadCallLoggingSupportCategories(False, True) still sends both values, as
            ' {False, True} in that order, even when the first flag is False.
            Dim results() As Object = Me.Invoke("LoadCallLoggingSupportCategories", New Object() {ActiveStatusRequired, IsActive})
            Return CType(results(0),CallLoggingSupportCategoryProperties())
        End Function
        
        Public Overloads Sub LoadCallLoggingSupportCategoriesAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean)
            Me.LoadCallLoggingSupportCategoriesAsync(ActiveStatusRequired, IsActive, Nothing)
        End Sub
        
        Public Overloads Sub LoadCallLoggingSupportCategoriesAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadCallLoggingSupportCategoriesOperationCompleted Is Nothing) Then
                Me.LoadCallLoggingSupportCategoriesOperationCompleted = AddressOf Me.OnLoadCallLoggingSupportCategoriesOperationCompleted
            End If
            ' The two flags are forwarded unchanged, with the shared delegate routing completion
            ' to the handler below.
            Me.InvokeAsync("LoadCallLoggingSupportCategories", New Object() {ActiveStatusRequired, IsActive}, Me.LoadCallLoggingSupportCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLoggingSupportCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLoggingSupportCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed to the typed event arguments, so subscribers see the
                ' returned categories or the error.
                RaiseEvent LoadCallLoggingSupportCategoriesCompleted(Me, New LoadCallLoggingSupportCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The support category ID is a String here, but an Integer in
        ''' LoadCallLoggingSupportCategoryName, so callers must convert between the two forms
        ''' themselves.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsCallLogSupportCategoryUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsCallLogSupportCategoryUsed(ByVal SupportCategoryID As String) As Boolean
            ' A single-element array, since the operation takes one argument.
            Dim results() As Object = Me.Invoke("IsCallLogSupportCategoryUsed", New Object() {SupportCategoryID})
            ' In Visual Basic, CType of Nothing to Boolean gives False, so an absent value would
            ' read as "not used" rather than fail.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsCallLogSupportCategoryUsedAsync(ByVal SupportCategoryID As String)
            Me.IsCallLogSupportCategoryUsedAsync(SupportCategoryID, Nothing)
        End Sub
        
        Public Overloads Sub IsCallLogSupportCategoryUsedAsync(ByVal SupportCategoryID As String, ByVal userState As Object)
            If (Me.IsCallLogSupportCategoryUsedOperationCompleted Is Nothing) Then
                Me.IsCallLogSupportCategoryUsedOperationCompleted = AddressOf Me.OnIsCallLogSupportCategoryUsedOperationCompleted
            End If
            ' The one-element array mirrors the synchronous call; userState is passed through for
            ' correlation.
            Me.InvokeAsync("IsCallLogSupportCategoryUsed", New Object() {SupportCategoryID}, Me.IsCallLogSupportCategoryUsedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsCallLogSupportCategoryUsedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsCallLogSupportCategoryUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results so the Boolean answer reaches the subscriber through the
                ' typed event arguments.
                RaiseEvent IsCallLogSupportCategoryUsedCompleted(Me, New IsCallLogSupportCategoryUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' An operation with no parameters and no return value; the request element is empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddAllCallLogsIntoSummaryTable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddAllCallLogsIntoSummaryTable()
            ' New Object(-1) {} creates an array whose upper bound is -1, that is zero elements,
            ' matching the empty parameter list. The array Invoke returns is ignored.
            Me.Invoke("AddAllCallLogsIntoSummaryTable", New Object(-1) {})
        End Sub
        
        Public Overloads Sub AddAllCallLogsIntoSummaryTableAsync()
            ' Forwards with userState Nothing.
            Me.AddAllCallLogsIntoSummaryTableAsync(Nothing)
        End Sub
        
        Public Overloads Sub AddAllCallLogsIntoSummaryTableAsync(ByVal userState As Object)
            If (Me.AddAllCallLogsIntoSummaryTableOperationCompleted Is Nothing) Then
                Me.AddAllCallLogsIntoSummaryTableOperationCompleted = AddressOf Me.OnAddAllCallLogsIntoSummaryTableOperationCompleted
            End If
            ' Sends the same empty argument array asynchronously; completion reports only error,
            ' cancellation and user state.
            Me.InvokeAsync("AddAllCallLogsIntoSummaryTable", New Object(-1) {}, Me.AddAllCallLogsIntoSummaryTableOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAllCallLogsIntoSummaryTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAllCallLogsIntoSummaryTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No Results are forwarded, because there is no return value to carry.
                RaiseEvent AddAllCallLogsIntoSummaryTableCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four values go out in signature order: the two Boolean flags first, then ClientID and
        ''' RegionID.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLogsFromSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLogsFromSummary(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenCallLogs As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer) As CallLogSummaryProperties()
            ' Example: LoadCallLogsFromSummary(True, True, 12, 4) sends {True, True, 12, 4}.
            ' Swapping the two Integer IDs would still compile and run but would send each value
            ' under the other's element.
            Dim results() As Object = Me.Invoke("LoadCallLogsFromSummary", New Object() {OpenOrClosedRequired, IsOpenCallLogs, ClientID, RegionID})
            Return CType(results(0),CallLogSummaryProperties())
        End Function
        
        Public Overloads Sub LoadCallLogsFromSummaryAsync(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenCallLogs As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer)
            ' Forwards all four filters unchanged with userState Nothing.
            Me.LoadCallLogsFromSummaryAsync(OpenOrClosedRequired, IsOpenCallLogs, ClientID, RegionID, Nothing)
        End Sub
        
        Public Overloads Sub LoadCallLogsFromSummaryAsync(ByVal OpenOrClosedRequired As Boolean, ByVal IsOpenCallLogs As Boolean, ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal userState As Object)
            If (Me.LoadCallLogsFromSummaryOperationCompleted Is Nothing) Then
                Me.LoadCallLogsFromSummaryOperationCompleted = AddressOf Me.OnLoadCallLogsFromSummaryOperationCompleted
            End If
            ' Same four arguments in the same order as the synchronous call, plus the shared
            ' completion delegate and the caller's state.
            Me.InvokeAsync("LoadCallLogsFromSummary", New Object() {OpenOrClosedRequired, IsOpenCallLogs, ClientID, RegionID}, Me.LoadCallLogsFromSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLogsFromSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLogsFromSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results go to the typed event arguments, which carry the summary rows back to
                ' the subscriber.
                RaiseEvent LoadCallLogsFromSummaryCompleted(Me, New LoadCallLogsFromSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Nine parameters in runs of the same type: five Integers, two Booleans, then two more
        ''' Integers. Only their position ties each value to its SOAP element, so reordering the
        ''' signature or the array shifts values without any error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadCallLogsByFilterFromSummary", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadCallLogsByFilterFromSummary(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal CallLogID As Integer, ByVal AllCallLogs As Boolean, ByVal ClosedCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer) As CallLogSummaryProperties()
            ' The array mirrors the signature exactly. For example, ClientID 7, RegionID 2,
            ' ServiceID 0, SupportCategoryID 0, CallLogID 0, AllCallLogs True, ClosedCallLogs
            ' False, LoginUserClientID 7, LoginUserRegionID 2 is sent as {7, 2, 0, 0, 0, True,
            ' False, 7, 2}.
            Dim results() As Object = Me.Invoke("LoadCallLogsByFilterFromSummary", New Object() {ClientID, RegionID, ServiceID, SupportCategoryID, CallLogID, AllCallLogs, ClosedCallLogs, LoginUserClientID, LoginUserRegionID})
            ' Element 0 is cast to the summary array; a Nothing reply yields a Nothing array.
            Return CType(results(0),CallLogSummaryProperties())
        End Function
        
        Public Overloads Sub LoadCallLogsByFilterFromSummaryAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal CallLogID As Integer, ByVal AllCallLogs As Boolean, ByVal ClosedCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer)
            ' Passes all nine filters through in the same order, adding Nothing as userState.
            Me.LoadCallLogsByFilterFromSummaryAsync(ClientID, RegionID, ServiceID, SupportCategoryID, CallLogID, AllCallLogs, ClosedCallLogs, LoginUserClientID, LoginUserRegionID, Nothing)
        End Sub
        
        Public Overloads Sub LoadCallLogsByFilterFromSummaryAsync(ByVal ClientID As Integer, ByVal RegionID As Integer, ByVal ServiceID As Integer, ByVal SupportCategoryID As Integer, ByVal CallLogID As Integer, ByVal AllCallLogs As Boolean, ByVal ClosedCallLogs As Boolean, ByVal LoginUserClientID As Integer, ByVal LoginUserRegionID As Integer, ByVal userState As Object)
            If (Me.LoadCallLogsByFilterFromSummaryOperationCompleted Is Nothing) Then
                Me.LoadCallLogsByFilterFromSummaryOperationCompleted = AddressOf Me.OnLoadCallLogsByFilterFromSummaryOperationCompleted
            End If
            ' The asynchronous array must keep exactly the synchronous order, because both are
            ' matched by position to the same operation's parameters.
            Me.InvokeAsync("LoadCallLogsByFilterFromSummary", New Object() {ClientID, RegionID, ServiceID, SupportCategoryID, CallLogID, AllCallLogs, ClosedCallLogs, LoginUserClientID, LoginUserRegionID}, Me.LoadCallLogsByFilterFromSummaryOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadCallLogsByFilterFromSummaryOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadCallLogsByFilterFromSummaryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the results on so subscribers receive the filtered summary rows.
                RaiseEvent LoadCallLogsByFilterFromSummaryCompleted(Me, New LoadCallLogsByFilterFromSummaryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a whole ClientProperties object, which the XML serializer writes as a nested
        ''' element; only the members it serializes reach the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddClient(ByVal objClientProperty As ClientProperties) As String
            ' Invoke throws before any cast if serializing objClientProperty fails or the service
            ' returns a fault.
            Dim results() As Object = Me.Invoke("AddClient", New Object() {objClientProperty})
            ' The reply is read as a String; any further meaning is left to the caller.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub AddClientAsync(ByVal objClientProperty As ClientProperties)
            ' Forwards the same object with userState Nothing.
            Me.AddClientAsync(objClientProperty, Nothing)
        End Sub
        
        Public Overloads Sub AddClientAsync(ByVal objClientProperty As ClientProperties, ByVal userState As Object)
            If (Me.AddClientOperationCompleted Is Nothing) Then
                Me.AddClientOperationCompleted = AddressOf Me.OnAddClientOperationCompleted
            End If
            ' The object is captured in the argument array when the call starts. Changing it
            ' before the request is sent may change what is serialized.
            Me.InvokeAsync("AddClient", New Object() {objClientProperty}, Me.AddClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddClientOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is forwarded so the returned string reaches the subscriber.
                RaiseEvent AddClientCompleted(Me, New AddClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same object-based request as AddClient, but the reply is a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditClient(ByVal objClientProperty As ClientProperties) As Boolean
            Dim results() As Object = Me.Invoke("EditClient", New Object() {objClientProperty})
            ' A Nothing reply would cast to False, which is indistinguishable from a service
            ' answer of False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EditClientAsync(ByVal objClientProperty As ClientProperties)
            Me.EditClientAsync(objClientProperty, Nothing)
        End Sub
        
        Public Overloads Sub EditClientAsync(ByVal objClientProperty As ClientProperties, ByVal userState As Object)
            If (Me.EditClientOperationCompleted Is Nothing) Then
                Me.EditClientOperationCompleted = AddressOf Me.OnEditClientOperationCompleted
            End If
            ' Sends the ClientProperties object asynchronously under the EditClient operation
            ' name.
            Me.InvokeAsync("EditClient", New Object() {objClientProperty}, Me.EditClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditClientOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results so the Boolean outcome is available to subscribers.
                RaiseEvent EditClientCompleted(Me, New EditClientCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ClientID is a String here, but an Integer in the summary queries, so callers convert as
        ''' needed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteClient(ByVal ClientID As String)
            ' With no return value, the results array is discarded; failure shows up only as a
            ' thrown exception.
            Me.Invoke("DeleteClient", New Object() {ClientID})
        End Sub
        
        Public Overloads Sub DeleteClientAsync(ByVal ClientID As String)
            ' Forwards with userState Nothing.
            Me.DeleteClientAsync(ClientID, Nothing)
        End Sub
        
        Public Overloads Sub DeleteClientAsync(ByVal ClientID As String, ByVal userState As Object)
            If (Me.DeleteClientOperationCompleted Is Nothing) Then
                Me.DeleteClientOperationCompleted = AddressOf Me.OnDeleteClientOperationCompleted
            End If
            ' Sends the single ID asynchronously; completion carries no result, only error,
            ' cancellation and state.
            Me.InvokeAsync("DeleteClient", New Object() {ClientID}, Me.DeleteClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteClientOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A plain AsyncCompletedEventArgs is enough, because there is no returned value to
                ' expose.
                RaiseEvent DeleteClientCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both the client ID and ActiveValue are strings sent as given, matching the support
        ''' category variant of this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateClient", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateClient(ByVal ClientID As String, ByVal ActiveValue As String)
            ' No value comes back, so success is shown only by the absence of an exception.
            Me.Invoke("ActivateDeactivateClient", New Object() {ClientID, ActiveValue})
        End Sub
        
        Public Overloads Sub ActivateDeactivateClientAsync(ByVal ClientID As String, ByVal ActiveValue As String)
            ' Forwards both strings with userState Nothing.
            Me.ActivateDeactivateClientAsync(ClientID, ActiveValue, Nothing)
        End Sub
        
        Public Overloads Sub ActivateDeactivateClientAsync(ByVal ClientID As String, ByVal ActiveValue As String, ByVal userState As Object)
            If (Me.ActivateDeactivateClientOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateClientOperationCompleted = AddressOf Me.OnActivateDeactivateClientOperationCompleted
            End If
            ' Sends ID then value, the same order as the synchronous call.
            Me.InvokeAsync("ActivateDeactivateClient", New Object() {ClientID, ActiveValue}, Me.ActivateDeactivateClientOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateClientOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateClientCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reports only error, cancellation and state, since the operation returns nothing.
                RaiseEvent ActivateDeactivateClientCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three inputs: a user ID as a String and two filter flags, sent in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClientNameID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClientNameID(ByVal UserID As String, ByVal OnlyActiveClients As Boolean, ByVal ActiveUsers As Boolean) As ClientProperties()
            ' The array order must match the signature, because the two Booleans could be swapped
            ' without any compile error.
            Dim results() As Object = Me.Invoke("LoadClientNameID", New Object() {UserID, OnlyActiveClients, ActiveUsers})
            ' Element 0 is cast to a ClientProperties array; a Nothing reply gives a Nothing
            ' array.
            Return CType(results(0),ClientProperties())
        End Function
        
        Public Overloads Sub LoadClientNameIDAsync(ByVal UserID As String, ByVal OnlyActiveClients As Boolean, ByVal ActiveUsers As Boolean)
            ' Forwards all three inputs with userState Nothing.
            Me.LoadClientNameIDAsync(UserID, OnlyActiveClients, ActiveUsers, Nothing)
        End Sub
        
        Public Overloads Sub LoadClientNameIDAsync(ByVal UserID As String, ByVal OnlyActiveClients As Boolean, ByVal ActiveUsers As Boolean, ByVal userState As Object)
            If (Me.LoadClientNameIDOperationCompleted Is Nothing) Then
                Me.LoadClientNameIDOperationCompleted = AddressOf Me.OnLoadClientNameIDOperationCompleted
            End If
            ' Same three values in the same order, routed to the shared completion delegate.
            Me.InvokeAsync("LoadClientNameID", New Object() {UserID, OnlyActiveClients, ActiveUsers}, Me.LoadClientNameIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadClientNameIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadClientNameIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is forwarded so the client list reaches subscribers through
                ' the typed event arguments.
                RaiseEvent LoadClientNameIDCompleted(Me, New LoadClientNameIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up one name by a string client ID, with OnlyActiveClients sent as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadClientName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadClientName(ByVal ClientID As String, ByVal OnlyActiveClients As Boolean) As String
            ' Two-element argument array in signature order: ID first, then the flag.
            Dim results() As Object = Me.Invoke("LoadClientName", New Object() {ClientID, OnlyActiveClients})
            ' A Nothing in results(0) comes back as a Nothing String.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadClientNameAsync(ByVal ClientID As String, ByVal OnlyActiveClients As Boolean)
            ' Passes the ID and flag to the overload that takes userState, with Nothing as the
            ' state.
            Me.LoadClientNameAsync(ClientID, OnlyActiveClients, Nothing)
        End Sub
        
    End Class
    
End Namespace
