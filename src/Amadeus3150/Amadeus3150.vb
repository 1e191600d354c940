Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amadeus3150
    
    ''' <summary>
    ''' Client proxy for the remote reservation service, built on SoapHttpClientProtocol. Each
    ''' remote operation has three members: a blocking call, an Async pair that returns at once, and
    ''' a private callback that raises the matching Completed event. The binding attribute names the
    ''' SOAP binding these calls use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="Amadeus3150Soap", [Namespace]:="http://RalveDex.com/amadeus3150/")>  _
    Public Class Amadeus3150
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' These delegates are created on first use of each Async method and reused afterwards, so
        ''' repeated calls don't allocate a new callback.
        ''' </summary>
        Private HelloWorldOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each field below pairs with one operation. Its ...Async overload with userState fills
        ''' the field on first use and passes it to InvokeAsync on every later call, and it always
        ''' points at the matching private On...OperationCompleted method.
        ''' </summary>
        Private FindFlightsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetPricesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CheckSessionStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        Private DeletePnrOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FullScreenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHotelDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetHotelsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TestOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FindFirstAvailOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadPriceFromPnrOperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetFFNameOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ReadFullPnrOperationCompleted As System.Threading.SendOrPostCallback
        
        Private TimaTicOperationCompleted As System.Threading.SendOrPostCallback
        
        Private CreatePNROperationCompleted As System.Threading.SendOrPostCallback
        
        Private GetMasterPriceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' True once any caller assigns UseDefaultCredentials through this class, or when the
        ''' constructor found a remote Url. It is false only between the constructor's local branch
        ''' and the first such assignment. The Url setter reads it to decide whether to drop default
        ''' credentials when the address moves away from the local server.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' Url is set through the shadowed property below. MyBase.Url is still Nothing at that
        ''' point, so the credential reset in its setter cannot fire during construction.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs first, so the protocol state that the Url and
            ' UseDefaultCredentials properties write into exists before either is touched below.
            MyBase.New
            ' The starting address comes from the application settings entry named here, so
            ' pointing the client at another endpoint needs only a settings change. The value goes
            ' through the shadowed Url setter and is tested there with
            ' IsLocalFileSystemWebService.
            Me.Url = Global.AmadeusPrices.My.MySettings.Default.AmadeusPrices_Amadeus3150_Amadeus3150
            ' Example: an http address on host localhost with port 8080 gives True, so default
            ' credentials are switched on. The same host without a port uses the scheme's default
            ' port 80, which is below 1024, so it takes the Else branch like any remote host.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This assignment goes through the shadowed setter, which marks the credentials as
                ' set explicitly. The next line must stay after it, or a later switch to a remote
                ' Url would keep the default credentials.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a remote service the flag is set once here, so later Url changes never alter
                ' UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that leaving a local test service drops the credentials that
        ''' were switched on only because the service was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' The old address must be tested before MyBase.Url is overwritten on the last line
                ' of this setter. The reset happens only when all three hold: the old address is
                ' local, the credentials were not set by a caller, and the new address is not
                ' local.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writes the base property directly. Going through Me.UseDefaultCredentials
                    ' would set the explicit flag, and later address changes would then treat this
                    ' automatic reset as a caller's choice. Example: the constructor saw localhost
                    ' on port 8080 and turned credentials on. Assigning a remote address here
                    ' turns them off. Assigning a local address again later does not turn them
                    ' back on, since only the constructor sets them True automatically.
                    MyBase.UseDefaultCredentials = false
                End If
                ' Url shadows the base property rather than overriding it. An assignment made
                ' through a variable typed as SoapHttpClientProtocol therefore goes straight to
                ' the base property and skips the check above.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property so any assignment, even one repeating the current value,
        ''' counts as explicit. After that, changing Url never resets the credentials.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns the base value, which the Url setter may have changed to False without
                ' touching the explicit flag.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The same shadowing caveat holds here. Assigning through a base-typed reference
                ' changes the value without setting the flag, so a later move from a local to a
                ' remote address can still reset it.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised only from the private On...OperationCompleted callbacks. If nothing is subscribed
        ''' when a call finishes, its result and any error are dropped without notice.
        ''' </summary>
        Public Event HelloWorldCompleted As HelloWorldCompletedEventHandler
        
        ''' <summary>
        ''' Each of these events has its own delegate and ...CompletedEventArgs type, whose Result
        ''' is typed like the blocking method's return value. The sender is always this client,
        ''' since every RaiseEvent passes Me.
        ''' </summary>
        Public Event FindFlightsCompleted As FindFlightsCompletedEventHandler
        
        Public Event GetPricesCompleted As GetPricesCompletedEventHandler
        
        Public Event CheckSessionStatusCompleted As CheckSessionStatusCompletedEventHandler
        
        Public Event DeletePnrCompleted As DeletePnrCompletedEventHandler
        
        Public Event FullScreenCompleted As FullScreenCompletedEventHandler
        
        Public Event GetHotelDetailsCompleted As GetHotelDetailsCompletedEventHandler
        
        Public Event GetHotelsCompleted As GetHotelsCompletedEventHandler
        
        Public Event TestCompleted As TestCompletedEventHandler
        
        Public Event FindFirstAvailCompleted As FindFirstAvailCompletedEventHandler
        
        Public Event ReadPriceFromPnrCompleted As ReadPriceFromPnrCompletedEventHandler
        
        Public Event GetFFNameCompleted As GetFFNameCompletedEventHandler
        
        Public Event ReadFullPnrCompleted As ReadFullPnrCompletedEventHandler
        
        Public Event TimaTicCompleted As TimaTicCompletedEventHandler
        
        Public Event CreatePNRCompleted As CreatePNRCompletedEventHandler
        
        Public Event GetMasterPriceCompleted As GetMasterPriceCompletedEventHandler
        
        ''' <summary>
        ''' The first argument is sent as the SOAPAction header. Literal use with the wrapped style
        ''' puts the parameters inside one element named after the operation, in the request
        ''' namespace, and reads the return value out of a matching response element. Changing the
        ''' action text or either namespace makes the message differ from the binding named on the
        ''' class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/HelloWorld", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HelloWorld() As String
            ' New Object(-1) {} is an empty array, with upper bound -1, for an operation without
            ' parameters. Invoke finds the operation by the method name given here, so this string
            ' must match the attributed method's name.
            Dim results() As Object = Me.Invoke("HelloWorld", New Object(-1) {})
            ' The return value comes back as the first element of the results array. Invoke throws
            ' instead of returning if the server replies with a SOAP fault or the transport fails.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' A handler added after this call returns, but before the reply arrives, still gets the
        ''' event. Subscribers are checked only when the completion callback runs.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync()
            Me.HelloWorldAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion is posted to the synchronization context captured when the call starts.
        ''' Calls started on a Windows Forms UI thread therefore raise their event on that thread.
        ''' Pending calls are keyed by userState: starting another call with a userState that is
        ''' still pending throws ArgumentException. All overloads without userState pass Nothing, so
        ''' only one such call may be outstanding at a time across the whole client.
        ''' </summary>
        Public Overloads Sub HelloWorldAsync(ByVal userState As Object)
            ' The check and the assignment are not locked. Two threads racing here can each store
            ' a delegate, but both point at the same callback.
            If (Me.HelloWorldOperationCompleted Is Nothing) Then
                ' AddressOf binds the delegate to this instance, so a completion always returns to
                ' the client that started the call.
                Me.HelloWorldOperationCompleted = AddressOf Me.OnHelloWorldOperationCompleted
            End If
            ' Returns at once. The reply, a transport failure, a SOAP fault and a cancellation all
            ' come back only through OnHelloWorldOperationCompleted, and failures are carried in
            ' Error instead of being thrown here.
            Me.InvokeAsync("HelloWorld", New Object(-1) {}, Me.HelloWorldOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' arg is always the InvokeCompletedEventArgs handed back by InvokeAsync. Results, Error,
        ''' Cancelled and UserState are passed on unchanged.
        ''' </summary>
        Private Sub OnHelloWorldOperationCompleted(ByVal arg As Object)
            ' HelloWorldCompletedEvent is the hidden backing field VB creates for the event. Is
            ' binds tighter than Not, so the test means at least one handler is attached. With no
            ' handler, no event args object is built.
            If (Not (Me.HelloWorldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The results array is handed over as it came from InvokeAsync. Its first element
                ' is what HelloWorldCompletedEventArgs.Result later returns.
                RaiseEvent HelloWorldCompleted(Me, New HelloWorldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' WeekS is the only Boolean input in this client. XmlSerializer writes it as the text true
        ''' or false, while Flight_Out and Flight_In go out as plain strings.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/FindFlights", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindFlights(ByVal Flight_Out As String, ByVal Flight_In As String, ByVal WeekS As Boolean) As String()
            ' With the wrapped literal style, parameters are sent as elements named after the
            ' parameters of this method and in this order. Renaming a parameter, for example
            ' Flight_Out or WeekS, changes the element name on the wire. The array order must
            ' match the parameter list.
            Dim results() As Object = Me.Invoke("FindFlights", New Object() {Flight_Out, Flight_In, WeekS})
            ' Invoke has already deserialized the first element as a String array. CType changes
            ' only its static type and throws InvalidCastException if the element held anything
            ' else.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so this call shares the single Nothing key with every other
        ''' overload that omits userState.
        ''' </summary>
        Public Overloads Sub FindFlightsAsync(ByVal Flight_Out As String, ByVal Flight_In As String, ByVal WeekS As Boolean)
            Me.FindFlightsAsync(Flight_Out, Flight_In, WeekS, Nothing)
        End Sub
        
        Public Overloads Sub FindFlightsAsync(ByVal Flight_Out As String, ByVal Flight_In As String, ByVal WeekS As Boolean, ByVal userState As Object)
            If (Me.FindFlightsOperationCompleted Is Nothing) Then
                Me.FindFlightsOperationCompleted = AddressOf Me.OnFindFlightsOperationCompleted
            End If
            ' The argument array must list the same values in the same order as the blocking
            ' FindFlights, since both map onto the same operation signature.
            Me.InvokeAsync("FindFlights", New Object() {Flight_Out, Flight_In, WeekS}, Me.FindFlightsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured when FindFlightsAsync started, once InvokeAsync has a
        ''' reply, an error or a cancellation.
        ''' </summary>
        Private Sub OnFindFlightsOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindFlightsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The new args object checks Error and Cancelled again in its Result property
                ' before giving out the array. A handler should therefore read e.Error first to
                ' avoid an exception.
                RaiseEvent FindFlightsCompleted(Me, New FindFlightsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The five string inputs are written as child elements FromCity, Tocity, AirDate, AirLine
        ''' and Currency, in the order of the argument array below.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/GetPrices", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPrices(ByVal FromCity As String, ByVal Tocity As String, ByVal AirDate As String, ByVal AirLine As String, ByVal Currency As String) As String()
            ' Tocity keeps its lower-case c because the wire element takes this name. AirDate and
            ' Currency are passed as text and are not checked on this side.
            Dim results() As Object = Me.Invoke("GetPrices", New Object() {FromCity, Tocity, AirDate, AirLine, Currency})
            ' Nothing is parsed here. The price lines stay as the raw strings the service
            ' returned, and any reading of amounts is left to the caller.
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Forwards all five values unchanged, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetPricesAsync(ByVal FromCity As String, ByVal Tocity As String, ByVal AirDate As String, ByVal AirLine As String, ByVal Currency As String)
            Me.GetPricesAsync(FromCity, Tocity, AirDate, AirLine, Currency, Nothing)
        End Sub
        
        Public Overloads Sub GetPricesAsync(ByVal FromCity As String, ByVal Tocity As String, ByVal AirDate As String, ByVal AirLine As String, ByVal Currency As String, ByVal userState As Object)
            If (Me.GetPricesOperationCompleted Is Nothing) Then
                Me.GetPricesOperationCompleted = AddressOf Me.OnGetPricesOperationCompleted
            End If
            ' The five values are boxed into the array in the same order as in GetPrices. If the
            ' two arrays differed, the same operation would receive different element contents
            ' depending on which path was used.
            Me.InvokeAsync("GetPrices", New Object() {FromCity, Tocity, AirDate, AirLine, Currency}, Me.GetPricesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPricesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPricesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. Only the args
                ' type differs from the other callbacks.
                RaiseEvent GetPricesCompleted(Me, New GetPricesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no input. The request holds only the empty wrapper element, and the reply is read
        ''' as a String array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/CheckSessionStatus", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckSessionStatus() As String()
            Dim results() As Object = Me.Invoke("CheckSessionStatus", New Object(-1) {})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub CheckSessionStatusAsync()
            Me.CheckSessionStatusAsync(Nothing)
        End Sub
        
        Public Overloads Sub CheckSessionStatusAsync(ByVal userState As Object)
            If (Me.CheckSessionStatusOperationCompleted Is Nothing) Then
                Me.CheckSessionStatusOperationCompleted = AddressOf Me.OnCheckSessionStatusOperationCompleted
            End If
            ' Nothing in this class carries state from one call to the next. Each request holds
            ' only the values in its argument array, which here is empty.
            Me.InvokeAsync("CheckSessionStatus", New Object(-1) {}, Me.CheckSessionStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckSessionStatusOperationCompleted(ByVal arg As Object)
            ' The backing field is read here and again inside RaiseEvent. If another thread
            ' removes the last handler in between, RaiseEvent finds no handlers and does nothing.
            If (Not (Me.CheckSessionStatusCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CheckSessionStatusCompleted(Me, New CheckSessionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike most operations here, DeletePnr returns a Boolean rather than text lines. A
        ''' failed call still surfaces as an exception, not as False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/DeletePnr", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePnr(ByVal PnrNo As String) As Boolean
            ' PnrNo is the only input and is sent as text. Nothing here checks its form.
            Dim results() As Object = Me.Invoke("DeletePnr", New Object() {PnrNo})
            ' CType unboxes the Boolean that the serializer read from the reply element.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeletePnrAsync(ByVal PnrNo As String)
            Me.DeletePnrAsync(PnrNo, Nothing)
        End Sub
        
        Public Overloads Sub DeletePnrAsync(ByVal PnrNo As String, ByVal userState As Object)
            If (Me.DeletePnrOperationCompleted Is Nothing) Then
                Me.DeletePnrOperationCompleted = AddressOf Me.OnDeletePnrOperationCompleted
            End If
            ' The async path gives no return value here. The Boolean arrives only through
            ' DeletePnrCompletedEventArgs.Result.
            Me.InvokeAsync("DeletePnr", New Object() {PnrNo}, Me.DeletePnrOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeletePnrOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeletePnrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeletePnrCompleted(Me, New DeletePnrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/FullScreen", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FullScreen(ByVal Input As String) As String()
            ' Input is sent unchanged as a single string, and the reply comes back as an array of
            ' lines.
            Dim results() As Object = Me.Invoke("FullScreen", New Object() {Input})
            Return CType(results(0),String())
        End Function
        
        ''' <summary>
        ''' Forwards Input unchanged, with Nothing as userState.
        ''' </summary>
        Public Overloads Sub FullScreenAsync(ByVal Input As String)
            Me.FullScreenAsync(Input, Nothing)
        End Sub
        
        Public Overloads Sub FullScreenAsync(ByVal Input As String, ByVal userState As Object)
            If (Me.FullScreenOperationCompleted Is Nothing) Then
                Me.FullScreenOperationCompleted = AddressOf Me.OnFullScreenOperationCompleted
            End If
            Me.InvokeAsync("FullScreen", New Object() {Input}, Me.FullScreenOperationCompleted, userState)
        End Sub
        
        Private Sub OnFullScreenOperationCompleted(ByVal arg As Object)
            If (Not (Me.FullScreenCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FullScreenCompleted(Me, New FullScreenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ProCode is the only input. The reply is one String rather than an array, so the whole
        ''' answer arrives as a single text value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/GetHotelDetails", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHotelDetails(ByVal ProCode As String) As String
            Dim results() As Object = Me.Invoke("GetHotelDetails", New Object() {ProCode})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetHotelDetailsAsync(ByVal ProCode As String)
            Me.GetHotelDetailsAsync(ProCode, Nothing)
        End Sub
        
        Public Overloads Sub GetHotelDetailsAsync(ByVal ProCode As String, ByVal userState As Object)
            If (Me.GetHotelDetailsOperationCompleted Is Nothing) Then
                Me.GetHotelDetailsOperationCompleted = AddressOf Me.OnGetHotelDetailsOperationCompleted
            End If
            Me.InvokeAsync("GetHotelDetails", New Object() {ProCode}, Me.GetHotelDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHotelDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHotelDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetHotelDetailsCompleted(Me, New GetHotelDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' City, InDate and OutDate are sent as text in that order. The two dates are neither
        ''' parsed nor compared, so an OutDate earlier than InDate is still sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/GetHotels", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetHotels(ByVal City As String, ByVal InDate As String, ByVal OutDate As String) As String()
            Dim results() As Object = Me.Invoke("GetHotels", New Object() {City, InDate, OutDate})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetHotelsAsync(ByVal City As String, ByVal InDate As String, ByVal OutDate As String)
            Me.GetHotelsAsync(City, InDate, OutDate, Nothing)
        End Sub
        
        Public Overloads Sub GetHotelsAsync(ByVal City As String, ByVal InDate As String, ByVal OutDate As String, ByVal userState As Object)
            If (Me.GetHotelsOperationCompleted Is Nothing) Then
                Me.GetHotelsOperationCompleted = AddressOf Me.OnGetHotelsOperationCompleted
            End If
            ' The argument array repeats the order City, InDate, OutDate used by GetHotels.
            Me.InvokeAsync("GetHotels", New Object() {City, InDate, OutDate}, Me.GetHotelsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetHotelsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetHotelsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetHotelsCompletedEventArgs.Result is a String array, the same type GetHotels
                ' returns.
                RaiseEvent GetHotelsCompleted(Me, New GetHotelsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes no input and returns a String array. Only the operation name and the SOAPAction
        ''' set it apart from CheckSessionStatus.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/Test", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Test() As String()
            Dim results() As Object = Me.Invoke("Test", New Object(-1) {})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub TestAsync()
            Me.TestAsync(Nothing)
        End Sub
        
        Public Overloads Sub TestAsync(ByVal userState As Object)
            If (Me.TestOperationCompleted Is Nothing) Then
                ' Filled only once, like the other callback fields. Later TestAsync calls reuse
                ' this delegate.
                Me.TestOperationCompleted = AddressOf Me.OnTestOperationCompleted
            End If
            Me.InvokeAsync("Test", New Object(-1) {}, Me.TestOperationCompleted, userState)
        End Sub
        
        Private Sub OnTestOperationCompleted(ByVal arg As Object)
            If (Not (Me.TestCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TestCompleted(Me, New TestCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike GetMasterPrice, this operation sends the passenger count NoPax as a string, so no
        ''' numeric check happens before the call. The result is a single string, not an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/FindFirstAvail", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FindFirstAvail(ByVal FromDate As String, ByVal Airline As String, ByVal FromCity As String, ByVal ToCity As String, ByVal Cl As String, ByVal NoPax As String) As String
            ' The order on the wire is FromDate, Airline, FromCity, ToCity, Cl, NoPax. The date
            ' comes first here, whereas GetPrices sends it third, after the two cities.
            Dim results() As Object = Me.Invoke("FindFirstAvail", New Object() {FromDate, Airline, FromCity, ToCity, Cl, NoPax})
            ' The reply is one String, and FindFirstAvailCompletedEventArgs.Result has the same
            ' type.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub FindFirstAvailAsync(ByVal FromDate As String, ByVal Airline As String, ByVal FromCity As String, ByVal ToCity As String, ByVal Cl As String, ByVal NoPax As String)
            Me.FindFirstAvailAsync(FromDate, Airline, FromCity, ToCity, Cl, NoPax, Nothing)
        End Sub
        
        Public Overloads Sub FindFirstAvailAsync(ByVal FromDate As String, ByVal Airline As String, ByVal FromCity As String, ByVal ToCity As String, ByVal Cl As String, ByVal NoPax As String, ByVal userState As Object)
            If (Me.FindFirstAvailOperationCompleted Is Nothing) Then
                Me.FindFirstAvailOperationCompleted = AddressOf Me.OnFindFirstAvailOperationCompleted
            End If
            ' Must list the six values in the same order as FindFirstAvail, since both send the
            ' same operation.
            Me.InvokeAsync("FindFirstAvail", New Object() {FromDate, Airline, FromCity, ToCity, Cl, NoPax}, Me.FindFirstAvailOperationCompleted, userState)
        End Sub
        
        Private Sub OnFindFirstAvailOperationCompleted(ByVal arg As Object)
            If (Not (Me.FindFirstAvailCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FindFirstAvailCompleted(Me, New FindFirstAvailCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/ReadPriceFromPnr", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadPriceFromPnr(ByVal Pnr As String) As String()
            ' Sends the single Pnr value. ReadFullPnr takes the same input and differs only in the
            ' operation name and the SOAPAction.
            Dim results() As Object = Me.Invoke("ReadPriceFromPnr", New Object() {Pnr})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub ReadPriceFromPnrAsync(ByVal Pnr As String)
            Me.ReadPriceFromPnrAsync(Pnr, Nothing)
        End Sub
        
        Public Overloads Sub ReadPriceFromPnrAsync(ByVal Pnr As String, ByVal userState As Object)
            If (Me.ReadPriceFromPnrOperationCompleted Is Nothing) Then
                Me.ReadPriceFromPnrOperationCompleted = AddressOf Me.OnReadPriceFromPnrOperationCompleted
            End If
            ' Pnr is the only value in the array, matching the blocking ReadPriceFromPnr.
            Me.InvokeAsync("ReadPriceFromPnr", New Object() {Pnr}, Me.ReadPriceFromPnrOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadPriceFromPnrOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadPriceFromPnrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadPriceFromPnrCompleted(Me, New ReadPriceFromPnrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Parameter airline is lower case and becomes the element name on the wire. Renaming it
        ''' would change the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/GetFFName", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFFName(ByVal airline As String, ByVal FFno As String) As String
            ' airline comes before FFno in both the parameter list and this array, and that order
            ' sets the order of the elements sent.
            Dim results() As Object = Me.Invoke("GetFFName", New Object() {airline, FFno})
            ' A single String comes back, unlike the array that most operations here return.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetFFNameAsync(ByVal airline As String, ByVal FFno As String)
            Me.GetFFNameAsync(airline, FFno, Nothing)
        End Sub
        
        Public Overloads Sub GetFFNameAsync(ByVal airline As String, ByVal FFno As String, ByVal userState As Object)
            If (Me.GetFFNameOperationCompleted Is Nothing) Then
                Me.GetFFNameOperationCompleted = AddressOf Me.OnGetFFNameOperationCompleted
            End If
            ' Keeps airline before FFno, the same order as GetFFName.
            Me.InvokeAsync("GetFFName", New Object() {airline, FFno}, Me.GetFFNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFFNameOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFFNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFFNameCompleted(Me, New GetFFNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/ReadFullPnr", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadFullPnr(ByVal Pnr As String) As String()
            ' Has the same one-argument shape as ReadPriceFromPnr. The String array reply is
            ' returned without change.
            Dim results() As Object = Me.Invoke("ReadFullPnr", New Object() {Pnr})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub ReadFullPnrAsync(ByVal Pnr As String)
            Me.ReadFullPnrAsync(Pnr, Nothing)
        End Sub
        
        Public Overloads Sub ReadFullPnrAsync(ByVal Pnr As String, ByVal userState As Object)
            If (Me.ReadFullPnrOperationCompleted Is Nothing) Then
                Me.ReadFullPnrOperationCompleted = AddressOf Me.OnReadFullPnrOperationCompleted
            End If
            Me.InvokeAsync("ReadFullPnr", New Object() {Pnr}, Me.ReadFullPnrOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadFullPnrOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadFullPnrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadFullPnrCompleted(Me, New ReadFullPnrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All four values go out as text. AlienResidents and Transit are passed as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/TimaTic", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TimaTic(ByVal Nationality As String, ByVal AlienResidents As String, ByVal Destination As String, ByVal Transit As String) As String()
            ' The four strings go out in the order Nationality, AlienResidents, Destination,
            ' Transit.
            Dim results() As Object = Me.Invoke("TimaTic", New Object() {Nationality, AlienResidents, Destination, Transit})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub TimaTicAsync(ByVal Nationality As String, ByVal AlienResidents As String, ByVal Destination As String, ByVal Transit As String)
            Me.TimaTicAsync(Nationality, AlienResidents, Destination, Transit, Nothing)
        End Sub
        
        Public Overloads Sub TimaTicAsync(ByVal Nationality As String, ByVal AlienResidents As String, ByVal Destination As String, ByVal Transit As String, ByVal userState As Object)
            If (Me.TimaTicOperationCompleted Is Nothing) Then
                Me.TimaTicOperationCompleted = AddressOf Me.OnTimaTicOperationCompleted
            End If
            ' The four values keep the same order as in TimaTic.
            Me.InvokeAsync("TimaTic", New Object() {Nationality, AlienResidents, Destination, Transit}, Me.TimaTicOperationCompleted, userState)
        End Sub
        
        Private Sub OnTimaTicOperationCompleted(ByVal arg As Object)
            If (Not (Me.TimaTicCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent TimaTicCompleted(Me, New TimaTicCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' QueNo is an Integer, so it is always sent, even as 0. The string parameters may be
        ''' Nothing. The parameter order here fixes the order of elements in the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/CreatePNR", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CreatePNR(ByVal UserName As String, ByVal Password As String, ByVal AllNames As String, ByVal AllFlights As String, ByVal SeatType As String, ByVal QueNo As Integer, ByVal OwnersOfficeID As String, ByVal Remarks As String) As String()
            ' UserName and Password are ordinary elements of the request body, alongside the
            ' booking data.
            Dim results() As Object = Me.Invoke("CreatePNR", New Object() {UserName, Password, AllNames, AllFlights, SeatType, QueNo, OwnersOfficeID, Remarks})
            ' QueNo is boxed as an Integer at the sixth position and serialized as a number. The
            ' other seven values go out as text.
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub CreatePNRAsync(ByVal UserName As String, ByVal Password As String, ByVal AllNames As String, ByVal AllFlights As String, ByVal SeatType As String, ByVal QueNo As Integer, ByVal OwnersOfficeID As String, ByVal Remarks As String)
            Me.CreatePNRAsync(UserName, Password, AllNames, AllFlights, SeatType, QueNo, OwnersOfficeID, Remarks, Nothing)
        End Sub
        
        Public Overloads Sub CreatePNRAsync(ByVal UserName As String, ByVal Password As String, ByVal AllNames As String, ByVal AllFlights As String, ByVal SeatType As String, ByVal QueNo As Integer, ByVal OwnersOfficeID As String, ByVal Remarks As String, ByVal userState As Object)
            If (Me.CreatePNROperationCompleted Is Nothing) Then
                Me.CreatePNROperationCompleted = AddressOf Me.OnCreatePNROperationCompleted
            End If
            ' The eight values, including UserName and Password, are placed in the same order as
            ' in CreatePNR.
            Me.InvokeAsync("CreatePNR", New Object() {UserName, Password, AllNames, AllFlights, SeatType, QueNo, OwnersOfficeID, Remarks}, Me.CreatePNROperationCompleted, userState)
        End Sub
        
        Private Sub OnCreatePNROperationCompleted(ByVal arg As Object)
            If (Not (Me.CreatePNRCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CreatePNRCompleted(Me, New CreatePNRCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' NoPax is an Integer here, unlike in FindFirstAvail. OutDate and ReturnDate are plain
        ''' strings in whatever format the service expects.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://RalveDex.com/amadeus3150/GetMasterPrice", RequestNamespace:="http://RalveDex.com/amadeus3150/", ResponseNamespace:="http://RalveDex.com/amadeus3150/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMasterPrice(ByVal FromCity As String, ByVal Tocity As String, ByVal OutDate As String, ByVal ReturnDate As String, ByVal AirLine As String, ByVal NoPax As Integer, ByVal FareType As String) As String()
            ' Sends seven values, with NoPax boxed as an Integer at the sixth position and
            ' FareType last. Example: with NoPax = 2 the element carries the number 2, whereas
            ' FindFirstAvail needs the caller to supply the text "2".
            Dim results() As Object = Me.Invoke("GetMasterPrice", New Object() {FromCity, Tocity, OutDate, ReturnDate, AirLine, NoPax, FareType})
            Return CType(results(0),String())
        End Function
        
        Public Overloads Sub GetMasterPriceAsync(ByVal FromCity As String, ByVal Tocity As String, ByVal OutDate As String, ByVal ReturnDate As String, ByVal AirLine As String, ByVal NoPax As Integer, ByVal FareType As String)
            Me.GetMasterPriceAsync(FromCity, Tocity, OutDate, ReturnDate, AirLine, NoPax, FareType, Nothing)
        End Sub
        
        Public Overloads Sub GetMasterPriceAsync(ByVal FromCity As String, ByVal Tocity As String, ByVal OutDate As String, ByVal ReturnDate As String, ByVal AirLine As String, ByVal NoPax As Integer, ByVal FareType As String, ByVal userState As Object)
            If (Me.GetMasterPriceOperationCompleted Is Nothing) Then
                Me.GetMasterPriceOperationCompleted = AddressOf Me.OnGetMasterPriceOperationCompleted
            End If
            ' The seven values must stay in GetMasterPrice's order, with NoPax still boxed as an
            ' Integer.
            Me.InvokeAsync("GetMasterPrice", New Object() {FromCity, Tocity, OutDate, ReturnDate, AirLine, NoPax, FareType}, Me.GetMasterPriceOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMasterPriceOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetMasterPriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like every other callback here, it only wraps what InvokeAsync reported. No
                ' retry or error handling happens on this side.
                RaiseEvent GetMasterPriceCompleted(Me, New GetMasterPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Cancels only the pending call whose userState matches. Its Completed event is still
        ''' raised, with Cancelled set.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' Forwards unchanged to the base implementation. Passing Nothing targets the pending
            ' call started by any overload that omits userState, since all of them share that key.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' Decides whether Url points at a local development server. The only effect of the answer
        ''' is whether default credentials are switched on automatically.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing or an empty string counts as not local, and no Uri is parsed. The empty
            ' check compares references, so it matches the shared String.Empty instance.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Example: assigning Nothing to Url makes this return False for the new address.
                ' Leaving a local address that way therefore counts as moving to a remote one and
                ' can drop default credentials.
                Return false
            End If
            ' A relative or malformed address makes System.Uri throw UriFormatException. Both the
            ' constructor and the Url setter can therefore throw on a bad setting.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Handler type for HelloWorldCompleted. The sender is the client, and e carries the outcome of
    ''' one call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub HelloWorldCompletedEventHandler(ByVal sender As Object, ByVal e As HelloWorldCompletedEventArgs)
    
    ''' <summary>
    ''' Holds the outcome of one HelloWorldAsync call. The base class keeps Error, Cancelled and
    ''' UserState, and this class adds only the raw results array and a typed view of its first
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HelloWorldCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Kept by reference as received from the callback. Element 0 is the operation's return
        ''' value.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code inside this assembly, here the client's completion callback, can
        ''' create these objects.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String
            Get
                ' Throws a TargetInvocationException wrapping Error when the call failed, and an
                ' InvalidOperationException when it was cancelled. A handler that must not throw
                ' should read e.Error and e.Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' Reached only for a call that neither failed nor was cancelled, so results holds
                ' the reply.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The delegate and args pairs below follow the HelloWorld pair. Only the operation name and
    ''' the type of Result change.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindFlightsCompletedEventHandler(ByVal sender As Object, ByVal e As FindFlightsCompletedEventArgs)
    
    ''' <summary>
    ''' Result here is a String array, matching the blocking FindFlights.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindFlightsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                ' The error check runs again on every read, so for a failed call each read of
                ' Result throws, not only the first.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetPricesCompletedEventHandler(ByVal sender As Object, ByVal e As GetPricesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetPricesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As String()
            Get
                ' Performs the same error and cancellation check before returning the price lines.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CheckSessionStatusCompletedEventHandler(ByVal sender As Object, ByVal e As CheckSessionStatusCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckSessionStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result returns the same array instance on each read, so changes one handler makes to it
        ''' are seen by any later handler of the same event.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub DeletePnrCompletedEventHandler(ByVal sender As Object, ByVal e As DeletePnrCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class DeletePnrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is a Boolean. CType unboxes element 0, and a failed or cancelled call throws
        ''' instead of returning False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FullScreenCompletedEventHandler(ByVal sender As Object, ByVal e As FullScreenCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FullScreenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the String array of lines that FullScreen would have returned.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetHotelDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As GetHotelDetailsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetHotelDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' For GetHotelDetails, Result is a single String, like the blocking method.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetHotelsCompletedEventHandler(ByVal sender As Object, ByVal e As GetHotelsCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetHotelsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the same String array type that GetHotels returns.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TestCompletedEventHandler(ByVal sender As Object, ByVal e As TestCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TestCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Test's reply is a String array as well.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FindFirstAvailCompletedEventHandler(ByVal sender As Object, ByVal e As FindFirstAvailCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FindFirstAvailCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' For FindFirstAvail, Result is a single String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ReadPriceFromPnrCompletedEventHandler(ByVal sender As Object, ByVal e As ReadPriceFromPnrCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadPriceFromPnrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the String array that ReadPriceFromPnr would have returned.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetFFNameCompletedEventHandler(ByVal sender As Object, ByVal e As GetFFNameCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetFFNameCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' For GetFFName, Result is a single String.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ReadFullPnrCompletedEventHandler(ByVal sender As Object, ByVal e As ReadFullPnrCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadFullPnrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the String array that ReadFullPnr would have returned.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub TimaTicCompletedEventHandler(ByVal sender As Object, ByVal e As TimaTicCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TimaTicCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the String array that TimaTic would have returned.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CreatePNRCompletedEventHandler(ByVal sender As Object, ByVal e As CreatePNRCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreatePNRCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result is the String array that CreatePNR returns. This args type keeps none of the
        ''' request values, UserName and Password included.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetMasterPriceCompletedEventHandler(ByVal sender As Object, ByVal e As GetMasterPriceCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetMasterPriceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Result returns the String array from the reply. NoPax and the other request values are
        ''' not kept in this object.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
End Namespace
