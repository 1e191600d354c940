' Calls a SOAP web service over HTTP that offers two operations. One sends a single string and
' returns a GetFromWs, and the other sends two city strings and two date strings and returns a
' WSFareHeader listing FareDetails entries. The client class inherits SoapHttpClientProtocol,
' which serializes the arguments, posts them to Url and deserializes the reply. Each operation has
' a blocking form and an Async form, whose completion callback raises an event carrying the
' matching CompletedEventArgs. The constructor reads the endpoint from application settings and
' turns on default credentials for a localhost endpoint on a high port. The shadowed Url and
' UseDefaultCredentials properties track whether that choice was automatic, so it can be undone
' when the endpoint moves elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Worldspan
    
    ''' <summary>
    ''' Invoke finds an operation's SOAP metadata by method name, so each string passed to Invoke or
    ''' InvokeAsync must equal the method's own name. The action, namespace and wrapped literal
    ''' style are taken from the SoapDocumentMethodAttribute on that method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="WorldspanSoap", [Namespace]:="http://microsoft.com/webservices/")>  _
    Public Class Worldspan
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each of these delegates is created on the first async call and reused, so one delegate
        ''' instance per operation serves every pending call.
        ''' </summary>
        Private GetWorldspanScreenOperationCompleted As System.Threading.SendOrPostCallback
        
        Private FareDisplayOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is False only when the constructor turned on default credentials by itself. It is
        ''' True once the caller assigns UseDefaultCredentials, or when the endpoint was not local
        ''' at construction. The Url setter reads it to decide whether to undo the automatic choice.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            MyBase.New
            ' Assigning through Me.Url runs the shadowed setter below, not the base one, so the
            ' credential check also runs during construction.
            Me.Url = My.MySettings.Default.AmadeusPrices_Worldspan_Worldspan
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' The shadowed UseDefaultCredentials setter marks the flag True, so the next line
                ' resets it to False to record that this choice was automatic. Swapping the two
                ' lines would lose that record.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' A non-local endpoint keeps the base credential setting and marks it as settled,
                ' so later Url changes never touch it.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This shadows the base property rather than overriding it, so the credential reset
        ''' happens only through a reference typed as this class. Assigning through a
        ''' SoapHttpClientProtocol variable goes straight to the base setter.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' For example, built with a localhost URL on port 8080, UseDefaultCredentials is
                ' True and the flag is False. Setting Url to another host then turns default
                ' credentials off. If the caller had set UseDefaultCredentials in between, the
                ' flag is True and the setting is left alone.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' MyBase is used so the flag stays False. Moving back to a local URL later
                    ' does not turn default credentials on again.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment, even of the current value, counts as explicit and disables the automatic
        ''' reset in the Url setter.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event GetWorldspanScreenCompleted As GetWorldspanScreenCompletedEventHandler
        
        '''<remarks/>
        Public Event FareDisplayCompleted As FareDisplayCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://microsoft.com/webservices/GetWorldspanScreen", RequestNamespace:="http://microsoft.com/webservices/", ResponseNamespace:="http://microsoft.com/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWorldspanScreen(ByVal input As String) As GetFromWs
            ' Invoke blocks until the reply arrives and throws on SOAP faults or transport errors.
            ' The argument array must follow the method's parameter order, and slot 0 of the
            ' returned array is the operation's return value.
            Dim results() As Object = Me.Invoke("GetWorldspanScreen", New Object() {input})
            Return CType(results(0),GetFromWs)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetWorldspanScreenAsync(ByVal input As String)
            ' This passes Nothing as the user state, so the completion handler sees Nothing in
            ' UserState.
            Me.GetWorldspanScreenAsync(input, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetWorldspanScreenAsync(ByVal input As String, ByVal userState As Object)
            ' The callback delegate is created lazily on the first call and reused for later ones.
            If (Me.GetWorldspanScreenOperationCompleted Is Nothing) Then
                Me.GetWorldspanScreenOperationCompleted = AddressOf Me.OnGetWorldspanScreenOperationCompleted
            End If
            ' InvokeAsync returns at once. The completion callback is posted through the
            ' synchronization context captured when the call started, so the event handler runs in
            ' that context.
            Me.InvokeAsync("GetWorldspanScreen", New Object() {input}, Me.GetWorldspanScreenOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetWorldspanScreenOperationCompleted(ByVal arg As Object)
            ' GetWorldspanScreenCompletedEvent is the implicit field behind the event. When no
            ' handler is attached, the result, including any error it carries, is dropped without
            ' notice.
            If (Not (Me.GetWorldspanScreenCompletedEvent) Is Nothing) Then
                ' The callback argument carries Results, Error, Cancelled and UserState, and all
                ' four are copied into the typed event args.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetWorldspanScreenCompleted(Me, New GetWorldspanScreenCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://microsoft.com/webservices/FareDisplay", RequestNamespace:="http://microsoft.com/webservices/", ResponseNamespace:="http://microsoft.com/webservices/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FareDisplay(ByVal FromCity As String, ByVal ToCity As String, ByVal OutDate As String, ByVal ReturnDate As String) As WSFareHeader
            ' The four strings go to the service in this order. The dates are sent as text exactly
            ' as given, with no parsing or format check on this side.
            Dim results() As Object = Me.Invoke("FareDisplay", New Object() {FromCity, ToCity, OutDate, ReturnDate})
            Return CType(results(0),WSFareHeader)
        End Function
        
        '''<remarks/>
        Public Overloads Sub FareDisplayAsync(ByVal FromCity As String, ByVal ToCity As String, ByVal OutDate As String, ByVal ReturnDate As String)
            Me.FareDisplayAsync(FromCity, ToCity, OutDate, ReturnDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub FareDisplayAsync(ByVal FromCity As String, ByVal ToCity As String, ByVal OutDate As String, ByVal ReturnDate As String, ByVal userState As Object)
            If (Me.FareDisplayOperationCompleted Is Nothing) Then
                Me.FareDisplayOperationCompleted = AddressOf Me.OnFareDisplayOperationCompleted
            End If
            ' Each call builds its own argument array, so concurrent FareDisplayAsync calls share
            ' nothing except the reused callback delegate.
            Me.InvokeAsync("FareDisplay", New Object() {FromCity, ToCity, OutDate, ReturnDate}, Me.FareDisplayOperationCompleted, userState)
        End Sub
        
        Private Sub OnFareDisplayOperationCompleted(ByVal arg As Object)
            ' As with the other operation, nothing is raised when no handler is attached.
            If (Not (Me.FareDisplayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FareDisplayCompleted(Me, New FareDisplayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' This cancels the pending call that was started with the same userState object. Its
            ' handler then sees Cancelled as True, and reading Result throws.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' This returns True only for the host localhost, compared case-insensitively, on port 1024
        ''' or above. For example, a localhost http URL with no explicit port uses port 80 and
        ''' counts as not local, while the same host on port 8080 counts as local.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A missing URL returns False before any parsing is attempted.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' New Uri throws UriFormatException for a relative or malformed string, so a bad
            ' setting value fails here, in the constructor or in the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://microsoft.com/webservices/")>  _
    Public Class GetFromWs
        
        ''' <summary>
        ''' Element names come from the public property names, such as WSString and lEraseWrite, not
        ''' from these field names. A missing WSString element leaves the array as Nothing.
        ''' </summary>
        Private wSStringField() As String
        
        Private sendStrField As String
        
        ''' <summary>
        ''' The status and error values are passed through unchanged, and this class does not
        ''' interpret them.
        ''' </summary>
        Private queryStatusField As Integer
        
        Private lEraseWriteField As Integer
        
        Private lstatusField As Integer
        
        Private errorCodeField As String
        
        '''<remarks/>
        Public Property WSString() As String()
            Get
                Return Me.wSStringField
            End Get
            Set
                Me.wSStringField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SendStr() As String
            Get
                Return Me.sendStrField
            End Get
            Set
                Me.sendStrField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property QueryStatus() As Integer
            Get
                Return Me.queryStatusField
            End Get
            Set
                Me.queryStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lEraseWrite() As Integer
            Get
                Return Me.lEraseWriteField
            End Get
            Set
                Me.lEraseWriteField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property lstatus() As Integer
            Get
                Return Me.lstatusField
            End Get
            Set
                Me.lstatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://microsoft.com/webservices/")>  _
    Public Class FareDetails
        
        ''' <summary>
        ''' Holds one fare entry inside WSFareHeader.FareD, mapped by exact property name like the
        ''' other types here.
        ''' </summary>
        Private fareNoField As Integer
        
        Private fareNameField As String
        
        ''' <summary>
        ''' The one-way and return amounts are Double, so binary rounding can affect equality
        ''' comparisons on them.
        ''' </summary>
        Private oWfareField As Double
        
        Private rTfareField As Double
        
        Private globalDirField As String
        
        Private bookingCodeField As String
        
        Private advSalesField As String
        
        ''' <summary>
        ''' The minimum, maximum and date values are kept as strings, so any numeric or date
        ''' handling, including its culture, is up to the caller.
        ''' </summary>
        Private fareMinField As String
        
        Private fareMaxField As String
        
        Private airlineField As String
        
        Private fromDateField As String
        
        Private toDateField As String
        
        Private errField As String
        
        Private allScreenField As String
        
        Private flightOutField As String
        
        Private flightReturnField As String
        
        ''' <summary>
        ''' This defaults to False when the element is absent.
        ''' </summary>
        Private isOKField As Boolean
        
        Private vcField As String
        
        '''<remarks/>
        Public Property fareNo() As Integer
            Get
                Return Me.fareNoField
            End Get
            Set
                Me.fareNoField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FareName() As String
            Get
                Return Me.fareNameField
            End Get
            Set
                Me.fareNameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property OWfare() As Double
            Get
                Return Me.oWfareField
            End Get
            Set
                Me.oWfareField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RTfare() As Double
            Get
                Return Me.rTfareField
            End Get
            Set
                Me.rTfareField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GlobalDir() As String
            Get
                Return Me.globalDirField
            End Get
            Set
                Me.globalDirField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property BookingCode() As String
            Get
                Return Me.bookingCodeField
            End Get
            Set
                Me.bookingCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AdvSales() As String
            Get
                Return Me.advSalesField
            End Get
            Set
                Me.advSalesField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FareMin() As String
            Get
                Return Me.fareMinField
            End Get
            Set
                Me.fareMinField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FareMax() As String
            Get
                Return Me.fareMaxField
            End Get
            Set
                Me.fareMaxField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Airline() As String
            Get
                Return Me.airlineField
            End Get
            Set
                Me.airlineField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FromDate() As String
            Get
                Return Me.fromDateField
            End Get
            Set
                Me.fromDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ToDate() As String
            Get
                Return Me.toDateField
            End Get
            Set
                Me.toDateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Err() As String
            Get
                Return Me.errField
            End Get
            Set
                Me.errField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property allScreen() As String
            Get
                Return Me.allScreenField
            End Get
            Set
                Me.allScreenField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FlightOut() As String
            Get
                Return Me.flightOutField
            End Get
            Set
                Me.flightOutField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FlightReturn() As String
            Get
                Return Me.flightReturnField
            End Get
            Set
                Me.flightReturnField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property IsOK() As Boolean
            Get
                Return Me.isOKField
            End Get
            Set
                Me.isOKField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property VC() As String
            Get
                Return Me.vcField
            End Get
            Set
                Me.vcField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://microsoft.com/webservices/")>  _
    Public Class WSFareHeader
        
        ''' <summary>
        ''' NoOfFares is a separate element, and nothing here keeps it equal to the length of FareD.
        ''' Loop over the array itself after checking that it is not Nothing.
        ''' </summary>
        Private noOfFaresField As Integer
        
        Private errorCodeField As String
        
        Private currField As String
        
        Private fareTypeField As String
        
        Private fareDField() As FareDetails
        
        '''<remarks/>
        Public Property NoOfFares() As Integer
            Get
                Return Me.noOfFaresField
            End Get
            Set
                Me.noOfFaresField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property Curr() As String
            Get
                Return Me.currField
            End Get
            Set
                Me.currField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FareType() As String
            Get
                Return Me.fareTypeField
            End Get
            Set
                Me.fareTypeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FareD() As FareDetails()
            Get
                Return Me.fareDField
            End Get
            Set
                Me.fareDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub GetWorldspanScreenCompletedEventHandler(ByVal sender As Object, ByVal e As GetWorldspanScreenCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetWorldspanScreenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This uses a single-slot layout, where slot 0 is the operation's return value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As GetFromWs
            Get
                ' This throws if the call failed or was cancelled, before slot 0 is read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetFromWs)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub FareDisplayCompletedEventHandler(ByVal sender As Object, ByVal e As FareDisplayCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class FareDisplayCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As WSFareHeader
            Get
                Me.RaiseExceptionIfNecessary
                ' This returns Nothing if the service returned no header, so check before reading
                ' NoOfFares or FareD.
                Return CType(Me.results(0),WSFareHeader)
            End Get
        End Property
    End Class
End Namespace
