' Wraps a remote SOAP service in a SoapHttpClientProtocol subclass that exposes nine operations:
' session check, currency rate, hotel availability, price display, currency calculation, hotel
' details, booking, reading a booking record and saving pictures. Each operation has a blocking
' function that passes its arguments to Invoke in parameter order and casts the first element of
' the reply. Each also has a pair of Async overloads: the short one forwards a Nothing userState,
' and the long one caches a completion callback and calls InvokeAsync. That callback repackages
' the base class's InvokeCompletedEventArgs into an operation-specific args object and raises the
' matching Completed event. The constructor takes the endpoint from application settings, and the
' shadowed Url and UseDefaultCredentials properties share one flag that decides whether a later
' Url change may switch default credentials off again.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AmaHotel
    
    ''' <summary>
    ''' SOAP client for the TelmeLioHotel service. Each operation comes as a blocking call plus two
    ''' Async overloads whose result arrives through the matching Completed event.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="TelmeLioHotelSoap", [Namespace]:="http://api.telmelio.com/")>  _
    Public Class TelmeLioHotel
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion delegate for CheckSessionStatusAsync. It stays Nothing until the first async
        ''' call creates it, and every later call reuses the same delegate instead of building a new
        ''' one.
        ''' </summary>
        Private CheckSessionStatusOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for CurrencyRateAsync, filled on its first use.
        ''' </summary>
        Private CurrencyRateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for HotelAvAsync, filled on its first use.
        ''' </summary>
        Private HotelAvOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for HotelDisplayPriceAsync, filled on its first use.
        ''' </summary>
        Private HotelDisplayPriceOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for CurrencyCalculatorAsync, filled on its first use.
        ''' </summary>
        Private CurrencyCalculatorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for HotelDetailsAsync, filled on its first use.
        ''' </summary>
        Private HotelDetailsOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for BookHotelAsync, filled on its first use.
        ''' </summary>
        Private BookHotelOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for ReadHotelPnrAsync, filled on its first use.
        ''' </summary>
        Private ReadHotelPnrOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Cached completion delegate for SavePicturesAsync, filled on its first use.
        ''' </summary>
        Private SavePicturesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while default credentials were switched on automatically for a localhost
        ''' endpoint. The Url setter reads it to decide whether it may undo that automatic choice.
        ''' Any explicit assignment through UseDefaultCredentials sets it to True for good.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from the application settings entry, so the address can change
            ' without rebuilding. This assignment goes through the shadowed Url setter. At this
            ' point MyBase.Url is still empty, so the setter's localhost check on the old value
            ' returns False and it only stores the value.
            Me.Url = Global.AmadeusPrices.My.MySettings.Default.AmadeusPrices_AmaHotel_TelmeLioHotel
            ' A localhost endpoint on a port of 1024 or above gets the current Windows credentials
            ' automatically. The flag is left False so that the Url setter can later withdraw them
            ' if the endpoint moves away from localhost.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For any other endpoint, marking credentials as explicitly set stops the Url
                ' setter from ever changing UseDefaultCredentials on its own.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that moving the client off a local test endpoint also drops the
        ''' default credentials that were switched on automatically.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reading goes straight to the base property, with no extra state involved.
                Return MyBase.Url
            End Get
            Set
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes to MyBase instead of Me so that the explicit-setting flag stays
                    ' False. A later move back to localhost and away again is then still handled
                    ' the same way.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only to record that the caller chose a value, which takes
        ''' priority over the automatic localhost rule.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base value is set first and the flag afterwards. Once the flag is True, the
                ' Url setter no longer touches credentials.
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Raised by OnCheckSessionStatusOperationCompleted when an asynchronous CheckSessionStatus
        ''' call finishes, fails or is cancelled. If no handler is attached, the result is dropped.
        ''' </summary>
        Public Event CheckSessionStatusCompleted As CheckSessionStatusCompletedEventHandler
        
        ''' <summary>
        ''' Raised when CurrencyRateAsync finishes. It carries the rate, an error or the cancelled
        ''' state.
        ''' </summary>
        Public Event CurrencyRateCompleted As CurrencyRateCompletedEventHandler
        
        ''' <summary>
        ''' Raised when HotelAvAsync finishes. It carries the availability result or the failure.
        ''' </summary>
        Public Event HotelAvCompleted As HotelAvCompletedEventHandler
        
        ''' <summary>
        ''' Raised when HotelDisplayPriceAsync finishes.
        ''' </summary>
        Public Event HotelDisplayPriceCompleted As HotelDisplayPriceCompletedEventHandler
        
        ''' <summary>
        ''' Raised when CurrencyCalculatorAsync finishes.
        ''' </summary>
        Public Event CurrencyCalculatorCompleted As CurrencyCalculatorCompletedEventHandler
        
        ''' <summary>
        ''' Raised when HotelDetailsAsync finishes.
        ''' </summary>
        Public Event HotelDetailsCompleted As HotelDetailsCompletedEventHandler
        
        ''' <summary>
        ''' Raised when BookHotelAsync finishes. It carries the booking result or the failure.
        ''' </summary>
        Public Event BookHotelCompleted As BookHotelCompletedEventHandler
        
        ''' <summary>
        ''' Raised when ReadHotelPnrAsync finishes.
        ''' </summary>
        Public Event ReadHotelPnrCompleted As ReadHotelPnrCompletedEventHandler
        
        ''' <summary>
        ''' Raised when SavePicturesAsync finishes.
        ''' </summary>
        Public Event SavePicturesCompleted As SavePicturesCompletedEventHandler
        
        ''' <summary>
        ''' This is a document/literal, wrapped call. The request body is a single
        ''' CheckSessionStatus element in the service namespace whose children are the parameters by
        ''' name, and the attribute's action string is sent as the SOAPAction header.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/CheckSessionStatus", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CheckSessionStatus(ByVal UserName As String, ByVal PassWord As String) As SessionHeader
            ' Invoke looks up this method by the name given and serializes the array positionally
            ' against this method's parameters, so the array order must match the signature. A
            ' SOAP fault from the server surfaces here as a SoapException, which is not caught.
            Dim results() As Object = Me.Invoke("CheckSessionStatus", New Object() {UserName, PassWord})
            ' The wrapped reply holds one return value, at index 0, which is cast to the declared
            ' return type.
            Return CType(results(0),SessionHeader)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes no userState and otherwise behaves the same as the full
        ''' overload.
        ''' </summary>
        Public Overloads Sub CheckSessionStatusAsync(ByVal UserName As String, ByVal PassWord As String)
            Me.CheckSessionStatusAsync(UserName, PassWord, Nothing)
        End Sub
        
        Public Overloads Sub CheckSessionStatusAsync(ByVal UserName As String, ByVal PassWord As String, ByVal userState As Object)
            ' The delegate is created only once per instance and reused by every later async call.
            If (Me.CheckSessionStatusOperationCompleted Is Nothing) Then
                Me.CheckSessionStatusOperationCompleted = AddressOf Me.OnCheckSessionStatusOperationCompleted
            End If
            ' The call is started without blocking. When it ends, the base class invokes the
            ' cached delegate with an InvokeCompletedEventArgs that holds the results, any error,
            ' the cancel flag and this userState, which is also the key CancelAsync uses.
            Me.InvokeAsync("CheckSessionStatus", New Object() {UserName, PassWord}, Me.CheckSessionStatusOperationCompleted, userState)
        End Sub
        
        Private Sub OnCheckSessionStatusOperationCompleted(ByVal arg As Object)
            ' CheckSessionStatusCompletedEvent is the backing delegate Visual Basic creates for
            ' the event. Testing it skips building the args object when nobody is listening.
            If (Not (Me.CheckSessionStatusCompletedEvent) Is Nothing) Then
                ' arg is always the InvokeCompletedEventArgs that the base class hands to the
                ' callback, so the cast matches what InvokeAsync delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged. A failed or
                ' cancelled call therefore still raises the event, with Error or Cancelled set
                ' rather than a usable result.
                RaiseEvent CheckSessionStatusCompleted(Me, New CheckSessionStatusCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wrapped document/literal binding, here for the CurrencyRate operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/CurrencyRate", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyRate(ByVal UserName As String, ByVal PassWord As String, ByVal CurrencyCode As String) As Double
            ' Credentials travel with every call, together with the currency code, in this exact
            ' order.
            Dim results() As Object = Me.Invoke("CurrencyRate", New Object() {UserName, PassWord, CurrencyCode})
            ' The reply's first element is unboxed to Double. The serializer supplies the typed
            ' value, so no parsing happens here.
            Return CType(results(0),Double)
        End Function
        
        Public Overloads Sub CurrencyRateAsync(ByVal UserName As String, ByVal PassWord As String, ByVal CurrencyCode As String)
            Me.CurrencyRateAsync(UserName, PassWord, CurrencyCode, Nothing)
        End Sub
        
        Public Overloads Sub CurrencyRateAsync(ByVal UserName As String, ByVal PassWord As String, ByVal CurrencyCode As String, ByVal userState As Object)
            ' The delegate is built on the first CurrencyRateAsync call and reused afterwards.
            If (Me.CurrencyRateOperationCompleted Is Nothing) Then
                Me.CurrencyRateOperationCompleted = AddressOf Me.OnCurrencyRateOperationCompleted
            End If
            Me.InvokeAsync("CurrencyRate", New Object() {UserName, PassWord, CurrencyCode}, Me.CurrencyRateOperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencyRateOperationCompleted(ByVal arg As Object)
            ' The event is raised only if a handler is attached. Otherwise the completed call
            ' produces nothing.
            If (Not (Me.CurrencyRateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyRateCompleted(Me, New CurrencyRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Availability search for a city and date range, using the same wrapped binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/HotelAv", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HotelAv(ByVal UserName As String, ByVal PassWord As String, ByVal City As String, ByVal DateIn As String, ByVal DateOut As String, ByVal Location As String, ByVal RoomSGL As Boolean) As HotelHeader
            ' The dates are passed as strings and sent as they are, with no formatting here, so
            ' the caller must supply whatever format the service expects. RoomSGL is serialized as
            ' an XML boolean.
            Dim results() As Object = Me.Invoke("HotelAv", New Object() {UserName, PassWord, City, DateIn, DateOut, Location, RoomSGL})
            Return CType(results(0),HotelHeader)
        End Function
        
        Public Overloads Sub HotelAvAsync(ByVal UserName As String, ByVal PassWord As String, ByVal City As String, ByVal DateIn As String, ByVal DateOut As String, ByVal Location As String, ByVal RoomSGL As Boolean)
            Me.HotelAvAsync(UserName, PassWord, City, DateIn, DateOut, Location, RoomSGL, Nothing)
        End Sub
        
        Public Overloads Sub HotelAvAsync(ByVal UserName As String, ByVal PassWord As String, ByVal City As String, ByVal DateIn As String, ByVal DateOut As String, ByVal Location As String, ByVal RoomSGL As Boolean, ByVal userState As Object)
            If (Me.HotelAvOperationCompleted Is Nothing) Then
                Me.HotelAvOperationCompleted = AddressOf Me.OnHotelAvOperationCompleted
            End If
            ' The argument array repeats the blocking call's order, plus the userState, so both
            ' paths send identical requests.
            Me.InvokeAsync("HotelAv", New Object() {UserName, PassWord, City, DateIn, DateOut, Location, RoomSGL}, Me.HotelAvOperationCompleted, userState)
        End Sub
        
        Private Sub OnHotelAvOperationCompleted(ByVal arg As Object)
            ' The pattern is the same as the other completion callbacks: the arguments are
            ' repackaged into HotelAvCompletedEventArgs only when a handler exists.
            If (Not (Me.HotelAvCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HotelAvCompleted(Me, New HotelAvCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Price display for one hotel, using the same wrapped binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/HotelDisplayPrice", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HotelDisplayPrice(ByVal UserName As String, ByVal PassWord As String, ByVal HotelCurrency As String, ByVal DateIn As String, ByVal DateOut As String, ByVal ChainCode As String, ByVal HotelCode As String, ByVal BookingSource As String, ByVal RoomSGL As Boolean) As HotelPriceHeader
            ' Nine arguments are passed positionally. Reordering the parameters of this method
            ' would change which XML element each value is written to.
            Dim results() As Object = Me.Invoke("HotelDisplayPrice", New Object() {UserName, PassWord, HotelCurrency, DateIn, DateOut, ChainCode, HotelCode, BookingSource, RoomSGL})
            Return CType(results(0),HotelPriceHeader)
        End Function
        
        Public Overloads Sub HotelDisplayPriceAsync(ByVal UserName As String, ByVal PassWord As String, ByVal HotelCurrency As String, ByVal DateIn As String, ByVal DateOut As String, ByVal ChainCode As String, ByVal HotelCode As String, ByVal BookingSource As String, ByVal RoomSGL As Boolean)
            Me.HotelDisplayPriceAsync(UserName, PassWord, HotelCurrency, DateIn, DateOut, ChainCode, HotelCode, BookingSource, RoomSGL, Nothing)
        End Sub
        
        Public Overloads Sub HotelDisplayPriceAsync(ByVal UserName As String, ByVal PassWord As String, ByVal HotelCurrency As String, ByVal DateIn As String, ByVal DateOut As String, ByVal ChainCode As String, ByVal HotelCode As String, ByVal BookingSource As String, ByVal RoomSGL As Boolean, ByVal userState As Object)
            If (Me.HotelDisplayPriceOperationCompleted Is Nothing) Then
                Me.HotelDisplayPriceOperationCompleted = AddressOf Me.OnHotelDisplayPriceOperationCompleted
            End If
            ' The values are the same as the blocking call's, with a Nothing-safe userState passed
            ' through to the completion.
            Me.InvokeAsync("HotelDisplayPrice", New Object() {UserName, PassWord, HotelCurrency, DateIn, DateOut, ChainCode, HotelCode, BookingSource, RoomSGL}, Me.HotelDisplayPriceOperationCompleted, userState)
        End Sub
        
        Private Sub OnHotelDisplayPriceOperationCompleted(ByVal arg As Object)
            If (Not (Me.HotelDisplayPriceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HotelDisplayPriceCompleted(Me, New HotelDisplayPriceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This operation sends no user name or password, unlike most other operations here. Only
        ''' the currency, the amount and the isconnected flag go to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/CurrencyCalculator", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CurrencyCalculator(ByVal InputCurrency As String, ByVal Amount As Double, ByVal isconnected As Boolean) As CurHeader
            ' Amount is serialized as an XML double.
            Dim results() As Object = Me.Invoke("CurrencyCalculator", New Object() {InputCurrency, Amount, isconnected})
            Return CType(results(0),CurHeader)
        End Function
        
        Public Overloads Sub CurrencyCalculatorAsync(ByVal InputCurrency As String, ByVal Amount As Double, ByVal isconnected As Boolean)
            Me.CurrencyCalculatorAsync(InputCurrency, Amount, isconnected, Nothing)
        End Sub
        
        Public Overloads Sub CurrencyCalculatorAsync(ByVal InputCurrency As String, ByVal Amount As Double, ByVal isconnected As Boolean, ByVal userState As Object)
            If (Me.CurrencyCalculatorOperationCompleted Is Nothing) Then
                Me.CurrencyCalculatorOperationCompleted = AddressOf Me.OnCurrencyCalculatorOperationCompleted
            End If
            ' The request starts in the background, and the cached delegate later raises
            ' CurrencyCalculatorCompleted.
            Me.InvokeAsync("CurrencyCalculator", New Object() {InputCurrency, Amount, isconnected}, Me.CurrencyCalculatorOperationCompleted, userState)
        End Sub
        
        Private Sub OnCurrencyCalculatorOperationCompleted(ByVal arg As Object)
            If (Not (Me.CurrencyCalculatorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CurrencyCalculatorCompleted(Me, New CurrencyCalculatorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Details lookup for one hotel, using the same wrapped binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/HotelDetails", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function HotelDetails(ByVal UserName As String, ByVal PassWord As String, ByVal ChainCode As String, ByVal AmadeusHotelCode As String, ByVal CateGories As String) As HotelDetailsHeader
            ' CateGories is passed through as a single string, and any list format inside it is
            ' left to the caller and the service.
            Dim results() As Object = Me.Invoke("HotelDetails", New Object() {UserName, PassWord, ChainCode, AmadeusHotelCode, CateGories})
            Return CType(results(0),HotelDetailsHeader)
        End Function
        
        Public Overloads Sub HotelDetailsAsync(ByVal UserName As String, ByVal PassWord As String, ByVal ChainCode As String, ByVal AmadeusHotelCode As String, ByVal CateGories As String)
            Me.HotelDetailsAsync(UserName, PassWord, ChainCode, AmadeusHotelCode, CateGories, Nothing)
        End Sub
        
        Public Overloads Sub HotelDetailsAsync(ByVal UserName As String, ByVal PassWord As String, ByVal ChainCode As String, ByVal AmadeusHotelCode As String, ByVal CateGories As String, ByVal userState As Object)
            If (Me.HotelDetailsOperationCompleted Is Nothing) Then
                Me.HotelDetailsOperationCompleted = AddressOf Me.OnHotelDetailsOperationCompleted
            End If
            ' The call is non-blocking, and the outcome arrives through HotelDetailsCompleted.
            Me.InvokeAsync("HotelDetails", New Object() {UserName, PassWord, ChainCode, AmadeusHotelCode, CateGories}, Me.HotelDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnHotelDetailsOperationCompleted(ByVal arg As Object)
            If (Not (Me.HotelDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent HotelDetailsCompleted(Me, New HotelDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Booking operation with seventeen parameters, using the same wrapped binding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/BookHotel", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BookHotel(ByVal UserName As String, ByVal PassWord As String, ByVal PaxName As String, ByVal HotelCode As String, ByVal DateIn As String, ByVal DateOut As String, ByVal RoomType As String, ByVal RateCode As String, ByVal BookingSource As String, ByVal GarantieType As String, ByVal CCardCode As String, ByVal CCard As String, ByVal CCmonth As String, ByVal CCyear As String, ByVal SpecielInformation As String, ByVal NoOfRoom As Integer, ByVal NoOfPax As Integer) As HotelPNRHeader
            ' Card details, dates and counts all go in one positional array. NoOfRoom and NoOfPax
            ' are sent as XML integers, and every other argument as a string.
            Dim results() As Object = Me.Invoke("BookHotel", New Object() {UserName, PassWord, PaxName, HotelCode, DateIn, DateOut, RoomType, RateCode, BookingSource, GarantieType, CCardCode, CCard, CCmonth, CCyear, SpecielInformation, NoOfRoom, NoOfPax})
            Return CType(results(0),HotelPNRHeader)
        End Function
        
        Public Overloads Sub BookHotelAsync(ByVal UserName As String, ByVal PassWord As String, ByVal PaxName As String, ByVal HotelCode As String, ByVal DateIn As String, ByVal DateOut As String, ByVal RoomType As String, ByVal RateCode As String, ByVal BookingSource As String, ByVal GarantieType As String, ByVal CCardCode As String, ByVal CCard As String, ByVal CCmonth As String, ByVal CCyear As String, ByVal SpecielInformation As String, ByVal NoOfRoom As Integer, ByVal NoOfPax As Integer)
            ' The short overload forwards all seventeen values and adds a Nothing userState.
            Me.BookHotelAsync(UserName, PassWord, PaxName, HotelCode, DateIn, DateOut, RoomType, RateCode, BookingSource, GarantieType, CCardCode, CCard, CCmonth, CCyear, SpecielInformation, NoOfRoom, NoOfPax, Nothing)
        End Sub
        
        Public Overloads Sub BookHotelAsync(ByVal UserName As String, ByVal PassWord As String, ByVal PaxName As String, ByVal HotelCode As String, ByVal DateIn As String, ByVal DateOut As String, ByVal RoomType As String, ByVal RateCode As String, ByVal BookingSource As String, ByVal GarantieType As String, ByVal CCardCode As String, ByVal CCard As String, ByVal CCmonth As String, ByVal CCyear As String, ByVal SpecielInformation As String, ByVal NoOfRoom As Integer, ByVal NoOfPax As Integer, ByVal userState As Object)
            If (Me.BookHotelOperationCompleted Is Nothing) Then
                Me.BookHotelOperationCompleted = AddressOf Me.OnBookHotelOperationCompleted
            End If
            ' The argument order must stay identical to the blocking BookHotel, because both
            ' serialize against the same operation definition.
            Me.InvokeAsync("BookHotel", New Object() {UserName, PassWord, PaxName, HotelCode, DateIn, DateOut, RoomType, RateCode, BookingSource, GarantieType, CCardCode, CCard, CCmonth, CCyear, SpecielInformation, NoOfRoom, NoOfPax}, Me.BookHotelOperationCompleted, userState)
        End Sub
        
        Private Sub OnBookHotelOperationCompleted(ByVal arg As Object)
            ' When no handler is attached, a finished booking call raises nothing and its result
            ' is dropped.
            If (Not (Me.BookHotelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent BookHotelCompleted(Me, New BookHotelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Reads a booking record by its number, using the same wrapped binding. No credentials are
        ''' sent with this request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/ReadHotelPnr", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReadHotelPnr(ByVal PnrNo As String) As HotelReadPNRHeader
            ' The one-element array holds just PnrNo.
            Dim results() As Object = Me.Invoke("ReadHotelPnr", New Object() {PnrNo})
            Return CType(results(0),HotelReadPNRHeader)
        End Function
        
        Public Overloads Sub ReadHotelPnrAsync(ByVal PnrNo As String)
            Me.ReadHotelPnrAsync(PnrNo, Nothing)
        End Sub
        
        Public Overloads Sub ReadHotelPnrAsync(ByVal PnrNo As String, ByVal userState As Object)
            If (Me.ReadHotelPnrOperationCompleted Is Nothing) Then
                Me.ReadHotelPnrOperationCompleted = AddressOf Me.OnReadHotelPnrOperationCompleted
            End If
            ' The call starts in the background, and ReadHotelPnrCompleted reports the outcome.
            Me.InvokeAsync("ReadHotelPnr", New Object() {PnrNo}, Me.ReadHotelPnrOperationCompleted, userState)
        End Sub
        
        Private Sub OnReadHotelPnrOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReadHotelPnrCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReadHotelPnrCompleted(Me, New ReadHotelPnrCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Picture-saving operation, using the same wrapped binding. Like CurrencyCalculator and
        ''' ReadHotelPnr, it sends no credentials.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.telmelio.com/SavePictures", RequestNamespace:="http://api.telmelio.com/", ResponseNamespace:="http://api.telmelio.com/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SavePictures(ByVal ChainCode As String, ByVal HotelID As String, ByVal HotelSearchString As String) As SaveImagesHeader
            ' The chain code, hotel ID and search string are sent in that order.
            Dim results() As Object = Me.Invoke("SavePictures", New Object() {ChainCode, HotelID, HotelSearchString})
            Return CType(results(0),SaveImagesHeader)
        End Function
        
        Public Overloads Sub SavePicturesAsync(ByVal ChainCode As String, ByVal HotelID As String, ByVal HotelSearchString As String)
            Me.SavePicturesAsync(ChainCode, HotelID, HotelSearchString, Nothing)
        End Sub
        
        Public Overloads Sub SavePicturesAsync(ByVal ChainCode As String, ByVal HotelID As String, ByVal HotelSearchString As String, ByVal userState As Object)
            If (Me.SavePicturesOperationCompleted Is Nothing) Then
                Me.SavePicturesOperationCompleted = AddressOf Me.OnSavePicturesOperationCompleted
            End If
            ' The call is non-blocking, and the cached delegate raises SavePicturesCompleted.
            Me.InvokeAsync("SavePictures", New Object() {ChainCode, HotelID, HotelSearchString}, Me.SavePicturesOperationCompleted, userState)
        End Sub
        
        Private Sub OnSavePicturesOperationCompleted(ByVal arg As Object)
            If (Not (Me.SavePicturesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SavePicturesCompleted(Me, New SavePicturesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class, which cancels the pending asynchronous call started with
        ''' this same userState. That call's completion event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A Nothing url returns False before any parsing, so the constructor and the Url
            ' setter can call this on an unset address.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' Parsing requires an absolute URI. A relative or malformed string throws
            ' UriFormatException here, and that exception propagates out of the constructor or the
            ' Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            ' Both conditions must hold. The host comparison ignores case, so LOCALHOST also
            ' matches.
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
