' Option Strict Off, Option Explicit On. A SOAP client for a remote payment service, built on
' SoapHttpClientProtocol. It covers authorize, capture, delete, credit and renew, two error-code
' lookups, a card-type query, and single and list transaction queries. Each operation has three
' parts: a blocking function that sends its arguments through Invoke and copies the result array
' back into the ByRef parameters by index, two Async overloads that send through InvokeAsync with
' a lazily cached callback, and a private handler that turns the completion into a public event.
' The constructor reads the endpoint from application settings. The shadowing Url and
' UseDefaultCredentials properties share the useDefaultCredentialsSetExplicitly flag, so
' credentials switched on only because the endpoint was local can be withdrawn when the URL moves
' elsewhere.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace CCPay
    
    ''' <summary>
    ''' The binding attribute gives the SOAP binding name and the XML namespace that the operations
    ''' below belong to. DebuggerStepThrough makes the debugger step over these members instead of
    ''' into them. The base SoapHttpClientProtocol supplies the Invoke, InvokeAsync and CancelAsync
    ''' plumbing that every method here delegates to.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="PaymentSoap", [Namespace]:="https://ssl.ditonlinebetalingssystem.dk/remote/payment")>  _
    Public Class Payment
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' These are completion callbacks, one per remote operation. Each starts as Nothing, is
        ''' filled on the first asynchronous call of its operation, and is then reused for all later
        ''' calls, so no new delegate is built per request.
        ''' </summary>
        Private authorizeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getPbsErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEpayErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        Private captureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private deleteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private creditOperationCompleted As System.Threading.SendOrPostCallback
        
        Private renewOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getcardtypeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gettransactionOperationCompleted As System.Threading.SendOrPostCallback
        
        Private gettransactionlistOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Records whether the credentials setting came from a caller or from the endpoint check.
        ''' It is False only when the constructor itself switched credentials on for a local
        ''' endpoint, and that is the one case in which the Url setter may undo them.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        Public Sub New()
            MyBase.New
            ' The endpoint comes from application settings. It is assigned through the shadowing
            ' Url setter below while the flag still holds its default False.
            Me.Url = Global.AmadeusPrices.My.MySettings.Default.AmadeusPrices_CCPay_Payment
            ' The URL is parsed here, so a malformed setting throws out of the constructor. A
            ' localhost endpoint on a port of 1024 or above gets the process's default credentials
            ' automatically.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Assigning through the shadowing property sets the flag to True, so the next line
                ' must reset it to False afterwards. Swapping the two lines would make the
                ' automatic choice look explicit, and the Url setter could then never withdraw it.
                Me.UseDefaultCredentials = true
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' Any other endpoint counts as an explicit choice from the start, so later URL
                ' changes on this instance never touch the credentials setting.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows the base Url so that a URL change can withdraw credentials that were enabled
        ''' only because the old endpoint was local.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old URL is local, credentials were not set
                ' by a caller, and the new URL is not local. Example: an instance built on
                ' localhost port 8080 has credentials True and flag False. Setting a remote URL
                ' then resets credentials to False, while moving to another localhost port leaves
                ' them on. The check reads MyBase.Url before it is overwritten, so the store must
                ' stay last.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' Writing through MyBase rather than Me keeps the flag False. Moving back to a
                    ' local URL later does not switch credentials on again, because only the
                    ' constructor does that.
                    MyBase.UseDefaultCredentials = false
                End If
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base property only so that any caller assignment can be recorded.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' After any assignment, even of the value already in place, the Url setter leaves
                ' credentials alone for the life of the instance.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each event fires once per asynchronous call, when that call finishes, fails or is
        ''' cancelled. The blocking functions never raise them.
        ''' </summary>
        Public Event authorizeCompleted As authorizeCompletedEventHandler
        
        Public Event getPbsErrorCompleted As getPbsErrorCompletedEventHandler
        
        Public Event getEpayErrorCompleted As getEpayErrorCompletedEventHandler
        
        Public Event captureCompleted As captureCompletedEventHandler
        
        Public Event deleteCompleted As deleteCompletedEventHandler
        
        Public Event creditCompleted As creditCompletedEventHandler
        
        Public Event renewCompleted As renewCompletedEventHandler
        
        Public Event getcardtypeCompleted As getcardtypeCompletedEventHandler
        
        Public Event gettransactionCompleted As gettransactionCompletedEventHandler
        
        Public Event gettransactionlistCompleted As gettransactionlistCompletedEventHandler
        
        ''' <summary>
        ''' The SOAP action and the document/literal wrapped style shape the request: the parameters
        ''' become child elements of one wrapper element named after the operation. The ByRef
        ''' parameters are in/out, so their current values are sent too.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/authorize", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function authorize(ByVal merchantnumber As Integer, ByVal cardnumber As String, ByVal expiremonth As Integer, ByVal expireyear As Integer, ByVal cvc As Integer, ByVal orderid As String, ByVal amount As Integer, ByVal currency As Integer, ByVal instantcapture As Integer, ByVal group As String, ByVal description As String, ByVal validCardTypes() As CardType, ByVal ipaddress As String, ByVal email As String, ByVal sms As String, ByVal cardholder As String, ByRef fraud As Integer, ByRef transactionid As Long, ByRef pbsresponse As Integer, ByRef epayresponse As Integer) As Boolean
            ' Invoke serializes all twenty values and blocks until the response is read. A SOAP
            ' fault surfaces as an exception before any ByRef assignment, so the caller's
            ' variables keep their old values in that case.
            Dim results() As Object = Me.Invoke("authorize", New Object() {merchantnumber, cardnumber, expiremonth, expireyear, cvc, orderid, amount, currency, instantcapture, group, description, validCardTypes, ipaddress, email, sms, cardholder, fraud, transactionid, pbsresponse, epayresponse})
            ' results(0) is the Boolean return. results(1) to results(4) hold fraud,
            ' transactionid, pbsresponse and epayresponse in declaration order, so these indexes
            ' must follow any change to the output parameters.
            fraud = CType(results(1),Integer)
            transactionid = CType(results(2),Long)
            pbsresponse = CType(results(3),Integer)
            epayresponse = CType(results(4),Integer)
            ' The Boolean is returned only after all four outputs are copied, so callers get the
            ' codes even when it is False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as the userState. The output parameters are ByVal here:
        ''' their values are only sent, and the returned values arrive in the completion event's
        ''' results, not in these variables.
        ''' </summary>
        Public Overloads Sub authorizeAsync(ByVal merchantnumber As Integer, ByVal cardnumber As String, ByVal expiremonth As Integer, ByVal expireyear As Integer, ByVal cvc As Integer, ByVal orderid As String, ByVal amount As Integer, ByVal currency As Integer, ByVal instantcapture As Integer, ByVal group As String, ByVal description As String, ByVal validCardTypes() As CardType, ByVal ipaddress As String, ByVal email As String, ByVal sms As String, ByVal cardholder As String, ByVal fraud As Integer, ByVal transactionid As Long, ByVal pbsresponse As Integer, ByVal epayresponse As Integer)
            Me.authorizeAsync(merchantnumber, cardnumber, expiremonth, expireyear, cvc, orderid, amount, currency, instantcapture, group, description, validCardTypes, ipaddress, email, sms, cardholder, fraud, transactionid, pbsresponse, epayresponse, Nothing)
        End Sub
        
        Public Overloads Sub authorizeAsync(ByVal merchantnumber As Integer, ByVal cardnumber As String, ByVal expiremonth As Integer, ByVal expireyear As Integer, ByVal cvc As Integer, ByVal orderid As String, ByVal amount As Integer, ByVal currency As Integer, ByVal instantcapture As Integer, ByVal group As String, ByVal description As String, ByVal validCardTypes() As CardType, ByVal ipaddress As String, ByVal email As String, ByVal sms As String, ByVal cardholder As String, ByVal fraud As Integer, ByVal transactionid As Long, ByVal pbsresponse As Integer, ByVal epayresponse As Integer, ByVal userState As Object)
            ' The delegate is built on first use and cached, so later calls reuse it.
            If (Me.authorizeOperationCompleted Is Nothing) Then
                Me.authorizeOperationCompleted = AddressOf Me.OnauthorizeOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback runs later through the
            ' SynchronizationContext that was current when the call started, so in a UI
            ' application the event arrives on the UI thread.
            Me.InvokeAsync("authorize", New Object() {merchantnumber, cardnumber, expiremonth, expireyear, cvc, orderid, amount, currency, instantcapture, group, description, validCardTypes, ipaddress, email, sms, cardholder, fraud, transactionid, pbsresponse, epayresponse}, Me.authorizeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Testing the hidden authorizeCompletedEvent field skips building event arguments when no
        ''' one is subscribed. The cast relies on InvokeAsync passing its InvokeCompletedEventArgs
        ''' to this callback.
        ''' </summary>
        Private Sub OnauthorizeOperationCompleted(ByVal arg As Object)
            If (Not (Me.authorizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState pass through unchanged. After an error
                ' or cancellation the results are not usable, so handlers should check Error and
                ' Cancelled first.
                RaiseEvent authorizeCompleted(Me, New authorizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a numeric pbsresponsecode with a language value. It gets back a string in
        ''' pbsresponsestring and a code in epayresponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/getPbsError", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getPbsError(ByVal merchantnumber As Integer, ByVal language As Integer, ByVal pbsresponsecode As Integer, ByRef pbsresponsestring As String, ByRef epayresponse As Integer) As Boolean
            ' The current pbsresponsestring is sent along with the inputs and then overwritten
            ' from results(1). The epayresponse value comes from results(2).
            Dim results() As Object = Me.Invoke("getPbsError", New Object() {merchantnumber, language, pbsresponsecode, pbsresponsestring, epayresponse})
            pbsresponsestring = CType(results(1),String)
            epayresponse = CType(results(2),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other Async pairs. This one supplies Nothing as the userState and
        ''' forwards to the overload that accepts one.
        ''' </summary>
        Public Overloads Sub getPbsErrorAsync(ByVal merchantnumber As Integer, ByVal language As Integer, ByVal pbsresponsecode As Integer, ByVal pbsresponsestring As String, ByVal epayresponse As Integer)
            Me.getPbsErrorAsync(merchantnumber, language, pbsresponsecode, pbsresponsestring, epayresponse, Nothing)
        End Sub
        
        Public Overloads Sub getPbsErrorAsync(ByVal merchantnumber As Integer, ByVal language As Integer, ByVal pbsresponsecode As Integer, ByVal pbsresponsestring As String, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.getPbsErrorOperationCompleted Is Nothing) Then
                Me.getPbsErrorOperationCompleted = AddressOf Me.OngetPbsErrorOperationCompleted
            End If
            ' The callback field is checked first so the handler is created only once per
            ' instance.
            Me.InvokeAsync("getPbsError", New Object() {merchantnumber, language, pbsresponsecode, pbsresponsestring, epayresponse}, Me.getPbsErrorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getPbsErrorCompleted only when it has subscribers.
        ''' </summary>
        Private Sub OngetPbsErrorOperationCompleted(ByVal arg As Object)
            If (Not (Me.getPbsErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getPbsErrorCompleted(Me, New getPbsErrorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors getPbsError for an epayresponsecode. The input epayresponsecode and the output
        ''' epayresponse are separate parameters, and only the second is overwritten from the
        ''' response.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/getEpayError", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getEpayError(ByVal merchantnumber As Integer, ByVal language As Integer, ByVal epayresponsecode As Integer, ByRef epayresponsestring As String, ByRef epayresponse As Integer) As Boolean
            Dim results() As Object = Me.Invoke("getEpayError", New Object() {merchantnumber, language, epayresponsecode, epayresponsestring, epayresponse})
            ' results(1) carries the string and results(2) the epayresponse code. This is the same
            ' layout as getPbsError.
            epayresponsestring = CType(results(1),String)
            epayresponse = CType(results(2),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub getEpayErrorAsync(ByVal merchantnumber As Integer, ByVal language As Integer, ByVal epayresponsecode As Integer, ByVal epayresponsestring As String, ByVal epayresponse As Integer)
            Me.getEpayErrorAsync(merchantnumber, language, epayresponsecode, epayresponsestring, epayresponse, Nothing)
        End Sub
        
        ''' <summary>
        ''' The five values are sent as given. The string and code results come back only in
        ''' getEpayErrorCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub getEpayErrorAsync(ByVal merchantnumber As Integer, ByVal language As Integer, ByVal epayresponsecode As Integer, ByVal epayresponsestring As String, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.getEpayErrorOperationCompleted Is Nothing) Then
                Me.getEpayErrorOperationCompleted = AddressOf Me.OngetEpayErrorOperationCompleted
            End If
            Me.InvokeAsync("getEpayError", New Object() {merchantnumber, language, epayresponsecode, epayresponsestring, epayresponse}, Me.getEpayErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEpayErrorOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEpayErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEpayErrorCompleted(Me, New getEpayErrorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a transactionid, an amount and a group. The amount is an Integer, so values
        ''' outside the Int32 range cannot be expressed through this method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/capture", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function capture(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal amount As Integer, ByVal group As String, ByRef pbsResponse As Integer, ByRef epayresponse As Integer) As Boolean
            Dim results() As Object = Me.Invoke("capture", New Object() {merchantnumber, transactionid, amount, group, pbsResponse, epayresponse})
            ' results(1) goes to pbsResponse and results(2) to epayresponse, in declaration order.
            pbsResponse = CType(results(1),Integer)
            epayresponse = CType(results(2),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub captureAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal amount As Integer, ByVal group As String, ByVal pbsResponse As Integer, ByVal epayresponse As Integer)
            Me.captureAsync(merchantnumber, transactionid, amount, group, pbsResponse, epayresponse, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created lazily and shared by every capture call made on this instance.
        ''' </summary>
        Public Overloads Sub captureAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal amount As Integer, ByVal group As String, ByVal pbsResponse As Integer, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.captureOperationCompleted Is Nothing) Then
                Me.captureOperationCompleted = AddressOf Me.OncaptureOperationCompleted
            End If
            Me.InvokeAsync("capture", New Object() {merchantnumber, transactionid, amount, group, pbsResponse, epayresponse}, Me.captureOperationCompleted, userState)
        End Sub
        
        Private Sub OncaptureOperationCompleted(ByVal arg As Object)
            If (Not (Me.captureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent captureCompleted(Me, New captureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the merchant number, transactionid and group, with no amount.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/delete", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function delete(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal group As String, ByRef epayresponse As Integer) As Boolean
            ' With one output parameter, the result array has two elements: the Boolean at 0 and
            ' epayresponse at 1.
            Dim results() As Object = Me.Invoke("delete", New Object() {merchantnumber, transactionid, group, epayresponse})
            epayresponse = CType(results(1),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub deleteAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal group As String, ByVal epayresponse As Integer)
            Me.deleteAsync(merchantnumber, transactionid, group, epayresponse, Nothing)
        End Sub
        
        ''' <summary>
        ''' The ByVal epayresponse is sent only as a request element. Its returned value is read
        ''' from the event results.
        ''' </summary>
        Public Overloads Sub deleteAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal group As String, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.deleteOperationCompleted Is Nothing) Then
                Me.deleteOperationCompleted = AddressOf Me.OndeleteOperationCompleted
            End If
            Me.InvokeAsync("delete", New Object() {merchantnumber, transactionid, group, epayresponse}, Me.deleteOperationCompleted, userState)
        End Sub
        
        Private Sub OndeleteOperationCompleted(ByVal arg As Object)
            If (Not (Me.deleteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent deleteCompleted(Me, New deleteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter shape and result layout as capture: results(1) is pbsresponse and
        ''' results(2) is epayresponse.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/credit", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function credit(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal amount As Integer, ByVal group As String, ByRef pbsresponse As Integer, ByRef epayresponse As Integer) As Boolean
            Dim results() As Object = Me.Invoke("credit", New Object() {merchantnumber, transactionid, amount, group, pbsresponse, epayresponse})
            pbsresponse = CType(results(1),Integer)
            epayresponse = CType(results(2),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub creditAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal amount As Integer, ByVal group As String, ByVal pbsresponse As Integer, ByVal epayresponse As Integer)
            Me.creditAsync(merchantnumber, transactionid, amount, group, pbsresponse, epayresponse, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState passed here comes back unchanged in creditCompleted. It is also what
        ''' CancelAsync matches against.
        ''' </summary>
        Public Overloads Sub creditAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal amount As Integer, ByVal group As String, ByVal pbsresponse As Integer, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.creditOperationCompleted Is Nothing) Then
                Me.creditOperationCompleted = AddressOf Me.OncreditOperationCompleted
            End If
            Me.InvokeAsync("credit", New Object() {merchantnumber, transactionid, amount, group, pbsresponse, epayresponse}, Me.creditOperationCompleted, userState)
        End Sub
        
        Private Sub OncreditOperationCompleted(ByVal arg As Object)
            If (Not (Me.creditCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent creditCompleted(Me, New creditCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the merchant number and transactionid, yet returns the same two codes as
        ''' capture and credit.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/renew", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function renew(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByRef pbsresponse As Integer, ByRef epayresponse As Integer) As Boolean
            ' results(1) is pbsresponse and results(2) is epayresponse. The Boolean at index 0 is
            ' returned last.
            Dim results() As Object = Me.Invoke("renew", New Object() {merchantnumber, transactionid, pbsresponse, epayresponse})
            pbsresponse = CType(results(1),Integer)
            epayresponse = CType(results(2),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub renewAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal pbsresponse As Integer, ByVal epayresponse As Integer)
            Me.renewAsync(merchantnumber, transactionid, pbsresponse, epayresponse, Nothing)
        End Sub
        
        Public Overloads Sub renewAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal pbsresponse As Integer, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.renewOperationCompleted Is Nothing) Then
                Me.renewOperationCompleted = AddressOf Me.OnrenewOperationCompleted
            End If
            Me.InvokeAsync("renew", New Object() {merchantnumber, transactionid, pbsresponse, epayresponse}, Me.renewOperationCompleted, userState)
        End Sub
        
        Private Sub OnrenewOperationCompleted(ByVal arg As Object)
            If (Not (Me.renewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent renewCompleted(Me, New renewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends a card number and returns three outputs: a numeric cardtypeid, a cardname string
        ''' and an epayresponse code.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/getcardtype", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function getcardtype(ByVal merchantnumber As Integer, ByVal cardnumber As String, ByRef cardtypeid As Integer, ByRef cardname As String, ByRef epayresponse As Integer) As Boolean
            ' The result array has four elements in declaration order: the Boolean, then
            ' cardtypeid, cardname and epayresponse at 1, 2 and 3.
            Dim results() As Object = Me.Invoke("getcardtype", New Object() {merchantnumber, cardnumber, cardtypeid, cardname, epayresponse})
            cardtypeid = CType(results(1),Integer)
            cardname = CType(results(2),String)
            epayresponse = CType(results(3),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub getcardtypeAsync(ByVal merchantnumber As Integer, ByVal cardnumber As String, ByVal cardtypeid As Integer, ByVal cardname As String, ByVal epayresponse As Integer)
            Me.getcardtypeAsync(merchantnumber, cardnumber, cardtypeid, cardname, epayresponse, Nothing)
        End Sub
        
        ''' <summary>
        ''' The card number travels in the request exactly as given, and the three outputs arrive in
        ''' getcardtypeCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub getcardtypeAsync(ByVal merchantnumber As Integer, ByVal cardnumber As String, ByVal cardtypeid As Integer, ByVal cardname As String, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.getcardtypeOperationCompleted Is Nothing) Then
                Me.getcardtypeOperationCompleted = AddressOf Me.OngetcardtypeOperationCompleted
            End If
            Me.InvokeAsync("getcardtype", New Object() {merchantnumber, cardnumber, cardtypeid, cardname, epayresponse}, Me.getcardtypeOperationCompleted, userState)
        End Sub
        
        Private Sub OngetcardtypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.getcardtypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getcardtypeCompleted(Me, New getcardtypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The incoming transactionInformation object is serialized into the request as well.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/gettransaction", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gettransaction(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByRef transactionInformation As TransactionInformationType, ByRef epayresponse As Integer) As Boolean
            Dim results() As Object = Me.Invoke("gettransaction", New Object() {merchantnumber, transactionid, transactionInformation, epayresponse})
            ' After the call, the variable refers to the object deserialized from results(1), not
            ' to the instance the caller passed in.
            transactionInformation = CType(results(1),TransactionInformationType)
            epayresponse = CType(results(2),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub gettransactionAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal transactionInformation As TransactionInformationType, ByVal epayresponse As Integer)
            Me.gettransactionAsync(merchantnumber, transactionid, transactionInformation, epayresponse, Nothing)
        End Sub
        
        ''' <summary>
        ''' The TransactionInformationType passed here is only sent. The returned object is read
        ''' from the completion event.
        ''' </summary>
        Public Overloads Sub gettransactionAsync(ByVal merchantnumber As Integer, ByVal transactionid As Long, ByVal transactionInformation As TransactionInformationType, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.gettransactionOperationCompleted Is Nothing) Then
                Me.gettransactionOperationCompleted = AddressOf Me.OngettransactionOperationCompleted
            End If
            Me.InvokeAsync("gettransaction", New Object() {merchantnumber, transactionid, transactionInformation, epayresponse}, Me.gettransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OngettransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.gettransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gettransactionCompleted(Me, New gettransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two Date values are serialized by XmlSerializer as xsd:dateTime elements. The status
        ''' and searchgroup are sent alongside them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("https://ssl.ditonlinebetalingssystem.dk/remote/payment/gettransactionlist", RequestNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", ResponseNamespace:="https://ssl.ditonlinebetalingssystem.dk/remote/payment", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function gettransactionlist(ByVal merchantnumber As Integer, ByVal status As TransactionStatus, ByVal searchdatestart As Date, ByVal searchdateend As Date, ByVal searchgroup As String, ByRef transactionInformationAry() As TransactionInformationType, ByRef epayresponse As Integer) As Boolean
            Dim results() As Object = Me.Invoke("gettransactionlist", New Object() {merchantnumber, status, searchdatestart, searchdateend, searchgroup, transactionInformationAry, epayresponse})
            ' The array from results(1) replaces whatever array the caller passed in. results(2)
            ' supplies epayresponse.
            transactionInformationAry = CType(results(1),TransactionInformationType())
            epayresponse = CType(results(2),Integer)
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub gettransactionlistAsync(ByVal merchantnumber As Integer, ByVal status As TransactionStatus, ByVal searchdatestart As Date, ByVal searchdateend As Date, ByVal searchgroup As String, ByVal transactionInformationAry() As TransactionInformationType, ByVal epayresponse As Integer)
            Me.gettransactionlistAsync(merchantnumber, status, searchdatestart, searchdateend, searchgroup, transactionInformationAry, epayresponse, Nothing)
        End Sub
        
        ''' <summary>
        ''' The caller's array is sent as part of the request, and the returned list arrives only in
        ''' gettransactionlistCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub gettransactionlistAsync(ByVal merchantnumber As Integer, ByVal status As TransactionStatus, ByVal searchdatestart As Date, ByVal searchdateend As Date, ByVal searchgroup As String, ByVal transactionInformationAry() As TransactionInformationType, ByVal epayresponse As Integer, ByVal userState As Object)
            If (Me.gettransactionlistOperationCompleted Is Nothing) Then
                Me.gettransactionlistOperationCompleted = AddressOf Me.OngettransactionlistOperationCompleted
            End If
            Me.InvokeAsync("gettransactionlist", New Object() {merchantnumber, status, searchdatestart, searchdateend, searchgroup, transactionInformationAry, epayresponse}, Me.gettransactionlistOperationCompleted, userState)
        End Sub
        
        Private Sub OngettransactionlistOperationCompleted(ByVal arg As Object)
            If (Not (Me.gettransactionlistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent gettransactionlistCompleted(Me, New gettransactionlistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the base class. A pending call is picked out by the userState it was started
        ''' with, so a call can be cancelled individually only if it was given a distinct state
        ''' object. Its completion event then reports Cancelled.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' A URL that is Nothing counts as not local. The Url setter can therefore test the
            ' previous base URL without parsing anything.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' System.Uri throws UriFormatException for a relative or malformed string, so a bad
            ' URL fails here rather than returning False.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
