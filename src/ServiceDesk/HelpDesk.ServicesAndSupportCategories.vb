' A SOAP client proxy for a help-desk web service, covering services, support categories and a
' ticket summary operation. Each remote operation comes as a group: a blocking method that calls
' the base class Invoke and casts the first returned value; two async overloads that lazily cache
' a completion delegate and start InvokeAsync; and a private callback that wraps the outcome in
' event arguments and raises the matching Completed event. The only state the members share is the
' set of cached callback delegates and the event handler lists declared for this class. The async
' overloads must be used with a handler already attached to the matching Completed event, or the
' outcome is dropped.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action URI and the request and response namespaces must match what the server
        ''' expects. Wrapped style places the parameters inside an element named after the
        ''' operation, and Literal use serializes them by schema rather than SOAP encoding.
        ''' Parameter names become element names, so renaming ServiceCode changes the request XML.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceCodeAlreadyExists", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceCodeAlreadyExists(ByVal ServiceCode As String) As Boolean
            ' Invoke locates this method's SOAP metadata by the name string, so the string must
            ' keep matching the VB method name. The Object array must list the arguments in
            ' declared order. A server fault surfaces here as an exception rather than a False
            ' result.
            Dim results() As Object = Me.Invoke("ServiceCodeAlreadyExists", New Object() {ServiceCode})
            ' Invoke returns the response values in an array whose first element is the
            ' operation's return value. With a return type of Boolean, CType turns a missing value
            ' into False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means the completion event cannot tell this call apart from
        ''' other calls to the same operation that are outstanding at the same time.
        ''' </summary>
        Public Overloads Sub ServiceCodeAlreadyExistsAsync(ByVal ServiceCode As String)
            Me.ServiceCodeAlreadyExistsAsync(ServiceCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' The base class tracks outstanding async calls by userState, so several calls in flight
        ''' together should each get a distinct state object.
        ''' </summary>
        Public Overloads Sub ServiceCodeAlreadyExistsAsync(ByVal ServiceCode As String, ByVal userState As Object)
            ' The delegate is created on first use and reused afterwards, so repeated async calls
            ' do not allocate a new delegate each time.
            If (Me.ServiceCodeAlreadyExistsOperationCompleted Is Nothing) Then
                Me.ServiceCodeAlreadyExistsOperationCompleted = AddressOf Me.OnServiceCodeAlreadyExistsOperationCompleted
            End If
            ' InvokeAsync returns at once. It later calls the cached delegate with an
            ' InvokeCompletedEventArgs on the synchronization context that was current when the
            ' call started, such as a UI thread.
            Me.InvokeAsync("ServiceCodeAlreadyExists", New Object() {ServiceCode}, Me.ServiceCodeAlreadyExistsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async call finishes, whether it succeeded, failed or was cancelled.
        ''' Failures arrive in the Error property rather than being thrown here.
        ''' </summary>
        Private Sub OnServiceCodeAlreadyExistsOperationCompleted(ByVal arg As Object)
            ' ServiceCodeAlreadyExistsCompletedEvent is the hidden delegate field behind the
            ' ServiceCodeAlreadyExistsCompleted event. If no handler is attached, the result or
            ' error is silently discarded.
            If (Not (Me.ServiceCodeAlreadyExistsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so handlers
                ' must check Error and Cancelled before relying on the returned value.
                RaiseEvent ServiceCodeAlreadyExistsCompleted(Me, New ServiceCodeAlreadyExistsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped, literal binding as the other operations; only the action and the operation
        ''' name differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServices", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServices(ByVal IsActive As Boolean) As ServiceProperties()
            ' The IsActive flag is sent as a single Boolean argument, and how the server filters
            ' on it is decided remotely.
            Dim results() As Object = Me.Invoke("LoadServices", New Object() {IsActive})
            ' The first response value is cast to a ServiceProperties array. If the server returns
            ' no element, the cast yields Nothing rather than an empty array, so callers should
            ' test for Nothing before looping.
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadServicesAsync(ByVal IsActive As Boolean)
            Me.LoadServicesAsync(IsActive, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same lazy-delegate pattern as the other async overloads. The cached delegate
        ''' field is specific to LoadServices, so completions for different operations never cross.
        ''' </summary>
        Public Overloads Sub LoadServicesAsync(ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadServicesOperationCompleted Is Nothing) Then
                Me.LoadServicesOperationCompleted = AddressOf Me.OnLoadServicesOperationCompleted
            End If
            Me.InvokeAsync("LoadServices", New Object() {IsActive}, Me.LoadServicesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadServicesOperationCompleted(ByVal arg As Object)
            ' Raises LoadServicesCompleted only when a handler is attached.
            If (Not (Me.LoadServicesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadServicesCompleted(Me, New LoadServicesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ClientIDs array is serialized as a sequence of string elements inside the wrapped
        ''' request element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServiceNamesByClientIDs", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServiceNamesByClientIDs(ByVal ClientIDs() As String) As ServiceProperties()
            ' The whole array is placed as one element of the argument array, not spread out, so
            ' the server receives it as a single parameter. An empty array and Nothing are
            ' serialized differently.
            Dim results() As Object = Me.Invoke("LoadServiceNamesByClientIDs", New Object() {ClientIDs})
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadServiceNamesByClientIDsAsync(ByVal ClientIDs() As String)
            Me.LoadServiceNamesByClientIDsAsync(ClientIDs, Nothing)
        End Sub
        
        ''' <summary>
        ''' The array reference is handed to InvokeAsync without a copy here. Changing the caller's
        ''' array before the request is serialized could affect what is sent.
        ''' </summary>
        Public Overloads Sub LoadServiceNamesByClientIDsAsync(ByVal ClientIDs() As String, ByVal userState As Object)
            If (Me.LoadServiceNamesByClientIDsOperationCompleted Is Nothing) Then
                Me.LoadServiceNamesByClientIDsOperationCompleted = AddressOf Me.OnLoadServiceNamesByClientIDsOperationCompleted
            End If
            Me.InvokeAsync("LoadServiceNamesByClientIDs", New Object() {ClientIDs}, Me.LoadServiceNamesByClientIDsOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadServiceNamesByClientIDsOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadServiceNamesByClientIDsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments carry the raw Results array; the typed event-args class
                ' reads the service list from it.
                RaiseEvent LoadServiceNamesByClientIDsCompleted(Me, New LoadServiceNamesByClientIDsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation takes a service code as a string and returns a string, while
        ''' LoadSupportCategoriesNames takes the service ID as an Integer. A caller passing this
        ''' result there must convert it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServiceID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServiceID(ByVal ServiceCode As String) As String
            Dim results() As Object = Me.Invoke("LoadServiceID", New Object() {ServiceCode})
            ' CType of a missing string value yields Nothing, so callers should handle Nothing for
            ' an unknown code.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadServiceIDAsync(ByVal ServiceCode As String)
            Me.LoadServiceIDAsync(ServiceCode, Nothing)
        End Sub
        
        ''' <summary>
        ''' Argument marshalling matches the blocking LoadServiceID: one element holding
        ''' ServiceCode.
        ''' </summary>
        Public Overloads Sub LoadServiceIDAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.LoadServiceIDOperationCompleted Is Nothing) Then
                Me.LoadServiceIDOperationCompleted = AddressOf Me.OnLoadServiceIDOperationCompleted
            End If
            Me.InvokeAsync("LoadServiceID", New Object() {ServiceCode}, Me.LoadServiceIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadServiceIDOperationCompleted(ByVal arg As Object)
            ' Without an attached LoadServiceIDCompleted handler, the returned ID is dropped.
            If (Not (Me.LoadServiceIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadServiceIDCompleted(Me, New LoadServiceIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The singular form of LoadServiceNamesByClientIDs: it sends one ClientID string instead
        ''' of an array, and the response is cast to the same ServiceProperties array type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServiceNamesByClientID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServiceNamesByClientID(ByVal ClientID As String) As ServiceProperties()
            Dim results() As Object = Me.Invoke("LoadServiceNamesByClientID", New Object() {ClientID})
            Return CType(results(0),ServiceProperties())
        End Function
        
        Public Overloads Sub LoadServiceNamesByClientIDAsync(ByVal ClientID As String)
            Me.LoadServiceNamesByClientIDAsync(ClientID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its own completion delegate, separate from the array-taking variant's, so both
        ''' can be in flight at once.
        ''' </summary>
        Public Overloads Sub LoadServiceNamesByClientIDAsync(ByVal ClientID As String, ByVal userState As Object)
            If (Me.LoadServiceNamesByClientIDOperationCompleted Is Nothing) Then
                Me.LoadServiceNamesByClientIDOperationCompleted = AddressOf Me.OnLoadServiceNamesByClientIDOperationCompleted
            End If
            Me.InvokeAsync("LoadServiceNamesByClientID", New Object() {ClientID}, Me.LoadServiceNamesByClientIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadServiceNamesByClientIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadServiceNamesByClientIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadServiceNamesByClientIDCompleted(Me, New LoadServiceNamesByClientIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SupportCategoryProperties object is serialized by the XML serializer from its public
        ''' members. Adding, renaming or removing a public member changes the request the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddSupportCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddSupportCategory(ByVal objSupportCategoryProperty As SupportCategoryProperties) As Boolean
            ' The whole properties object travels as the single argument, and the Boolean reply
            ' comes back as the first result.
            Dim results() As Object = Me.Invoke("AddSupportCategory", New Object() {objSupportCategoryProperty})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AddSupportCategoryAsync(ByVal objSupportCategoryProperty As SupportCategoryProperties)
            Me.AddSupportCategoryAsync(objSupportCategoryProperty, Nothing)
        End Sub
        
        ''' <summary>
        ''' The object is serialized when the request is sent, not when this overload is called, so
        ''' the caller should not modify it until the completion event arrives.
        ''' </summary>
        Public Overloads Sub AddSupportCategoryAsync(ByVal objSupportCategoryProperty As SupportCategoryProperties, ByVal userState As Object)
            If (Me.AddSupportCategoryOperationCompleted Is Nothing) Then
                Me.AddSupportCategoryOperationCompleted = AddressOf Me.OnAddSupportCategoryOperationCompleted
            End If
            Me.InvokeAsync("AddSupportCategory", New Object() {objSupportCategoryProperty}, Me.AddSupportCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddSupportCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddSupportCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddSupportCategoryCompleted(Me, New AddSupportCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same request shape as AddSupportCategory, differing only in action and
        ''' operation name, so the server tells add from edit by the action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditSupportCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditSupportCategory(ByVal objSupportCategoryProperty As SupportCategoryProperties) As Boolean
            Dim results() As Object = Me.Invoke("EditSupportCategory", New Object() {objSupportCategoryProperty})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EditSupportCategoryAsync(ByVal objSupportCategoryProperty As SupportCategoryProperties)
            Me.EditSupportCategoryAsync(objSupportCategoryProperty, Nothing)
        End Sub
        
        ''' <summary>
        ''' Edit requests go through a delegate field of their own, so an edit and an add can be
        ''' outstanding together.
        ''' </summary>
        Public Overloads Sub EditSupportCategoryAsync(ByVal objSupportCategoryProperty As SupportCategoryProperties, ByVal userState As Object)
            If (Me.EditSupportCategoryOperationCompleted Is Nothing) Then
                Me.EditSupportCategoryOperationCompleted = AddressOf Me.OnEditSupportCategoryOperationCompleted
            End If
            Me.InvokeAsync("EditSupportCategory", New Object() {objSupportCategoryProperty}, Me.EditSupportCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditSupportCategoryOperationCompleted(ByVal arg As Object)
            ' Handlers receive the Boolean outcome through EditSupportCategoryCompletedEventArgs
            ' only when attached.
            If (Not (Me.EditSupportCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EditSupportCategoryCompleted(Me, New EditSupportCategoryCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A one-way style operation with no return value: the method is a Sub, and Invoke's result
        ''' array is ignored.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteSupportCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteSupportCategory(ByVal SupportCategoryID As String)
            ' The result of Invoke is discarded, so success is signalled only by the absence of an
            ' exception.
            Me.Invoke("DeleteSupportCategory", New Object() {SupportCategoryID})
        End Sub
        
        Public Overloads Sub DeleteSupportCategoryAsync(ByVal SupportCategoryID As String)
            Me.DeleteSupportCategoryAsync(SupportCategoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' SupportCategoryID is sent as a string here, although LoadSupportCategoryName takes the
        ''' ID as an Integer.
        ''' </summary>
        Public Overloads Sub DeleteSupportCategoryAsync(ByVal SupportCategoryID As String, ByVal userState As Object)
            If (Me.DeleteSupportCategoryOperationCompleted Is Nothing) Then
                Me.DeleteSupportCategoryOperationCompleted = AddressOf Me.OnDeleteSupportCategoryOperationCompleted
            End If
            Me.InvokeAsync("DeleteSupportCategory", New Object() {SupportCategoryID}, Me.DeleteSupportCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSupportCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSupportCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because the operation returns nothing, the plain AsyncCompletedEventArgs is
                ' used, and invokeArgs.Results is not forwarded. Handlers see only Error,
                ' Cancelled and UserState.
                RaiseEvent DeleteSupportCategoryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both arguments are strings, and the server decides how ActiveValue is interpreted; this
        ''' proxy performs no validation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateSupportCategory", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateSupportCategory(ByVal SupportCategoryID As String, ByVal ActiveValue As String)
            ' The argument array order must match the parameter order: SupportCategoryID first,
            ' then ActiveValue.
            Me.Invoke("ActivateDeactivateSupportCategory", New Object() {SupportCategoryID, ActiveValue})
        End Sub
        
        Public Overloads Sub ActivateDeactivateSupportCategoryAsync(ByVal SupportCategoryID As String, ByVal ActiveValue As String)
            Me.ActivateDeactivateSupportCategoryAsync(SupportCategoryID, ActiveValue, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both strings plus userState are passed straight to InvokeAsync in the same order as the
        ''' blocking call.
        ''' </summary>
        Public Overloads Sub ActivateDeactivateSupportCategoryAsync(ByVal SupportCategoryID As String, ByVal ActiveValue As String, ByVal userState As Object)
            If (Me.ActivateDeactivateSupportCategoryOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateSupportCategoryOperationCompleted = AddressOf Me.OnActivateDeactivateSupportCategoryOperationCompleted
            End If
            Me.InvokeAsync("ActivateDeactivateSupportCategory", New Object() {SupportCategoryID, ActiveValue}, Me.ActivateDeactivateSupportCategoryOperationCompleted, userState)
        End Sub
        
        Private Sub OnActivateDeactivateSupportCategoryOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateSupportCategoryCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like the delete completion, only error, cancellation and user state are
                ' reported.
                RaiseEvent ActivateDeactivateSupportCategoryCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Integer ServiceID and the Boolean flag are serialized as typed XML values in that
        ''' order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadSupportCategoriesNames", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadSupportCategoriesNames(ByVal ServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean) As SupportCategoryProperties()
            ' Boxing the Integer and Boolean into the Object array lets Invoke serialize them by
            ' their runtime types.
            Dim results() As Object = Me.Invoke("LoadSupportCategoriesNames", New Object() {ServiceID, OnlyActiveSupportCategories})
            Return CType(results(0),SupportCategoryProperties())
        End Function
        
        Public Overloads Sub LoadSupportCategoriesNamesAsync(ByVal ServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean)
            Me.LoadSupportCategoriesNamesAsync(ServiceID, OnlyActiveSupportCategories, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState passed here comes back unchanged in
        ''' LoadSupportCategoriesNamesCompletedEventArgs.UserState.
        ''' </summary>
        Public Overloads Sub LoadSupportCategoriesNamesAsync(ByVal ServiceID As Integer, ByVal OnlyActiveSupportCategories As Boolean, ByVal userState As Object)
            If (Me.LoadSupportCategoriesNamesOperationCompleted Is Nothing) Then
                Me.LoadSupportCategoriesNamesOperationCompleted = AddressOf Me.OnLoadSupportCategoriesNamesOperationCompleted
            End If
            Me.InvokeAsync("LoadSupportCategoriesNames", New Object() {ServiceID, OnlyActiveSupportCategories}, Me.LoadSupportCategoriesNamesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadSupportCategoriesNamesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadSupportCategoriesNamesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadSupportCategoriesNamesCompleted(Me, New LoadSupportCategoriesNamesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single string for one category ID. The meaning of the flag is applied by the
        ''' server, not by this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadSupportCategoryName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadSupportCategoryName(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean) As String
            ' Both arguments are sent as one request, and the first response value is the name or
            ' Nothing.
            Dim results() As Object = Me.Invoke("LoadSupportCategoryName", New Object() {SupportCategoryID, OnlyActiveSupportCategories})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub LoadSupportCategoryNameAsync(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean)
            Me.LoadSupportCategoryNameAsync(SupportCategoryID, OnlyActiveSupportCategories, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same marshalling as the blocking form, with the completion routed through
        ''' LoadSupportCategoryNameOperationCompleted.
        ''' </summary>
        Public Overloads Sub LoadSupportCategoryNameAsync(ByVal SupportCategoryID As Integer, ByVal OnlyActiveSupportCategories As Boolean, ByVal userState As Object)
            If (Me.LoadSupportCategoryNameOperationCompleted Is Nothing) Then
                Me.LoadSupportCategoryNameOperationCompleted = AddressOf Me.OnLoadSupportCategoryNameOperationCompleted
            End If
            Me.InvokeAsync("LoadSupportCategoryName", New Object() {SupportCategoryID, OnlyActiveSupportCategories}, Me.LoadSupportCategoryNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadSupportCategoryNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadSupportCategoryNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadSupportCategoryNameCompleted(Me, New LoadSupportCategoryNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends two independent Booleans; their combined effect on which categories are returned
        ''' is decided remotely.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadSupportCategories", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadSupportCategories(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean) As SupportCategoryProperties()
            ' Argument order matters here because both parameters share the same type: swapping
            ' them would still compile but would change the request.
            Dim results() As Object = Me.Invoke("LoadSupportCategories", New Object() {ActiveStatusRequired, IsActive})
            Return CType(results(0),SupportCategoryProperties())
        End Function
        
        Public Overloads Sub LoadSupportCategoriesAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean)
            Me.LoadSupportCategoriesAsync(ActiveStatusRequired, IsActive, Nothing)
        End Sub
        
        ''' <summary>
        ''' Both flags are forwarded in the same order as in the blocking method, so the async and
        ''' blocking forms send identical requests.
        ''' </summary>
        Public Overloads Sub LoadSupportCategoriesAsync(ByVal ActiveStatusRequired As Boolean, ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadSupportCategoriesOperationCompleted Is Nothing) Then
                Me.LoadSupportCategoriesOperationCompleted = AddressOf Me.OnLoadSupportCategoriesOperationCompleted
            End If
            Me.InvokeAsync("LoadSupportCategories", New Object() {ActiveStatusRequired, IsActive}, Me.LoadSupportCategoriesOperationCompleted, userState)
        End Sub
        
        Private Sub OnLoadSupportCategoriesOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadSupportCategoriesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadSupportCategoriesCompleted(Me, New LoadSupportCategoriesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns the server's Boolean answer for one category ID passed as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsTicketSupportCategoryUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsTicketSupportCategoryUsed(ByVal SupportCategoryID As String) As Boolean
            ' A network or server failure throws here instead of returning False, so a False
            ' result always means the server answered.
            Dim results() As Object = Me.Invoke("IsTicketSupportCategoryUsed", New Object() {SupportCategoryID})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsTicketSupportCategoryUsedAsync(ByVal SupportCategoryID As String)
            Me.IsTicketSupportCategoryUsedAsync(SupportCategoryID, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is delivered through IsTicketSupportCategoryUsedCompleted on the captured
        ''' synchronization context.
        ''' </summary>
        Public Overloads Sub IsTicketSupportCategoryUsedAsync(ByVal SupportCategoryID As String, ByVal userState As Object)
            If (Me.IsTicketSupportCategoryUsedOperationCompleted Is Nothing) Then
                Me.IsTicketSupportCategoryUsedOperationCompleted = AddressOf Me.OnIsTicketSupportCategoryUsedOperationCompleted
            End If
            Me.InvokeAsync("IsTicketSupportCategoryUsed", New Object() {SupportCategoryID}, Me.IsTicketSupportCategoryUsedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsTicketSupportCategoryUsedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsTicketSupportCategoryUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsTicketSupportCategoryUsedCompleted(Me, New IsTicketSupportCategoryUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no parameters and returns nothing, so the request body is just the wrapped
        ''' operation element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddAllTicketsIntoSummaryTable", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub AddAllTicketsIntoSummaryTable()
            ' New Object(-1) {} creates an empty array because VB array bounds are upper bounds,
            ' and an upper bound of -1 gives zero elements. Invoke needs an array, not Nothing.
            Me.Invoke("AddAllTicketsIntoSummaryTable", New Object(-1) {})
        End Sub
        
        Public Overloads Sub AddAllTicketsIntoSummaryTableAsync()
            Me.AddAllTicketsIntoSummaryTableAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' Even with no arguments, the empty array and userState follow the same InvokeAsync path
        ''' as every other operation.
        ''' </summary>
        Public Overloads Sub AddAllTicketsIntoSummaryTableAsync(ByVal userState As Object)
            If (Me.AddAllTicketsIntoSummaryTableOperationCompleted Is Nothing) Then
                Me.AddAllTicketsIntoSummaryTableOperationCompleted = AddressOf Me.OnAddAllTicketsIntoSummaryTableOperationCompleted
            End If
            Me.InvokeAsync("AddAllTicketsIntoSummaryTable", New Object(-1) {}, Me.AddAllTicketsIntoSummaryTableOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddAllTicketsIntoSummaryTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.AddAllTicketsIntoSummaryTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion carries no result data, only whether the call failed or was cancelled
                ' and the caller's state object.
                RaiseEvent AddAllTicketsIntoSummaryTableCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
