' Client-side SOAP calls to the HelpDesk web service, covering regions, PELVIRIA report summaries,
' ALDADEX services, a version query and a ticket upload. Each remote operation has a blocking
' function that calls the base Invoke and casts element 0 of the returned array. It also has a
' pair of Async overloads, where the shorter one forwards to the longer with a Nothing user state.
' The longer overload creates its completion delegate on first use, keeps it in a field and hands
' it to InvokeAsync. When the reply arrives, the matching private On...OperationCompleted method
' wraps the base event arguments in a typed object and raises the public Completed event, but only
' if a handler is attached. The blocking and async forms share only those cached delegates and the
' settings of the inherited protocol object, such as its Url.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ServiceDesk
    
    Partial Public Class HelpDesk
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Private Sub OnIsRegionUsedOperationCompleted(ByVal arg As Object)
            ' Visual Basic gives the IsRegionUsedCompleted event a hidden backing field named
            ' IsRegionUsedCompletedEvent, and that field is Nothing while no handler is attached.
            ' In that case the finished call is dropped quietly, and no event argument object is
            ' built for a result nobody reads.
            If (Not (Me.IsRegionUsedCompletedEvent) Is Nothing) Then
                ' InvokeAsync passes an InvokeCompletedEventArgs as the callback argument, so this
                ' cast holds for calls started through InvokeAsync. Results holds the decoded
                ' reply values, Error holds any exception from the call, and Cancelled tells
                ' whether CancelAsync stopped it.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object given to the Async overload, handed back unchanged so a
                ' handler can tell which of several outstanding calls has finished.
                RaiseEvent IsRegionUsedCompleted(Me, New IsRegionUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadRegionName", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadRegionName(ByVal RegionID As String) As String
            ' Invoke blocks until the reply is read and returns the response values in order, with
            ' element 0 as the return value. A SOAP fault sent by the server arrives here as a
            ' thrown exception, not as a return value, so callers needing a fallback must catch
            ' it.
            Dim results() As Object = Me.Invoke("LoadRegionName", New Object() {RegionID})
            ' If the reply carries no value, element 0 is Nothing, and casting Nothing to String
            ' gives Nothing rather than an empty string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadRegionNameAsync(ByVal RegionID As String)
            ' Forwards with a Nothing user state, so handlers of LoadRegionNameCompleted get
            ' Nothing in UserState and cannot tell overlapping calls apart by it.
            Me.LoadRegionNameAsync(RegionID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadRegionNameAsync(ByVal RegionID As String, ByVal userState As Object)
            ' The completion delegate is built once, on the first async call, and kept in the
            ' field, so every later call reuses the same instance instead of creating a new one.
            If (Me.LoadRegionNameOperationCompleted Is Nothing) Then
                Me.LoadRegionNameOperationCompleted = AddressOf Me.OnLoadRegionNameOperationCompleted
            End If
            ' Returns as soon as the request is started. The region name arrives later through
            ' OnLoadRegionNameOperationCompleted and the LoadRegionNameCompleted event, since this
            ' Sub has no return value.
            Me.InvokeAsync("LoadRegionName", New Object() {RegionID}, Me.LoadRegionNameOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnLoadRegionNameOperationCompleted(ByVal arg As Object)
            ' With no LoadRegionNameCompleted handler attached, the reply is discarded, so a
            ' caller that starts the call before subscribing can miss the result.
            If (Not (Me.LoadRegionNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole; the typed event argument object is left to pick the
                ' string out of it.
                RaiseEvent LoadRegionNameCompleted(Me, New LoadRegionNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadRegionByUserID", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadRegionByUserID(ByVal UserID As String) As RegionProperties()
            ' The single argument is the user ID. The reply's first value is expected to
            ' deserialize as an array of RegionProperties.
            Dim results() As Object = Me.Invoke("LoadRegionByUserID", New Object() {UserID})
            ' If the reply holds no array, element 0 is Nothing and so is the result, so callers
            ' should test for Nothing before reading Length or looping over it.
            Return CType(results(0),RegionProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadRegionByUserIDAsync(ByVal UserID As String)
            ' Same forwarding as the other short overloads: the user state becomes Nothing.
            Me.LoadRegionByUserIDAsync(UserID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadRegionByUserIDAsync(ByVal UserID As String, ByVal userState As Object)
            If (Me.LoadRegionByUserIDOperationCompleted Is Nothing) Then
                Me.LoadRegionByUserIDOperationCompleted = AddressOf Me.OnLoadRegionByUserIDOperationCompleted
            End If
            ' The array passed here must list arguments in the same order as the synchronous
            ' LoadRegionByUserID, because the base class maps them onto the request by position.
            Me.InvokeAsync("LoadRegionByUserID", New Object() {UserID}, Me.LoadRegionByUserIDOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnLoadRegionByUserIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadRegionByUserIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' LoadRegionByUserIDCompletedEventArgs receives the raw Results array, so the
                ' region array sits at index 0 of it, just as in the blocking call.
                RaiseEvent LoadRegionByUserIDCompleted(Me, New LoadRegionByUserIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/SavePELVIRIA", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SavePELVIRIA(ByVal objPELVIRIA As PELVIRIAReportSummaryProperties) As Boolean
            ' The array holds a reference to objPELVIRIA, and the base class serializes that
            ' object into the request body. A Nothing argument is sent as whatever the serializer
            ' writes for a missing element, and no check is made on this side.
            Dim results() As Object = Me.Invoke("SavePELVIRIA", New Object() {objPELVIRIA})
            ' CType of Nothing to Boolean gives False in Visual Basic, so an absent result would
            ' read as False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SavePELVIRIAAsync(ByVal objPELVIRIA As PELVIRIAReportSummaryProperties)
            Me.SavePELVIRIAAsync(objPELVIRIA, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SavePELVIRIAAsync(ByVal objPELVIRIA As PELVIRIAReportSummaryProperties, ByVal userState As Object)
            ' The cached delegate is shared by all SavePELVIRIA calls on this instance, whatever
            ' their userState.
            If (Me.SavePELVIRIAOperationCompleted Is Nothing) Then
                Me.SavePELVIRIAOperationCompleted = AddressOf Me.OnSavePELVIRIAOperationCompleted
            End If
            ' Starts the save in the background. Success or failure is reported only through
            ' SavePELVIRIACompleted, whose arguments carry the Boolean in Results and any
            ' exception in Error.
            Me.InvokeAsync("SavePELVIRIA", New Object() {objPELVIRIA}, Me.SavePELVIRIAOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnSavePELVIRIAOperationCompleted(ByVal arg As Object)
            ' The same guard as every completion method here: with no SavePELVIRIACompleted
            ' handler the outcome of the save is never seen by anyone.
            If (Not (Me.SavePELVIRIACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SavePELVIRIACompleted(Me, New SavePELVIRIACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AddService_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddService_ALDADEX(ByVal objServiceProperty As ServiceProperties) As String
            ' The whole ServiceProperties object is sent as one element, and the service answers
            ' with a string, not a Boolean like the edit call does.
            Dim results() As Object = Me.Invoke("AddService_ALDADEX", New Object() {objServiceProperty})
            ' The returned string is passed through unchanged, and nothing on this side inspects
            ' or parses it.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddService_ALDADEXAsync(ByVal objServiceProperty As ServiceProperties)
            Me.AddService_ALDADEXAsync(objServiceProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddService_ALDADEXAsync(ByVal objServiceProperty As ServiceProperties, ByVal userState As Object)
            ' The delegate is created on the first call, so an AddService_ALDADEX reply can only
            ' be routed once this field is set.
            If (Me.AddService_ALDADEXOperationCompleted Is Nothing) Then
                Me.AddService_ALDADEXOperationCompleted = AddressOf Me.OnAddService_ALDADEXOperationCompleted
            End If
            Me.InvokeAsync("AddService_ALDADEX", New Object() {objServiceProperty}, Me.AddService_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnAddService_ALDADEXOperationCompleted(ByVal arg As Object)
            ' AddService_ALDADEXCompletedEventArgs gets the raw Results, so the returned string
            ' sits at index 0.
            If (Not (Me.AddService_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AddService_ALDADEXCompleted(Me, New AddService_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditService_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EditService_ALDADEX(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties) As Boolean
            ' ServiceCodeAsKey travels as its own argument beside objServiceProperty, so the key
            ' sent does not have to equal any code held inside the object. The key must stay first
            ' in the array to match the method's parameter order.
            Dim results() As Object = Me.Invoke("EditService_ALDADEX", New Object() {ServiceCodeAsKey, objServiceProperty})
            ' The Boolean comes straight from the reply; as with SavePELVIRIA, a missing value
            ' would cast to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EditService_ALDADEXAsync(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties)
            ' Forwards both business arguments in order with a Nothing user state.
            Me.EditService_ALDADEXAsync(ServiceCodeAsKey, objServiceProperty, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EditService_ALDADEXAsync(ByVal ServiceCodeAsKey As String, ByVal objServiceProperty As ServiceProperties, ByVal userState As Object)
            If (Me.EditService_ALDADEXOperationCompleted Is Nothing) Then
                Me.EditService_ALDADEXOperationCompleted = AddressOf Me.OnEditService_ALDADEXOperationCompleted
            End If
            ' Uses the same two-element argument order as the blocking EditService_ALDADEX, so the
            ' two paths send identical requests.
            Me.InvokeAsync("EditService_ALDADEX", New Object() {ServiceCodeAsKey, objServiceProperty}, Me.EditService_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnEditService_ALDADEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.EditService_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent EditService_ALDADEXCompleted(Me, New EditService_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/DeleteService_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteService_ALDADEX(ByVal ServiceCode As String)
            ' The operation returns nothing, so the array from Invoke is thrown away, and the only
            ' failure signal is an exception from Invoke.
            Me.Invoke("DeleteService_ALDADEX", New Object() {ServiceCode})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteService_ALDADEXAsync(ByVal ServiceCode As String)
            Me.DeleteService_ALDADEXAsync(ServiceCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteService_ALDADEXAsync(ByVal ServiceCode As String, ByVal userState As Object)
            ' Even an operation without a result needs a completion delegate, so that errors and
            ' cancellation still reach the caller.
            If (Me.DeleteService_ALDADEXOperationCompleted Is Nothing) Then
                Me.DeleteService_ALDADEXOperationCompleted = AddressOf Me.OnDeleteService_ALDADEXOperationCompleted
            End If
            Me.InvokeAsync("DeleteService_ALDADEX", New Object() {ServiceCode}, Me.DeleteService_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnDeleteService_ALDADEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteService_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value there is nothing to type, so the plain
                ' AsyncCompletedEventArgs is used. It keeps only Error, Cancelled and UserState
                ' and has no Results.
                RaiseEvent DeleteService_ALDADEXCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActivateDeactivateService_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActivateDeactivateService_ALDADEX(ByVal ServiceCode As String, ByVal ActiveValue As String)
            ' ActiveValue is sent as the string given, with no conversion to Boolean or range
            ' check on this side, so the accepted values are whatever the service takes.
            Me.Invoke("ActivateDeactivateService_ALDADEX", New Object() {ServiceCode, ActiveValue})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateService_ALDADEXAsync(ByVal ServiceCode As String, ByVal ActiveValue As String)
            ' Both strings are forwarded unchanged, with a Nothing user state.
            Me.ActivateDeactivateService_ALDADEXAsync(ServiceCode, ActiveValue, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ActivateDeactivateService_ALDADEXAsync(ByVal ServiceCode As String, ByVal ActiveValue As String, ByVal userState As Object)
            If (Me.ActivateDeactivateService_ALDADEXOperationCompleted Is Nothing) Then
                Me.ActivateDeactivateService_ALDADEXOperationCompleted = AddressOf Me.OnActivateDeactivateService_ALDADEXOperationCompleted
            End If
            ' Starts the request. Like DeleteService_ALDADEXAsync, its completion later raises an
            ' event with no result, only error and cancellation details.
            Me.InvokeAsync("ActivateDeactivateService_ALDADEX", New Object() {ServiceCode, ActiveValue}, Me.ActivateDeactivateService_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnActivateDeactivateService_ALDADEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.ActivateDeactivateService_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The plain AsyncCompletedEventArgs is used because the operation returns nothing.
                RaiseEvent ActivateDeactivateService_ALDADEXCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServiceNames_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServiceNames_ALDADEX() As ServiceProperties()
            ' New Object(-1) {} declares an upper bound of -1, which makes an array with zero
            ' elements. For example, New Object(1) {} has two slots and New Object(-1) {} has
            ' none, so the request carries no parameters.
            Dim results() As Object = Me.Invoke("LoadServiceNames_ALDADEX", New Object(-1) {})
            ' The reply is cast to an array of ServiceProperties; an empty or absent list comes
            ' back as whatever the reply holds, possibly Nothing.
            Return CType(results(0),ServiceProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadServiceNames_ALDADEXAsync()
            Me.LoadServiceNames_ALDADEXAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadServiceNames_ALDADEXAsync(ByVal userState As Object)
            ' The cached delegate is shared by every LoadServiceNames_ALDADEX call on this
            ' instance.
            If (Me.LoadServiceNames_ALDADEXOperationCompleted Is Nothing) Then
                Me.LoadServiceNames_ALDADEXOperationCompleted = AddressOf Me.OnLoadServiceNames_ALDADEXOperationCompleted
            End If
            ' The async path also sends the zero-length array, so both paths produce the same
            ' parameterless request.
            Me.InvokeAsync("LoadServiceNames_ALDADEX", New Object(-1) {}, Me.LoadServiceNames_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnLoadServiceNames_ALDADEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadServiceNames_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadServiceNames_ALDADEXCompleted(Me, New LoadServiceNames_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServiceName_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServiceName_ALDADEX(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean) As String
            ' OnlyActiveServices is boxed into the argument array and sent as a Boolean element
            ' beside ServiceID; any filtering it controls is decided by the service.
            Dim results() As Object = Me.Invoke("LoadServiceName_ALDADEX", New Object() {ServiceID, OnlyActiveServices})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadServiceName_ALDADEXAsync(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean)
            ' Forwards ServiceID and the flag in order, with a Nothing user state.
            Me.LoadServiceName_ALDADEXAsync(ServiceID, OnlyActiveServices, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadServiceName_ALDADEXAsync(ByVal ServiceID As String, ByVal OnlyActiveServices As Boolean, ByVal userState As Object)
            If (Me.LoadServiceName_ALDADEXOperationCompleted Is Nothing) Then
                Me.LoadServiceName_ALDADEXOperationCompleted = AddressOf Me.OnLoadServiceName_ALDADEXOperationCompleted
            End If
            ' The argument order of ServiceID and then OnlyActiveServices must match the blocking
            ' call, because the base class maps them onto the request by position.
            Me.InvokeAsync("LoadServiceName_ALDADEX", New Object() {ServiceID, OnlyActiveServices}, Me.LoadServiceName_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnLoadServiceName_ALDADEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadServiceName_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' LoadServiceName_ALDADEXCompletedEventArgs receives the raw Results array, with
                ' the name string at index 0.
                RaiseEvent LoadServiceName_ALDADEXCompleted(Me, New LoadServiceName_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ServiceCodeAlreadyExists_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ServiceCodeAlreadyExists_ALDADEX(ByVal ServiceCode As String) As Boolean
            ' This check is a separate request from AddService_ALDADEX. The answer can change
            ' between the two calls, so it does not reserve the code.
            Dim results() As Object = Me.Invoke("ServiceCodeAlreadyExists_ALDADEX", New Object() {ServiceCode})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ServiceCodeAlreadyExists_ALDADEXAsync(ByVal ServiceCode As String)
            Me.ServiceCodeAlreadyExists_ALDADEXAsync(ServiceCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ServiceCodeAlreadyExists_ALDADEXAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.ServiceCodeAlreadyExists_ALDADEXOperationCompleted Is Nothing) Then
                Me.ServiceCodeAlreadyExists_ALDADEXOperationCompleted = AddressOf Me.OnServiceCodeAlreadyExists_ALDADEXOperationCompleted
            End If
            ' The async form has the same gap as the blocking one. By the time
            ' ServiceCodeAlreadyExists_ALDADEXCompleted fires, the answer may already be out of
            ' date.
            Me.InvokeAsync("ServiceCodeAlreadyExists_ALDADEX", New Object() {ServiceCode}, Me.ServiceCodeAlreadyExists_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnServiceCodeAlreadyExists_ALDADEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.ServiceCodeAlreadyExists_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the Boolean from the typed event arguments, and any transport
                ' error arrives through the Error property, not as an exception here.
                RaiseEvent ServiceCodeAlreadyExists_ALDADEXCompleted(Me, New ServiceCodeAlreadyExists_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServices_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServices_ALDADEX(ByVal IsActive As Boolean) As ServiceProperties()
            ' IsActive is sent as the only argument, so one call returns a single filtered list
            ' rather than both active and inactive services.
            Dim results() As Object = Me.Invoke("LoadServices_ALDADEX", New Object() {IsActive})
            ' A Nothing reply element gives a Nothing array, as in LoadServiceNames_ALDADEX.
            Return CType(results(0),ServiceProperties())
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadServices_ALDADEXAsync(ByVal IsActive As Boolean)
            Me.LoadServices_ALDADEXAsync(IsActive, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadServices_ALDADEXAsync(ByVal IsActive As Boolean, ByVal userState As Object)
            If (Me.LoadServices_ALDADEXOperationCompleted Is Nothing) Then
                Me.LoadServices_ALDADEXOperationCompleted = AddressOf Me.OnLoadServices_ALDADEXOperationCompleted
            End If
            ' Same single-Boolean request as the blocking call; the flag is boxed into the object
            ' array.
            Me.InvokeAsync("LoadServices_ALDADEX", New Object() {IsActive}, Me.LoadServices_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnLoadServices_ALDADEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadServices_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadServices_ALDADEXCompleted(Me, New LoadServices_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/LoadServiceID_ALDADEX", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoadServiceID_ALDADEX(ByVal ServiceCode As String) As String
            ' The service returns the ID as a string, so callers that need a number must convert
            ' it themselves and handle a Nothing or empty reply.
            Dim results() As Object = Me.Invoke("LoadServiceID_ALDADEX", New Object() {ServiceCode})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoadServiceID_ALDADEXAsync(ByVal ServiceCode As String)
            Me.LoadServiceID_ALDADEXAsync(ServiceCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoadServiceID_ALDADEXAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.LoadServiceID_ALDADEXOperationCompleted Is Nothing) Then
                Me.LoadServiceID_ALDADEXOperationCompleted = AddressOf Me.OnLoadServiceID_ALDADEXOperationCompleted
            End If
            ' Starts the lookup in the background; the ID arrives at index 0 of Results in
            ' LoadServiceID_ALDADEXCompleted.
            Me.InvokeAsync("LoadServiceID_ALDADEX", New Object() {ServiceCode}, Me.LoadServiceID_ALDADEXOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnLoadServiceID_ALDADEXOperationCompleted(ByVal arg As Object)
            If (Not (Me.LoadServiceID_ALDADEXCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent LoadServiceID_ALDADEXCompleted(Me, New LoadServiceID_ALDADEXCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/IsALDADEXServiceUsed", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsALDADEXServiceUsed(ByVal ServiceCode As String) As Boolean
            ' This check is a separate request from DeleteService_ALDADEX, so the check and the
            ' delete are not atomic on this side.
            Dim results() As Object = Me.Invoke("IsALDADEXServiceUsed", New Object() {ServiceCode})
            ' The Boolean is cast straight from element 0, so an absent value would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsALDADEXServiceUsedAsync(ByVal ServiceCode As String)
            Me.IsALDADEXServiceUsedAsync(ServiceCode, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsALDADEXServiceUsedAsync(ByVal ServiceCode As String, ByVal userState As Object)
            If (Me.IsALDADEXServiceUsedOperationCompleted Is Nothing) Then
                Me.IsALDADEXServiceUsedOperationCompleted = AddressOf Me.OnIsALDADEXServiceUsedOperationCompleted
            End If
            ' Like the blocking check, this starts a separate request, and its answer may be stale
            ' by the time a delete is sent.
            Me.InvokeAsync("IsALDADEXServiceUsed", New Object() {ServiceCode}, Me.IsALDADEXServiceUsedOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnIsALDADEXServiceUsedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsALDADEXServiceUsedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' IsALDADEXServiceUsedCompletedEventArgs carries the Boolean at index 0 of
                ' Results.
                RaiseEvent IsALDADEXServiceUsedCompleted(Me, New IsALDADEXServiceUsedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GetVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVersion() As String
            ' Like LoadServiceNames_ALDADEX, this takes no arguments and passes an empty array.
            Dim results() As Object = Me.Invoke("GetVersion", New Object(-1) {})
            ' The version comes back as a plain string and is not parsed or compared here.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVersionAsync()
            ' Forwards with a Nothing user state, the only argument this operation can take.
            Me.GetVersionAsync(Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVersionAsync(ByVal userState As Object)
            If (Me.GetVersionOperationCompleted Is Nothing) Then
                Me.GetVersionOperationCompleted = AddressOf Me.OnGetVersionOperationCompleted
            End If
            ' The async path also sends the empty argument array, so both paths send the same
            ' parameterless request.
            Me.InvokeAsync("GetVersion", New Object(-1) {}, Me.GetVersionOperationCompleted, userState)
        End Sub
        
        '''<remarks/>
        Private Sub OnGetVersionOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetVersionCompletedEventArgs wraps the raw Results, so the version string is at
                ' index 0.
                RaiseEvent GetVersionCompleted(Me, New GetVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/UploadTicket", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UploadTicket(<System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal f() As Byte, ByVal fileName As String, ByVal uri As String) As String
            ' The DataType of base64Binary on f makes the serializer write the bytes as base64
            ' text, which grows them by about four thirds. For example, a 3,000 byte file becomes
            ' 4,000 characters, before fileName and uri are added as plain string elements.
            Dim results() As Object = Me.Invoke("UploadTicket", New Object() {f, fileName, uri})
            ' The string the service returns is passed back as is, and nothing here checks it for
            ' success or failure.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UploadTicketAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String)
            ' Forwards all three upload arguments unchanged, with a Nothing user state.
            Me.UploadTicketAsync(f, fileName, uri, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UploadTicketAsync(ByVal f() As Byte, ByVal fileName As String, ByVal uri As String, ByVal userState As Object)
            If (Me.UploadTicketOperationCompleted Is Nothing) Then
                Me.UploadTicketOperationCompleted = AddressOf Me.OnUploadTicketOperationCompleted
            End If
            ' The argument array holds a reference to f, not a copy, so the bytes should be left
            ' unchanged until the upload finishes. The order f, fileName, uri must match the
            ' blocking UploadTicket.
            Me.InvokeAsync("UploadTicket", New Object() {f, fileName, uri}, Me.UploadTicketOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
