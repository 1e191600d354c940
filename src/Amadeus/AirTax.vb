Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amadeus
    
    ''' <summary>
    ''' SOAP client for the AirTax fare service, with the blocking calls the forms use.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="AirTaxSoap", [Namespace]:="http://api.fareservice.example/")>  _
    Public Class AirTax
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        Public Sub New()
            MyBase.New
            ' The endpoint address is read from the application settings on each construction, so
            ' it can be changed in the settings without editing this class; a caller may still
            ' assign Url afterwards.
            Me.Url = Global.AmadeusPrices.My.MySettings.Default.AmadeusPrices_Amadeus_AirTax
        End Sub
        
        ''' <summary>
        ''' With document/literal wrapped style, each parameter name becomes an element name inside
        ''' the request wrapper, so renaming a parameter here changes what is sent to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.fareservice.example/FareDisplay", RequestNamespace:="http://api.fareservice.example/", ResponseNamespace:="http://api.fareservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FareDisplay(ByVal UserName As String, ByVal PassWord As String, ByVal FromCity As String, ByVal ToCity As String, ByVal OutDate As String, ByVal ReturnDate As String, ByVal Modifiers As String, ByVal OfficeID As String, ByVal CheckAva As Boolean, ByVal NoPax As Integer, ByVal NoOfAva As Integer, ByVal WeekSearch As Boolean, ByVal Currency As String) As FareHeader
            ' Invoke blocks until the reply arrives or a fault or network error is thrown; the
            ' values in the array must stay in the same order as the method's parameters, because
            ' they are serialized in that order.
            Dim results() As Object = Me.Invoke("FareDisplay", New Object() {UserName, PassWord, FromCity, ToCity, OutDate, ReturnDate, Modifiers, OfficeID, CheckAva, NoPax, NoOfAva, WeekSearch, Currency})
            ' The first element of the result array is the deserialized return value; later
            ' elements would carry ByRef parameters, and this method has none.
            Return CType(results(0),FareHeader)
        End Function
        
        ''' <summary>
        ''' The same wrapped request pattern as FareDisplay, but this method returns fare notes for
        ''' one fare class and fare basis.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.fareservice.example/NoteDisplay", RequestNamespace:="http://api.fareservice.example/", ResponseNamespace:="http://api.fareservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function NoteDisplay(ByVal UserName As String, ByVal PassWord As String, ByVal FromCity As String, ByVal ToCity As String, ByVal OutDate As String, ByVal Airline As String, ByVal ReturnDate As String, ByVal FareClass As String, ByVal FareBasis As String, ByVal Currency As String, ByVal OfficeID As String) As NoteHeader
            ' Airline sits between OutDate and ReturnDate here, unlike the other methods, so the
            ' array must follow this signature and not FareDisplay's.
            Dim results() As Object = Me.Invoke("NoteDisplay", New Object() {UserName, PassWord, FromCity, ToCity, OutDate, Airline, ReturnDate, FareClass, FareBasis, Currency, OfficeID})
            Return CType(results(0),NoteHeader)
        End Function
        
        ''' <summary>
        ''' This method takes outbound and return routes plus an integer age limit instead of cities
        ''' and dates, and it sends no currency or office.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.fareservice.example/TaxCalculation", RequestNamespace:="http://api.fareservice.example/", ResponseNamespace:="http://api.fareservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function TaxCalculation(ByVal UserName As String, ByVal PassWord As String, ByVal RouteOut As String, ByVal RouteReturn As String, ByVal Airline As String, ByVal MaxAge As Integer) As TaxHeader
            ' The six values are sent in signature order.
            Dim results() As Object = Me.Invoke("TaxCalculation", New Object() {UserName, PassWord, RouteOut, RouteReturn, Airline, MaxAge})
            Return CType(results(0),TaxHeader)
        End Function
        
        ''' <summary>
        ''' LowestPrice and SaveTQT are passed through as they are; Fares sends OfficeID as "DANE"
        ''' or an empty string, depending on a check box.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.fareservice.example/AmadeusTQT", RequestNamespace:="http://api.fareservice.example/", ResponseNamespace:="http://api.fareservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AmadeusTQT(ByVal UserName As String, ByVal PassWord As String, ByVal PnrNo As String, ByVal LowestPrice As Boolean, ByVal SaveTQT As Boolean, ByVal OfficeID As String) As TicketHeader
            ' The reply's TicketHeader carries the per-TQT rows and the issued flags that Fares
            ' uses to decide which TQTs can still be issued.
            Dim results() As Object = Me.Invoke("AmadeusTQT", New Object() {UserName, PassWord, PnrNo, LowestPrice, SaveTQT, OfficeID})
            Return CType(results(0),TicketHeader)
        End Function
        
        ''' <summary>
        ''' TqtNo is an Integer, so Fares' combo box text is converted when the call is made; text
        ''' that is not numeric fails there, before any request is built.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://api.fareservice.example/IssueTQT", RequestNamespace:="http://api.fareservice.example/", ResponseNamespace:="http://api.fareservice.example/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IssueTQT(ByVal UserName As String, ByVal PassWord As String, ByVal PnrNo As String, ByVal TqtNo As Integer, ByVal Eticket As Boolean, ByVal OfficeID As String) As IssueTicketHeader
            ' Eticket is sent as a Boolean together with the PNR and the TQT number being issued.
            Dim results() As Object = Me.Invoke("IssueTQT", New Object() {UserName, PassWord, PnrNo, TqtNo, Eticket, OfficeID})
            ' Fares reads ErrorCode from this header first, and it uses PNRNo and TotalPrice only
            ' when that code is "OK".
            Return CType(results(0),IssueTicketHeader)
        End Function
    End Class
    
End Namespace
