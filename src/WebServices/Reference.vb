Option Strict On
Option Explicit On


Namespace WebServices
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code")
    ''' opens the file in the code editor rather than a designer. The binding is named wsSoap in the
    ''' same namespace that every operation attribute below uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsSoap", [Namespace]:="http://weatherdress.me/")>  _
    Public Class WeatherDressService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' One callback per operation. Each stays Nothing until the first async call to that
        ''' operation.
        ''' </summary>
        Private getLocationNameOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Only getYrAsync fills this field. It then passes the same delegate to every later
        ''' InvokeAsync for getYr, so each getYr completion is routed through
        ''' OngetYrOperationCompleted.
        ''' </summary>
        Private getYrOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' getYR_JsonAsync fills this field. Its completion routine raises an event with no Result,
        ''' because the getYR_Json operation returns nothing.
        ''' </summary>
        Private getYR_JsonOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLocationDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLocationWoeidOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getWdrCompressedItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getWdrItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This operation is named WeatherDressMe with a leading capital. The strings passed to
        ''' Invoke and InvokeAsync, and the action in its method attribute, all use that exact
        ''' spelling, and they must stay identical for the call to reach the right operation.
        ''' </summary>
        Private WeatherDressMeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodeTempOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodeCondYrOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodeGenderOperationCompleted As System.Threading.SendOrPostCallback
        
        Private toCelsiusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private toFarhOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDressStylesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getLocalTwittsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' CompressString and DecompressString are separate round trips to the service. The client
        ''' does no compression of its own and only passes the strings each way.
        ''' </summary>
        Private CompressStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DecompressStringOperationCompleted As System.Threading.SendOrPostCallback
        
        Private notificationServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private addReportItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the last of the callback fields. Each of the twenty operations has exactly one
        ''' such field, one completion event and one On...OperationCompleted routine, and they are
        ''' paired by name.
        ''' </summary>
        Private getReportItemsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether UseDefaultCredentials counts as chosen. The Url setter only changes
        ''' credentials while this is False. That happens only after the constructor started on a
        ''' local URL and no caller has set the property since.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Construction reads the endpoint from My.MySettings.Default.WeatherDress_me_wdrMe_ws, so
        ''' to change where the client points, change that setting or assign Url after construction.
        ''' Trace: if the setting names localhost on port 8080, the client starts with
        ''' UseDefaultCredentials True and the flag False. Assigning a URL on another host then
        ''' turns credentials off through the Url setter. Assigning one on localhost port 9000
        ''' leaves them on, because the new URL is still local.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs before the settings URL is applied. On the first
            ' assignment below, the shadowing Url setter therefore sees the base object's own
            ' starting URL as the old value.
            MyBase.New
            ' The URL comes from application settings and is assigned through the shadowing Url
            ' property, not the base one.
            Me.Url = My.MySettings.Default.WeatherDress_me_wdrMe_ws
            ' For a local URL the client sends default credentials, but the choice is flagged as
            ' not explicit. A later move to a remote URL then turns them off again.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowing UseDefaultCredentials setter, which also sets
                ' useDefaultCredentialsSetExplicitly to True. That is why the next line must come
                ' after this one. If the two were swapped, the flag would stay True and the Url
                ' setter would never turn credentials off.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote starting URL the flag is set here. The Url setter therefore never
                ' touches credentials for this client, wherever it is pointed later.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Declared Shadows. Setting Url through a base-class reference skips the credentials check
        ''' below and assigns the base URL only.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' The getter reads the base value. It therefore matches whatever was assigned,
                ' whether through this property or through a base-class reference.
                Return MyBase.Url
            End Get
            Set
                ' The old URL is tested here, before the assignment below. Credentials are
                ' switched off only when moving from a local URL to a non-local one while no
                ' caller has set UseDefaultCredentials. If the assignment came first, both URL
                ' tests would read the new value and could never disagree, so credentials would
                ' never be cleared.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the explicit flag stays False.
                    ' Going through Me.UseDefaultCredentials would mark it as explicit and stop
                    ' later URL changes from adjusting it.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Because the tests are joined by AndAlso, the new value is parsed only when the
                ' old URL is local and the flag is False. Only in that case can an unparsable
                ' value throw from IsLocalFileSystemWebService before this assignment runs, and
                ' the old URL then stays in place.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Declared Shadows, not Overrides. Code that holds this object as a SoapHttpClientProtocol
        ''' reaches the base property directly, so the explicit flag is not updated.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' The Url setter writes MyBase.UseDefaultCredentials directly, so this getter
                ' reports the value that setter left behind even though the flag did not change.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' Any write counts as explicit, even writing the value already in place. For
                ' example, setting True on a client that already sends default credentials still
                ' fixes that setting against later Url changes.
                MyBase.UseDefaultCredentials = value
                ' Once a caller sets this, later Url changes no longer alter the credentials
                ' setting, even when moving from localhost to a remote host.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' The completion events fire only for the ...Async methods. The synchronous methods return
        ''' their value directly.
        ''' </summary>
        Public Event getLocationNameCompleted As getLocationNameCompletedEventHandler
        
        Public Event getYrCompleted As getYrCompletedEventHandler
        
        ''' <summary>
        ''' Its handler type, getYR_JsonCompletedEventHandler, takes plain AsyncCompletedEventArgs.
        ''' Code that handles this event the same way as the others must not expect a Result
        ''' property on it.
        ''' </summary>
        Public Event getYR_JsonCompleted As getYR_JsonCompletedEventHandler
        
        Public Event getLocationDetailsCompleted As getLocationDetailsCompletedEventHandler
        
        Public Event getLocationWoeidCompleted As getLocationWoeidCompletedEventHandler
        
        Public Event getWdrCompressedItemsCompleted As getWdrCompressedItemsCompletedEventHandler
        
        Public Event getWdrItemsCompleted As getWdrItemsCompletedEventHandler
        
        Public Event WeatherDressMeCompleted As WeatherDressMeCompletedEventHandler
        
        Public Event getCodeTempCompleted As getCodeTempCompletedEventHandler
        
        Public Event getCodeCondYrCompleted As getCodeCondYrCompletedEventHandler
        
        Public Event getCodeGenderCompleted As getCodeGenderCompletedEventHandler
        
        Public Event toCelsiusCompleted As toCelsiusCompletedEventHandler
        
        Public Event toFarhCompleted As toFarhCompletedEventHandler
        
        Public Event getDressStylesCompleted As getDressStylesCompletedEventHandler
        
        Public Event getLocalTwittsCompleted As getLocalTwittsCompletedEventHandler
        
        Public Event CompressStringCompleted As CompressStringCompletedEventHandler
        
        Public Event DecompressStringCompleted As DecompressStringCompletedEventHandler
        
        Public Event notificationServiceCompleted As notificationServiceCompletedEventHandler
        
        Public Event addReportItemsCompleted As addReportItemsCompletedEventHandler
        
        Public Event getReportItemsCompleted As getReportItemsCompletedEventHandler
        
        ''' <summary>
        ''' The attribute sets the SOAP action and the request and response namespaces. With Wrapped
        ''' style and Literal use, the request body is one element named for the operation, holding
        ''' one child element per parameter. Here those children are named lat and longt, so
        ''' renaming a parameter changes the message the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getLocationName", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLocationName(ByVal lat As String, ByVal longt As String) As Object
            ' Invoke looks up the operation by this string among this class's methods, so the
            ' string must equal the method name. The argument array must follow the parameter
            ' order. A mismatch fails at run time, not at compile time. The call blocks until the
            ' response arrives, and a SOAP fault comes back as an exception.
            Dim results() As Object = Me.Invoke("getLocationName", New Object() {lat, longt})
            ' results(0) is the return value. Because the declared type is Object, the caller has
            ' to cast it to whatever the service actually sends.
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' This short overload passes Nothing as userState. A handler then cannot use UserState to
        ''' tell two such calls apart, and CancelAsync has no distinct key for them.
        ''' </summary>
        Public Overloads Sub getLocationNameAsync(ByVal lat As String, ByVal longt As String)
            Me.getLocationNameAsync(lat, longt, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState comes back unchanged in the completion event args. It is also the key
        ''' CancelAsync uses to find this call, so concurrent calls need distinct states to be told
        ''' apart.
        ''' </summary>
        Public Overloads Sub getLocationNameAsync(ByVal lat As String, ByVal longt As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and reused for every later
            ' one.
            If (Me.getLocationNameOperationCompleted Is Nothing) Then
                Me.getLocationNameOperationCompleted = AddressOf Me.OngetLocationNameOperationCompleted
            End If
            ' Returns at once. The outcome, including any error, arrives only through
            ' getLocationNameCompleted, never as an exception from this call.
            Me.InvokeAsync("getLocationName", New Object() {lat, longt}, Me.getLocationNameOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync registers this routine as its callback. The base class calls it once the
        ''' response, fault or cancellation is known, posting through the synchronization context
        ''' captured when the call began. In a UI application, handlers therefore run on the thread
        ''' that started the call.
        ''' </summary>
        Private Sub OngetLocationNameOperationCompleted(ByVal arg As Object)
            ' getLocationNameCompletedEvent is the hidden field VB creates for the event. When no
            ' handler is attached, the result and any error are dropped silently.
            If (Not (Me.getLocationNameCompletedEvent) Is Nothing) Then
                ' The base class passes an InvokeCompletedEventArgs as arg, so this cast matches.
                ' Option Strict On at the top of the file is why an explicit CType is written
                ' instead of an implicit conversion.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged into the
                ' typed event args.
                RaiseEvent getLocationNameCompleted(Me, New getLocationNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getYr sends wdrLat and wdrLong as strings and days as an Integer, in that order. The
        ''' result is declared Object, so both this method's callers and readers of
        ''' getYrCompletedEventArgs.Result must cast whatever the service returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getYr", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getYr(ByVal wdrLat As String, ByVal wdrLong As String, ByVal days As Integer) As Object
            ' Invoke takes the parameter types from the getYr signature when it builds the
            ' message. The array must therefore list wdrLat, wdrLong and days in signature order;
            ' any other order still compiles but puts each value under the wrong element.
            Dim results() As Object = Me.Invoke("getYr", New Object() {wdrLat, wdrLong, days})
            Return CType(results(0),Object)
        End Function
        
        ''' <summary>
        ''' Starts getYr without a userState. The result still arrives only through getYrCompleted.
        ''' </summary>
        Public Overloads Sub getYrAsync(ByVal wdrLat As String, ByVal wdrLong As String, ByVal days As Integer)
            Me.getYrAsync(wdrLat, wdrLong, days, Nothing)
        End Sub
        
        ''' <summary>
        ''' Several getYr calls may be pending on one instance at once. Each completion raises
        ''' getYrCompleted separately, and the UserState on its event args is the only way the shown
        ''' code offers to match an event to the call that caused it.
        ''' </summary>
        Public Overloads Sub getYrAsync(ByVal wdrLat As String, ByVal wdrLong As String, ByVal days As Integer, ByVal userState As Object)
            If (Me.getYrOperationCompleted Is Nothing) Then
                Me.getYrOperationCompleted = AddressOf Me.OngetYrOperationCompleted
            End If
            Me.InvokeAsync("getYr", New Object() {wdrLat, wdrLong, days}, Me.getYrOperationCompleted, userState)
        End Sub
        
        Private Sub OngetYrOperationCompleted(ByVal arg As Object)
            If (Not (Me.getYrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results and Error are wrapped here, not read. A failure surfaces as an exception
                ' only when a handler reads Result, or as a value when it reads e.Error.
                RaiseEvent getYrCompleted(Me, New getYrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getYR_Json is declared Sub, so the client reads nothing from the response. Invoke still
        ''' blocks until the reply arrives and still throws on a SOAP fault, so having no return
        ''' value does not make this call fire and forget.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getYR_Json", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub getYR_Json(ByVal wdrLat As String, ByVal wdrLong As String, ByVal days As Integer)
            ' The array Invoke returns is discarded, because there is no return value to extract
            ' from it.
            Me.Invoke("getYR_Json", New Object() {wdrLat, wdrLong, days})
        End Sub
        
        Public Overloads Sub getYR_JsonAsync(ByVal wdrLat As String, ByVal wdrLong As String, ByVal days As Integer)
            Me.getYR_JsonAsync(wdrLat, wdrLong, days, Nothing)
        End Sub
        
        ''' <summary>
        ''' A handler for this operation must check e.Error and e.Cancelled itself. There is no
        ''' Result property whose getter would raise the error for it.
        ''' </summary>
        Public Overloads Sub getYR_JsonAsync(ByVal wdrLat As String, ByVal wdrLong As String, ByVal days As Integer, ByVal userState As Object)
            If (Me.getYR_JsonOperationCompleted Is Nothing) Then
                Me.getYR_JsonOperationCompleted = AddressOf Me.OngetYR_JsonOperationCompleted
            End If
            Me.InvokeAsync("getYR_Json", New Object() {wdrLat, wdrLong, days}, Me.getYR_JsonOperationCompleted, userState)
        End Sub
        
        Private Sub OngetYR_JsonOperationCompleted(ByVal arg As Object)
            If (Not (Me.getYR_JsonCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no result to carry, handlers receive plain AsyncCompletedEventArgs holding
                ' only Error, Cancelled and UserState.
                RaiseEvent getYR_JsonCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike getLocationName, this operation's result is typed String. CType to String follows
        ''' Visual Basic conversion rules rather than a plain reference cast, and a Nothing in
        ''' results(0) comes back as Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getLocationDetails", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLocationDetails(ByVal locationName As String) As String
            ' The single locationName argument becomes the only child element of the wrapped
            ' request.
            Dim results() As Object = Me.Invoke("getLocationDetails", New Object() {locationName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getLocationDetailsAsync(ByVal locationName As String)
            Me.getLocationDetailsAsync(locationName, Nothing)
        End Sub
        
        Public Overloads Sub getLocationDetailsAsync(ByVal locationName As String, ByVal userState As Object)
            If (Me.getLocationDetailsOperationCompleted Is Nothing) Then
                Me.getLocationDetailsOperationCompleted = AddressOf Me.OngetLocationDetailsOperationCompleted
            End If
            Me.InvokeAsync("getLocationDetails", New Object() {locationName}, Me.getLocationDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLocationDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getLocationDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getLocationDetailsCompleted(Me, New getLocationDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getLocationWoeid has the same signature as getLocationDetails: one String in and one
        ''' String out. Only the operation string and the action in the attribute differ, so
        ''' swapping those strings would route each request to the other operation without any
        ''' compile error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getLocationWoeid", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLocationWoeid(ByVal locationName As String) As String
            Dim results() As Object = Me.Invoke("getLocationWoeid", New Object() {locationName})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getLocationWoeidAsync(ByVal locationName As String)
            Me.getLocationWoeidAsync(locationName, Nothing)
        End Sub
        
        Public Overloads Sub getLocationWoeidAsync(ByVal locationName As String, ByVal userState As Object)
            If (Me.getLocationWoeidOperationCompleted Is Nothing) Then
                Me.getLocationWoeidOperationCompleted = AddressOf Me.OngetLocationWoeidOperationCompleted
            End If
            Me.InvokeAsync("getLocationWoeid", New Object() {locationName}, Me.getLocationWoeidOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLocationWoeidOperationCompleted(ByVal arg As Object)
            If (Not (Me.getLocationWoeidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getLocationWoeidCompleted(Me, New getLocationWoeidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getWdrCompressedItems and getWdrItems take the same three codes in the same order,
        ''' tempCode, condCode and genCode, and each returns Object. The client decompresses
        ''' nothing, so whatever this compressed variant returns reaches the caller exactly as
        ''' received.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getWdrCompressedItems", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getWdrCompressedItems(ByVal tempCode As String, ByVal condCode As String, ByVal genCode As String) As Object
            ' Invoke maps array positions to the parameters of this signature. Reordering the
            ' array would still compile but would send, for example, the condCode value under the
            ' tempCode element.
            Dim results() As Object = Me.Invoke("getWdrCompressedItems", New Object() {tempCode, condCode, genCode})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub getWdrCompressedItemsAsync(ByVal tempCode As String, ByVal condCode As String, ByVal genCode As String)
            Me.getWdrCompressedItemsAsync(tempCode, condCode, genCode, Nothing)
        End Sub
        
        Public Overloads Sub getWdrCompressedItemsAsync(ByVal tempCode As String, ByVal condCode As String, ByVal genCode As String, ByVal userState As Object)
            If (Me.getWdrCompressedItemsOperationCompleted Is Nothing) Then
                Me.getWdrCompressedItemsOperationCompleted = AddressOf Me.OngetWdrCompressedItemsOperationCompleted
            End If
            Me.InvokeAsync("getWdrCompressedItems", New Object() {tempCode, condCode, genCode}, Me.getWdrCompressedItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetWdrCompressedItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getWdrCompressedItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getWdrCompressedItemsCompleted(Me, New getWdrCompressedItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same inputs as getWdrCompressedItems, but this invokes the getWdrItems operation. The
        ''' two calls are independent round trips, and neither reuses the other's result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getWdrItems", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getWdrItems(ByVal tempCode As String, ByVal condCode As String, ByVal genCode As String) As Object
            Dim results() As Object = Me.Invoke("getWdrItems", New Object() {tempCode, condCode, genCode})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub getWdrItemsAsync(ByVal tempCode As String, ByVal condCode As String, ByVal genCode As String)
            Me.getWdrItemsAsync(tempCode, condCode, genCode, Nothing)
        End Sub
        
        Public Overloads Sub getWdrItemsAsync(ByVal tempCode As String, ByVal condCode As String, ByVal genCode As String, ByVal userState As Object)
            If (Me.getWdrItemsOperationCompleted Is Nothing) Then
                Me.getWdrItemsOperationCompleted = AddressOf Me.OngetWdrItemsOperationCompleted
            End If
            Me.InvokeAsync("getWdrItems", New Object() {tempCode, condCode, genCode}, Me.getWdrItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetWdrItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getWdrItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getWdrItemsCompleted(Me, New getWdrItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' WeatherDressMe sends Clothes and imgDomain as two strings, in that order. The client
        ''' does not alter either one, and the Object result must be cast by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/WeatherDressMe", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WeatherDressMe(ByVal Clothes As String, ByVal imgDomain As String) As Object
            Dim results() As Object = Me.Invoke("WeatherDressMe", New Object() {Clothes, imgDomain})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub WeatherDressMeAsync(ByVal Clothes As String, ByVal imgDomain As String)
            Me.WeatherDressMeAsync(Clothes, imgDomain, Nothing)
        End Sub
        
        Public Overloads Sub WeatherDressMeAsync(ByVal Clothes As String, ByVal imgDomain As String, ByVal userState As Object)
            If (Me.WeatherDressMeOperationCompleted Is Nothing) Then
                Me.WeatherDressMeOperationCompleted = AddressOf Me.OnWeatherDressMeOperationCompleted
            End If
            Me.InvokeAsync("WeatherDressMe", New Object() {Clothes, imgDomain}, Me.WeatherDressMeOperationCompleted, userState)
        End Sub
        
        Private Sub OnWeatherDressMeOperationCompleted(ByVal arg As Object)
            If (Not (Me.WeatherDressMeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent WeatherDressMeCompleted(Me, New WeatherDressMeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getCodeTemp mixes parameter types: temp is an Integer and symbol a String. The parameter
        ''' accepts only whole numbers, so a caller holding a fractional temperature must convert it
        ''' to Integer before calling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getCodeTemp", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCodeTemp(ByVal temp As Integer, ByVal symbol As String) As Object
            Dim results() As Object = Me.Invoke("getCodeTemp", New Object() {temp, symbol})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub getCodeTempAsync(ByVal temp As Integer, ByVal symbol As String)
            Me.getCodeTempAsync(temp, symbol, Nothing)
        End Sub
        
        Public Overloads Sub getCodeTempAsync(ByVal temp As Integer, ByVal symbol As String, ByVal userState As Object)
            If (Me.getCodeTempOperationCompleted Is Nothing) Then
                Me.getCodeTempOperationCompleted = AddressOf Me.OngetCodeTempOperationCompleted
            End If
            Me.InvokeAsync("getCodeTemp", New Object() {temp, symbol}, Me.getCodeTempOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodeTempOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodeTempCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodeTempCompleted(Me, New getCodeTempCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getCodeCondYr is the only operation whose result is typed Integer. Both the synchronous
        ''' method and getCodeCondYrCompletedEventArgs.Result convert results(0) to Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getCodeCondYr", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCodeCondYr(ByVal weatherCode As Integer) As Integer
            ' weatherCode is boxed into the argument array. Under Visual Basic conversion rules, a
            ' Nothing in results(0) would convert to 0 on the return line rather than raise an
            ' error.
            Dim results() As Object = Me.Invoke("getCodeCondYr", New Object() {weatherCode})
            ' The unboxed result becomes the Integer return value.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub getCodeCondYrAsync(ByVal weatherCode As Integer)
            Me.getCodeCondYrAsync(weatherCode, Nothing)
        End Sub
        
        Public Overloads Sub getCodeCondYrAsync(ByVal weatherCode As Integer, ByVal userState As Object)
            If (Me.getCodeCondYrOperationCompleted Is Nothing) Then
                Me.getCodeCondYrOperationCompleted = AddressOf Me.OngetCodeCondYrOperationCompleted
            End If
            Me.InvokeAsync("getCodeCondYr", New Object() {weatherCode}, Me.getCodeCondYrOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodeCondYrOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodeCondYrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodeCondYrCompleted(Me, New getCodeCondYrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getCodeGender sends the gender string as given, and the caller must cast the Object it
        ''' gets back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getCodeGender", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getCodeGender(ByVal gender As String) As Object
            Dim results() As Object = Me.Invoke("getCodeGender", New Object() {gender})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub getCodeGenderAsync(ByVal gender As String)
            Me.getCodeGenderAsync(gender, Nothing)
        End Sub
        
        Public Overloads Sub getCodeGenderAsync(ByVal gender As String, ByVal userState As Object)
            If (Me.getCodeGenderOperationCompleted Is Nothing) Then
                Me.getCodeGenderOperationCompleted = AddressOf Me.OngetCodeGenderOperationCompleted
            End If
            Me.InvokeAsync("getCodeGender", New Object() {gender}, Me.getCodeGenderOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodeGenderOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodeGenderCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodeGenderCompleted(Me, New getCodeGenderCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' toCelsius sends farVal as an Integer and returns Object. The conversion itself happens
        ''' on the service, so each call is a blocking request and not a local calculation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/toCelsius", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function toCelsius(ByVal farVal As Integer) As Object
            Dim results() As Object = Me.Invoke("toCelsius", New Object() {farVal})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub toCelsiusAsync(ByVal farVal As Integer)
            Me.toCelsiusAsync(farVal, Nothing)
        End Sub
        
        Public Overloads Sub toCelsiusAsync(ByVal farVal As Integer, ByVal userState As Object)
            If (Me.toCelsiusOperationCompleted Is Nothing) Then
                Me.toCelsiusOperationCompleted = AddressOf Me.OntoCelsiusOperationCompleted
            End If
            Me.InvokeAsync("toCelsius", New Object() {farVal}, Me.toCelsiusOperationCompleted, userState)
        End Sub
        
        Private Sub OntoCelsiusOperationCompleted(ByVal arg As Object)
            If (Not (Me.toCelsiusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent toCelsiusCompleted(Me, New toCelsiusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' toFarh mirrors toCelsius, sending cVal as an Integer. Its Object result must likewise be
        ''' cast by the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/toFarh", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function toFarh(ByVal cVal As Integer) As Object
            Dim results() As Object = Me.Invoke("toFarh", New Object() {cVal})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub toFarhAsync(ByVal cVal As Integer)
            Me.toFarhAsync(cVal, Nothing)
        End Sub
        
        Public Overloads Sub toFarhAsync(ByVal cVal As Integer, ByVal userState As Object)
            If (Me.toFarhOperationCompleted Is Nothing) Then
                Me.toFarhOperationCompleted = AddressOf Me.OntoFarhOperationCompleted
            End If
            Me.InvokeAsync("toFarh", New Object() {cVal}, Me.toFarhOperationCompleted, userState)
        End Sub
        
        Private Sub OntoFarhOperationCompleted(ByVal arg As Object)
            If (Not (Me.toFarhCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent toFarhCompleted(Me, New toFarhCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDressStyles is the only operation with no parameters. Its wrapped request is an empty
        ''' element named for the operation, and its result is typed String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getDressStyles", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getDressStyles() As String
            ' New Object(-1) {} is an empty array, because an upper bound of -1 means zero
            ' elements. The request therefore carries no arguments.
            Dim results() As Object = Me.Invoke("getDressStyles", New Object(-1) {})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getDressStylesAsync()
            Me.getDressStylesAsync(Nothing)
        End Sub
        
        Public Overloads Sub getDressStylesAsync(ByVal userState As Object)
            If (Me.getDressStylesOperationCompleted Is Nothing) Then
                Me.getDressStylesOperationCompleted = AddressOf Me.OngetDressStylesOperationCompleted
            End If
            ' Same empty argument array as the synchronous call.
            Me.InvokeAsync("getDressStyles", New Object(-1) {}, Me.getDressStylesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDressStylesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDressStylesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDressStylesCompleted(Me, New getDressStylesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getLocalTwitts sends hashTag exactly as passed; the client neither adds nor strips any
        ''' characters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getLocalTwitts", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getLocalTwitts(ByVal hashTag As String) As String
            Dim results() As Object = Me.Invoke("getLocalTwitts", New Object() {hashTag})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub getLocalTwittsAsync(ByVal hashTag As String)
            Me.getLocalTwittsAsync(hashTag, Nothing)
        End Sub
        
        Public Overloads Sub getLocalTwittsAsync(ByVal hashTag As String, ByVal userState As Object)
            If (Me.getLocalTwittsOperationCompleted Is Nothing) Then
                Me.getLocalTwittsOperationCompleted = AddressOf Me.OngetLocalTwittsOperationCompleted
            End If
            Me.InvokeAsync("getLocalTwitts", New Object() {hashTag}, Me.getLocalTwittsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetLocalTwittsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getLocalTwittsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getLocalTwittsCompleted(Me, New getLocalTwittsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CompressString sends text and returns the service's String reply unchanged. The client
        ''' neither inspects nor transforms either side of the exchange.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/CompressString", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CompressString(ByVal text As String) As String
            Dim results() As Object = Me.Invoke("CompressString", New Object() {text})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub CompressStringAsync(ByVal text As String)
            Me.CompressStringAsync(text, Nothing)
        End Sub
        
        Public Overloads Sub CompressStringAsync(ByVal text As String, ByVal userState As Object)
            If (Me.CompressStringOperationCompleted Is Nothing) Then
                Me.CompressStringOperationCompleted = AddressOf Me.OnCompressStringOperationCompleted
            End If
            Me.InvokeAsync("CompressString", New Object() {text}, Me.CompressStringOperationCompleted, userState)
        End Sub
        
        Private Sub OnCompressStringOperationCompleted(ByVal arg As Object)
            If (Not (Me.CompressStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CompressStringCompleted(Me, New CompressStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DecompressString passes compressedText through to the service and returns its String
        ''' reply as received.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/DecompressString", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DecompressString(ByVal compressedText As String) As String
            Dim results() As Object = Me.Invoke("DecompressString", New Object() {compressedText})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub DecompressStringAsync(ByVal compressedText As String)
            Me.DecompressStringAsync(compressedText, Nothing)
        End Sub
        
        Public Overloads Sub DecompressStringAsync(ByVal compressedText As String, ByVal userState As Object)
            If (Me.DecompressStringOperationCompleted Is Nothing) Then
                Me.DecompressStringOperationCompleted = AddressOf Me.OnDecompressStringOperationCompleted
            End If
            Me.InvokeAsync("DecompressString", New Object() {compressedText}, Me.DecompressStringOperationCompleted, userState)
        End Sub
        
        Private Sub OnDecompressStringOperationCompleted(ByVal arg As Object)
            If (Not (Me.DecompressStringCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DecompressStringCompleted(Me, New DecompressStringCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' notificationService sends channelURI and myCoords as plain strings. The client does not
        ''' parse or check either value before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/notificationService", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function notificationService(ByVal channelURI As String, ByVal myCoords As String) As Object
            Dim results() As Object = Me.Invoke("notificationService", New Object() {channelURI, myCoords})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub notificationServiceAsync(ByVal channelURI As String, ByVal myCoords As String)
            Me.notificationServiceAsync(channelURI, myCoords, Nothing)
        End Sub
        
        Public Overloads Sub notificationServiceAsync(ByVal channelURI As String, ByVal myCoords As String, ByVal userState As Object)
            If (Me.notificationServiceOperationCompleted Is Nothing) Then
                Me.notificationServiceOperationCompleted = AddressOf Me.OnnotificationServiceOperationCompleted
            End If
            Me.InvokeAsync("notificationService", New Object() {channelURI, myCoords}, Me.notificationServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnnotificationServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.notificationServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent notificationServiceCompleted(Me, New notificationServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The leading underscores in _loc, _forecast and _user are part of the parameter names.
        ''' They therefore also appear in the element names of the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/addReportItems", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function addReportItems(ByVal _loc As String, ByVal _forecast As String, ByVal _user As String) As Object
            Dim results() As Object = Me.Invoke("addReportItems", New Object() {_loc, _forecast, _user})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub addReportItemsAsync(ByVal _loc As String, ByVal _forecast As String, ByVal _user As String)
            Me.addReportItemsAsync(_loc, _forecast, _user, Nothing)
        End Sub
        
        Public Overloads Sub addReportItemsAsync(ByVal _loc As String, ByVal _forecast As String, ByVal _user As String, ByVal userState As Object)
            If (Me.addReportItemsOperationCompleted Is Nothing) Then
                Me.addReportItemsOperationCompleted = AddressOf Me.OnaddReportItemsOperationCompleted
            End If
            Me.InvokeAsync("addReportItems", New Object() {_loc, _forecast, _user}, Me.addReportItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OnaddReportItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.addReportItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent addReportItemsCompleted(Me, New addReportItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getReportItems takes only _loc, the first of the three values addReportItems sends, and
        ''' returns Object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://weatherdress.me/getReportItems", RequestNamespace:="http://weatherdress.me/", ResponseNamespace:="http://weatherdress.me/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getReportItems(ByVal _loc As String) As Object
            Dim results() As Object = Me.Invoke("getReportItems", New Object() {_loc})
            Return CType(results(0),Object)
        End Function
        
        Public Overloads Sub getReportItemsAsync(ByVal _loc As String)
            Me.getReportItemsAsync(_loc, Nothing)
        End Sub
        
        Public Overloads Sub getReportItemsAsync(ByVal _loc As String, ByVal userState As Object)
            If (Me.getReportItemsOperationCompleted Is Nothing) Then
                Me.getReportItemsOperationCompleted = AddressOf Me.OngetReportItemsOperationCompleted
            End If
            Me.InvokeAsync("getReportItems", New Object() {_loc}, Me.getReportItemsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetReportItemsOperationCompleted(ByVal arg As Object)
            If (Not (Me.getReportItemsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getReportItemsCompleted(Me, New getReportItemsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. Only the pending call started with the same userState object
        ''' is affected.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This only forwards to the base method, so calling CancelAsync through a base-class
            ' reference has the same effect.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Returns True only when the URL's host is localhost, compared ordinally with case
        ''' ignored, and its port is 1024 or higher. The constructor and the Url setter both rely on
        ''' this result to decide whether default credentials apply.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing returns False without parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Any other string must parse as an absolute URI. System.Uri throws UriFormatException
            ' otherwise, and that exception leaves the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Port comes from the URI's explicit port, or else from its scheme default. An http
            ' URI on localhost with no port reports 80 and fails; one with port 8080 passes. A
            ' loopback address written as digits gives those digits as Host and fails the name
            ' comparison, as does LOCALHOST on port 80.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Reached only when both the host name and the port test pass.
                Return true
            End If
            ' Every parsed URI that misses either condition ends here, whatever its scheme.
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Every RaiseEvent passes Me, so the sender a handler receives is always the client instance
    ''' that started the call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getLocationNameCompletedEventHandler(ByVal sender As Object, ByVal e As getLocationNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getLocationNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the Results array taken from InvokeCompletedEventArgs. Element 0 is the
        ''' operation's return value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to this assembly, and the On...OperationCompleted routines
        ''' are the only callers shown. The base constructor stores Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The check in the getter runs before the array is indexed. A failed or cancelled call
        ''' therefore surfaces its outcome instead of whatever the array holds.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                ' RaiseExceptionIfNecessary throws TargetInvocationException wrapping Error when
                ' the call failed, and InvalidOperationException when it was cancelled. Handlers
                ' that want no exception check e.Error and e.Cancelled before reading Result. The
                ' check repeats on every read.
                Me.RaiseExceptionIfNecessary
                ' Typed as Object, so the handler must cast the value to whatever the service
                ' sent.
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getYrCompletedEventHandler(ByVal sender As Object, ByVal e As getYrCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getYrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' This is the only handler delegate without its own args class, because getYR_Json has no
    ''' result to carry.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getYR_JsonCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getLocationDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As getLocationDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getLocationDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' For getLocationDetails the Result is typed String, and the conversion runs only after
        ''' the error check has passed.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getLocationWoeidCompletedEventHandler(ByVal sender As Object, ByVal e As getLocationWoeidCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getLocationWoeidCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getWdrCompressedItemsCompletedEventHandler(ByVal sender As Object, ByVal e As getWdrCompressedItemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getWdrCompressedItemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The getWdrCompressedItems result reaches the handler as Object, exactly as the service
        ''' returned it, with no decompression on the client.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getWdrItemsCompletedEventHandler(ByVal sender As Object, ByVal e As getWdrItemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getWdrItemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub WeatherDressMeCompletedEventHandler(ByVal sender As Object, ByVal e As WeatherDressMeCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class WeatherDressMeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getCodeTempCompletedEventHandler(ByVal sender As Object, ByVal e As getCodeTempCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCodeTempCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getCodeCondYrCompletedEventHandler(ByVal sender As Object, ByVal e As getCodeCondYrCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCodeCondYrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' This is the only Result property typed Integer, matching the synchronous getCodeCondYr.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The unboxing happens here, only after the check above. A successful call yields
                ' the service's integer, and reading it again rechecks the error first.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getCodeGenderCompletedEventHandler(ByVal sender As Object, ByVal e As getCodeGenderCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getCodeGenderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub toCelsiusCompletedEventHandler(ByVal sender As Object, ByVal e As toCelsiusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class toCelsiusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub toFarhCompletedEventHandler(ByVal sender As Object, ByVal e As toFarhCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class toFarhCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getDressStylesCompletedEventHandler(ByVal sender As Object, ByVal e As getDressStylesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getDressStylesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' getDressStyles completes with a String Result, read only after the error check.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getLocalTwittsCompletedEventHandler(ByVal sender As Object, ByVal e As getLocalTwittsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getLocalTwittsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The getLocalTwitts result is converted to String on each read, after the error check has
        ''' passed.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub CompressStringCompletedEventHandler(ByVal sender As Object, ByVal e As CompressStringCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CompressStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The CompressString Result is the service's string, returned without any client-side
        ''' decoding.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub DecompressStringCompletedEventHandler(ByVal sender As Object, ByVal e As DecompressStringCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DecompressStringCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The DecompressString Result is likewise the service's string, passed through as
        ''' received.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub notificationServiceCompletedEventHandler(ByVal sender As Object, ByVal e As notificationServiceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class notificationServiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' notificationService returns Object, so handlers must cast Result before using it.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub addReportItemsCompletedEventHandler(ByVal sender As Object, ByVal e As addReportItemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class addReportItemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The addReportItems Result is Object. A handler must still check e.Error or catch the
        ''' exception the getter raises.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1")>  _
    Public Delegate Sub getReportItemsCompletedEventHandler(ByVal sender As Object, ByVal e As getReportItemsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.1"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class getReportItemsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The getReportItems Result is Object like the synchronous method's, and reading it
        ''' rechecks Error and Cancelled every time.
        ''' </summary>
        Public ReadOnly Property Result() As Object
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Object)
            End Get
        End Property
    End Class
    
End Namespace
