' Defines the data shapes that an XML web service exchanges for fares, taxes, availability,
' offices, customers, orders and tickets. It also defines completed-event argument classes that
' hand back the result of an asynchronous call. XmlSerializer fills the data classes from a
' response, and nested arrays carry the tree downward. AvaHeader holds FlightO arrays, and each
' FlightO holds FlightOSeg segments. FareHeader holds FareDetails, and TicketHeader holds TqTHead,
' ReadOneTqTHeader and IssuedTicket arrays. Each event-args class stores the raw results array and
' exposes its first element through Result, which first rethrows any failure or cancellation.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amadeus
    
    ''' <summary>
    ''' Holds the tax figures for one route. Every member is a plain field behind a public get/set
    ''' pair, and XmlSerializer reads and writes that pair. No element name is overridden, so each
    ''' XML element takes its name from the property exactly as spelled. Renaming any property here,
    ''' or in the other classes of this namespace, changes the XML that is sent and accepted.
    ''' XmlTypeAttribute places the type in the service namespace. SerializableAttribute also lets
    ''' the private fields be runtime-serialized. The class has no constructor of its own, so it
    ''' keeps the implicit public parameterless one that XmlSerializer needs to create instances.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class TaxHeader
        Inherits Object
        
        Private routeField As String
        
        ''' <summary>
        ''' Double is a value type, so TotalTax is 0 when the element is missing from a response. A
        ''' real zero and a missing value therefore look the same here. With no Specified companion,
        ''' XmlSerializer writes the element on every outgoing serialization, even when the value
        ''' was never set.
        ''' </summary>
        Private totalTaxField As Double
        
        ''' <summary>
        ''' TotalFuel is stored apart from TotalTax and is never added to or subtracted from it in
        ''' this class. Any total that combines the two has to be computed by the caller.
        ''' </summary>
        Private totalFuelField As Double
        
        ''' <summary>
        ''' The FareQuite property name is used verbatim as the element name. It differs from the
        ''' fareQuote member of ReadOneTqTHeader, so values will not match across the two types by
        ''' name.
        ''' </summary>
        Private fareQuiteField As String
        
        ''' <summary>
        ''' XmlSerializer maps this Date as an xs:dateTime value. If the element is absent, the
        ''' field keeps Date's default, midnight on 1 January of year 1, and not the current time.
        ''' </summary>
        Private createdField As Date
        
        ''' <summary>
        ''' SplitTax is kept as raw text, and nothing in this class parses or splits it.
        ''' </summary>
        Private splitTaxField As String
        
        ''' <summary>
        ''' The getter and setter pass the value straight through, with no trimming, no validation
        ''' and no null check. A Nothing string set here is left out of the XML by XmlSerializer,
        ''' and is not written as an empty element.
        ''' </summary>
        Public Property Route() As String
            Get
                Return Me.routeField
            End Get
            Set
                Me.routeField = value
            End Set
        End Property
        
        Public Property TotalTax() As Double
            Get
                Return Me.totalTaxField
            End Get
            Set
                Me.totalTaxField = value
            End Set
        End Property
        
        Public Property TotalFuel() As Double
            Get
                Return Me.totalFuelField
            End Get
            Set
                Me.totalFuelField = value
            End Set
        End Property
        
        Public Property FareQuite() As String
            Get
                Return Me.fareQuiteField
            End Get
            Set
                Me.fareQuiteField = value
            End Set
        End Property
        
        Public Property Created() As Date
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
        
        Public Property SplitTax() As String
            Get
                Return Me.splitTaxField
            End Get
            Set
                Me.splitTaxField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one flight segment inside an itinerary option (FlightO). Numeric members are Integer
    ''' value types, and text members are kept exactly as received.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class FlightOSeg
        Inherits Object
        
        ''' <summary>
        ''' SegNo is an ordinary Integer. Nothing requires it to be unique or to match the position
        ''' of the segment in the FlightOSegment array. Array order follows the order of the
        ''' elements in the XML document.
        ''' </summary>
        Private segNoField As Integer
        
        Private codeShareField As String
        
        Private airlineField As String
        
        Private flightNoField As String
        
        Private bookingClassField As String
        
        ''' <summary>
        ''' NoOfFreeSeat defaults to 0 when the element is missing, so a missing count cannot be
        ''' told apart from zero seats.
        ''' </summary>
        Private noOfFreeSeatField As Integer
        
        Private fromCityField As String
        
        Private fromTermField As String
        
        Private toCityField As String
        
        Private toTermField As String
        
        ''' <summary>
        ''' DepTime is text, not a Date, so its format is whatever the service sends. Nothing here
        ''' parses it or combines it with DepDayAfter.
        ''' </summary>
        Private depTimeField As String
        
        ''' <summary>
        ''' DepDayAfter is a separate Integer that defaults to 0. It is never applied to DepTime in
        ''' this class.
        ''' </summary>
        Private depDayAfterField As Integer
        
        ''' <summary>
        ''' ArrTime is likewise plain text, and it is never compared with DepTime.
        ''' </summary>
        Private arrTimeField As String
        
        ''' <summary>
        ''' ArrDayAfter is stored on its own and defaults to 0 when the element is absent.
        ''' </summary>
        Private arrDayAfterField As Integer
        
        Private ticketTypeField As String
        
        ''' <summary>
        ''' NoOfStops is an Integer that is not checked against anything in this class.
        ''' </summary>
        Private noOfStopsField As Integer
        
        ''' <summary>
        ''' The AirAccesType spelling is part of the element name, so it must stay as written to
        ''' match the XML.
        ''' </summary>
        Private airAccesTypeField As String
        
        Private airTypeField As String
        
        Public Property SegNo() As Integer
            Get
                Return Me.segNoField
            End Get
            Set
                Me.segNoField = value
            End Set
        End Property
        
        Public Property CodeShare() As String
            Get
                Return Me.codeShareField
            End Get
            Set
                Me.codeShareField = value
            End Set
        End Property
        
        Public Property Airline() As String
            Get
                Return Me.airlineField
            End Get
            Set
                Me.airlineField = value
            End Set
        End Property
        
        Public Property FlightNo() As String
            Get
                Return Me.flightNoField
            End Get
            Set
                Me.flightNoField = value
            End Set
        End Property
        
        Public Property BookingClass() As String
            Get
                Return Me.bookingClassField
            End Get
            Set
                Me.bookingClassField = value
            End Set
        End Property
        
        Public Property NoOfFreeSeat() As Integer
            Get
                Return Me.noOfFreeSeatField
            End Get
            Set
                Me.noOfFreeSeatField = value
            End Set
        End Property
        
        Public Property FromCity() As String
            Get
                Return Me.fromCityField
            End Get
            Set
                Me.fromCityField = value
            End Set
        End Property
        
        Public Property FromTerm() As String
            Get
                Return Me.fromTermField
            End Get
            Set
                Me.fromTermField = value
            End Set
        End Property
        
        Public Property ToCity() As String
            Get
                Return Me.toCityField
            End Get
            Set
                Me.toCityField = value
            End Set
        End Property
        
        Public Property ToTerm() As String
            Get
                Return Me.toTermField
            End Get
            Set
                Me.toTermField = value
            End Set
        End Property
        
        Public Property DepTime() As String
            Get
                Return Me.depTimeField
            End Get
            Set
                Me.depTimeField = value
            End Set
        End Property
        
        Public Property DepDayAfter() As Integer
            Get
                Return Me.depDayAfterField
            End Get
            Set
                Me.depDayAfterField = value
            End Set
        End Property
        
        Public Property ArrTime() As String
            Get
                Return Me.arrTimeField
            End Get
            Set
                Me.arrTimeField = value
            End Set
        End Property
        
        Public Property ArrDayAfter() As Integer
            Get
                Return Me.arrDayAfterField
            End Get
            Set
                Me.arrDayAfterField = value
            End Set
        End Property
        
        Public Property TicketType() As String
            Get
                Return Me.ticketTypeField
            End Get
            Set
                Me.ticketTypeField = value
            End Set
        End Property
        
        Public Property NoOfStops() As Integer
            Get
                Return Me.noOfStopsField
            End Get
            Set
                Me.noOfStopsField = value
            End Set
        End Property
        
        Public Property AirAccesType() As String
            Get
                Return Me.airAccesTypeField
            End Get
            Set
                Me.airAccesTypeField = value
            End Set
        End Property
        
        Public Property AirType() As String
            Get
                Return Me.airTypeField
            End Get
            Set
                Me.airTypeField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one itinerary option: a few summary values and the array of FlightOSeg segments that
    ''' make it up. AvaHeader holds arrays of this type for outbound and inbound options.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class FlightO
        Inherits Object
        
        ''' <summary>
        ''' NoOfSegmernt is a separate Integer received from the service. No code keeps it equal to
        ''' the length of the FlightOSegment array, so read the array's Length when iterating. The
        ''' property name, spelled as shown, is also the element name.
        ''' </summary>
        Private noOfSegmerntField As Integer
        
        ''' <summary>
        ''' TravelTime and TravelDate are text, so no date or duration arithmetic happens in this
        ''' class.
        ''' </summary>
        Private travelTimeField As String
        
        Private travelDateField As String
        
        ''' <summary>
        ''' IsConfirmed is False both when the service says so and when the element is missing.
        ''' </summary>
        Private isConfirmedField As Boolean
        
        ''' <summary>
        ''' The segment array is Nothing unless the XML contains the wrapping element. Check for
        ''' Nothing before looping.
        ''' </summary>
        Private flightOSegmentField() As FlightOSeg
        
        Public Property NoOfSegmernt() As Integer
            Get
                Return Me.noOfSegmerntField
            End Get
            Set
                Me.noOfSegmerntField = value
            End Set
        End Property
        
        Public Property TravelTime() As String
            Get
                Return Me.travelTimeField
            End Get
            Set
                Me.travelTimeField = value
            End Set
        End Property
        
        Public Property TravelDate() As String
            Get
                Return Me.travelDateField
            End Get
            Set
                Me.travelDateField = value
            End Set
        End Property
        
        Public Property IsConfirmed() As Boolean
            Get
                Return Me.isConfirmedField
            End Get
            Set
                Me.isConfirmedField = value
            End Set
        End Property
        
        ''' <summary>
        ''' By default XmlSerializer writes this array as a FlightOSegment element that wraps one
        ''' FlightOSeg child per item. The getter returns the stored array reference itself, so
        ''' changing its elements changes this object. The setter keeps the reference it is given.
        ''' </summary>
        Public Property FlightOSegment() As FlightOSeg()
            Get
                Return Me.flightOSegmentField
            End Get
            Set
                Me.flightOSegmentField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds an availability result. Outbound and inbound options sit in two FlightO arrays, next
    ''' to their counts, an error text, an IsOK flag and several raw text members. The Err,
    ''' allScreen, FlightOut, FlightReturn and IsOK members repeat the same names and types found in
    ''' FareDetails. The two classes share no base type, so a change to one does not carry over to
    ''' the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class AvaHeader
        Inherits Object
        
        ''' <summary>
        ''' Err is text, and nothing links it to IsOK. A caller has to decide which of the two to
        ''' trust when they disagree.
        ''' </summary>
        Private errField As String
        
        ''' <summary>
        ''' The allScreen property starts with a lowercase letter, and that casing is the element
        ''' name. XML names are case-sensitive, so AllScreen would not bind.
        ''' </summary>
        Private allScreenField As String
        
        Private flightOutField As String
        
        Private flightReturnField As String
        
        ''' <summary>
        ''' IsOK defaults to False, so a response that leaves out the element reads the same as one
        ''' that reports failure.
        ''' </summary>
        Private isOKField As Boolean
        
        ''' <summary>
        ''' NoOfFlightOutbound and NoOfFlightInbound are stored apart from the FlightOutbound and
        ''' FlightInbound arrays. Nothing keeps them equal to the array lengths.
        ''' </summary>
        Private noOfFlightOutboundField As Integer
        
        Private noOfFlightInboundField As Integer
        
        ''' <summary>
        ''' BookingStringN and BookingStringF are carried as opaque text, with no parsing in this
        ''' class.
        ''' </summary>
        Private bookingStringNField As String
        
        Private bookingStringFField As String
        
        ''' <summary>
        ''' The outbound option array is Nothing when the response has no matching element. The
        ''' inbound array behaves the same way.
        ''' </summary>
        Private flightOutboundField() As FlightO
        
        Private flightInboundField() As FlightO
        
        Public Property Err() As String
            Get
                Return Me.errField
            End Get
            Set
                Me.errField = value
            End Set
        End Property
        
        Public Property allScreen() As String
            Get
                Return Me.allScreenField
            End Get
            Set
                Me.allScreenField = value
            End Set
        End Property
        
        Public Property FlightOut() As String
            Get
                Return Me.flightOutField
            End Get
            Set
                Me.flightOutField = value
            End Set
        End Property
        
        Public Property FlightReturn() As String
            Get
                Return Me.flightReturnField
            End Get
            Set
                Me.flightReturnField = value
            End Set
        End Property
        
        Public Property IsOK() As Boolean
            Get
                Return Me.isOKField
            End Get
            Set
                Me.isOKField = value
            End Set
        End Property
        
        Public Property NoOfFlightOutbound() As Integer
            Get
                Return Me.noOfFlightOutboundField
            End Get
            Set
                Me.noOfFlightOutboundField = value
            End Set
        End Property
        
        Public Property NoOfFlightInbound() As Integer
            Get
                Return Me.noOfFlightInboundField
            End Get
            Set
                Me.noOfFlightInboundField = value
            End Set
        End Property
        
        Public Property BookingStringN() As String
            Get
                Return Me.bookingStringNField
            End Get
            Set
                Me.bookingStringNField = value
            End Set
        End Property
        
        Public Property BookingStringF() As String
            Get
                Return Me.bookingStringFField
            End Get
            Set
                Me.bookingStringFField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As with FlightOSegment, this property is written as a wrapper element with one FlightO
        ''' child per item. It returns and stores the array reference directly.
        ''' </summary>
        Public Property FlightOutbound() As FlightO()
            Get
                Return Me.flightOutboundField
            End Get
            Set
                Me.flightOutboundField = value
            End Set
        End Property
        
        Public Property FlightInbound() As FlightO()
            Get
                Return Me.flightInboundField
            End Get
            Set
                Me.flightInboundField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds office details. All eleven members are strings, so no member has a value-type default.
    ''' Each one is Nothing when its element is missing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class OfficeIDHeader
        Inherits Object
        
        Private officeIDField As String
        
        ''' <summary>
        ''' The backing field is iATANoField, but serialization uses the property name IATANo. Only
        ''' the property name matters on the wire.
        ''' </summary>
        Private iATANoField As String
        
        ''' <summary>
        ''' The ERSPNo property works the same way: the element name comes from the property, not
        ''' from eRSPNoField.
        ''' </summary>
        Private eRSPNoField As String
        
        Private officeNameField As String
        
        Private officeAddress1Field As String
        
        Private officeAddress2Field As String
        
        Private cityNameField As String
        
        Private countryNameField As String
        
        Private phoneNoField As String
        
        Private faxNoField As String
        
        ''' <summary>
        ''' EmailAdre is carried as written, both as property and element name, and the text is not
        ''' validated here.
        ''' </summary>
        Private emailAdreField As String
        
        Public Property OfficeID() As String
            Get
                Return Me.officeIDField
            End Get
            Set
                Me.officeIDField = value
            End Set
        End Property
        
        Public Property IATANo() As String
            Get
                Return Me.iATANoField
            End Get
            Set
                Me.iATANoField = value
            End Set
        End Property
        
        Public Property ERSPNo() As String
            Get
                Return Me.eRSPNoField
            End Get
            Set
                Me.eRSPNoField = value
            End Set
        End Property
        
        Public Property OfficeName() As String
            Get
                Return Me.officeNameField
            End Get
            Set
                Me.officeNameField = value
            End Set
        End Property
        
        Public Property OfficeAddress1() As String
            Get
                Return Me.officeAddress1Field
            End Get
            Set
                Me.officeAddress1Field = value
            End Set
        End Property
        
        Public Property OfficeAddress2() As String
            Get
                Return Me.officeAddress2Field
            End Get
            Set
                Me.officeAddress2Field = value
            End Set
        End Property
        
        Public Property CityName() As String
            Get
                Return Me.cityNameField
            End Get
            Set
                Me.cityNameField = value
            End Set
        End Property
        
        Public Property CountryName() As String
            Get
                Return Me.countryNameField
            End Get
            Set
                Me.countryNameField = value
            End Set
        End Property
        
        Public Property PhoneNo() As String
            Get
                Return Me.phoneNoField
            End Get
            Set
                Me.phoneNoField = value
            End Set
        End Property
        
        Public Property FaxNo() As String
            Get
                Return Me.faxNoField
            End Get
            Set
                Me.faxNoField = value
            End Set
        End Property
        
        Public Property EmailAdre() As String
            Get
                Return Me.emailAdreField
            End Get
            Set
                Me.emailAdreField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a fare note result: the route, an error code, the note text and one string per rule
    ''' section. Every member is a string, so each absent section is simply Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class NoteHeader
        Inherits Object
        
        Private routeField As String
        
        Private errorCodeField As String
        
        Private fareNoteField As String
        
        ''' <summary>
        ''' The section properties use a short uppercase code, an underscore and an uppercase word.
        ''' Those names are the element names, so their exact form, underscore included, must be
        ''' kept for the XML to bind.
        ''' </summary>
        Private rU_RULEField As String
        
        Private mX_MAXField As String
        
        Private sR_SALESField As String
        
        Private aP_ADVANCEField As String
        
        Private cD_CHILDField As String
        
        Private aD_AGTSField As String
        
        Private tF_TRANSFERSField As String
        
        Private pE_PENALTIESField As String
        
        Private mN_MINField As String
        
        Private sE_SEASONSField As String
        
        Private tR_TVLField As String
        
        Private fL_FLTField As String
        
        Private tC_TOURField As String
        
        Private sO_STOPOVERSField As String
        
        Private tE_TKTField As String
        
        Private cO_COMBINABILITYField As String
        
        ''' <summary>
        ''' The getter and setter copy nothing and enforce nothing, so the section text comes
        ''' through exactly as the service sent it.
        ''' </summary>
        Public Property Route() As String
            Get
                Return Me.routeField
            End Get
            Set
                Me.routeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' ErrorCode is text. Nothing in this class checks it before the section members are read,
        ''' so callers decide how to treat a non-empty code.
        ''' </summary>
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property FareNote() As String
            Get
                Return Me.fareNoteField
            End Get
            Set
                Me.fareNoteField = value
            End Set
        End Property
        
        Public Property RU_RULE() As String
            Get
                Return Me.rU_RULEField
            End Get
            Set
                Me.rU_RULEField = value
            End Set
        End Property
        
        Public Property MX_MAX() As String
            Get
                Return Me.mX_MAXField
            End Get
            Set
                Me.mX_MAXField = value
            End Set
        End Property
        
        Public Property SR_SALES() As String
            Get
                Return Me.sR_SALESField
            End Get
            Set
                Me.sR_SALESField = value
            End Set
        End Property
        
        Public Property AP_ADVANCE() As String
            Get
                Return Me.aP_ADVANCEField
            End Get
            Set
                Me.aP_ADVANCEField = value
            End Set
        End Property
        
        Public Property CD_CHILD() As String
            Get
                Return Me.cD_CHILDField
            End Get
            Set
                Me.cD_CHILDField = value
            End Set
        End Property
        
        Public Property AD_AGTS() As String
            Get
                Return Me.aD_AGTSField
            End Get
            Set
                Me.aD_AGTSField = value
            End Set
        End Property
        
        Public Property TF_TRANSFERS() As String
            Get
                Return Me.tF_TRANSFERSField
            End Get
            Set
                Me.tF_TRANSFERSField = value
            End Set
        End Property
        
        Public Property PE_PENALTIES() As String
            Get
                Return Me.pE_PENALTIESField
            End Get
            Set
                Me.pE_PENALTIESField = value
            End Set
        End Property
        
        Public Property MN_MIN() As String
            Get
                Return Me.mN_MINField
            End Get
            Set
                Me.mN_MINField = value
            End Set
        End Property
        
        Public Property SE_SEASONS() As String
            Get
                Return Me.sE_SEASONSField
            End Get
            Set
                Me.sE_SEASONSField = value
            End Set
        End Property
        
        Public Property TR_TVL() As String
            Get
                Return Me.tR_TVLField
            End Get
            Set
                Me.tR_TVLField = value
            End Set
        End Property
        
        Public Property FL_FLT() As String
            Get
                Return Me.fL_FLTField
            End Get
            Set
                Me.fL_FLTField = value
            End Set
        End Property
        
        Public Property TC_TOUR() As String
            Get
                Return Me.tC_TOURField
            End Get
            Set
                Me.tC_TOURField = value
            End Set
        End Property
        
        Public Property SO_STOPOVERS() As String
            Get
                Return Me.sO_STOPOVERSField
            End Get
            Set
                Me.sO_STOPOVERSField = value
            End Set
        End Property
        
        Public Property TE_TKT() As String
            Get
                Return Me.tE_TKTField
            End Get
            Set
                Me.tE_TKTField = value
            End Set
        End Property
        
        Public Property CO_COMBINABILITY() As String
            Get
                Return Me.cO_COMBINABILITYField
            End Get
            Set
                Me.cO_COMBINABILITYField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one fare row inside FareHeader. It mixes numeric fares with text members and also
    ''' repeats the availability-style members Err, allScreen, FlightOut, FlightReturn and IsOK.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class FareDetails
        Inherits Object
        
        ''' <summary>
        ''' fareNo is an Integer that defaults to 0. Its property begins with a lowercase letter, so
        ''' the element name does too.
        ''' </summary>
        Private fareNoField As Integer
        
        Private fareNameField As String
        
        ''' <summary>
        ''' OWfare and RTfare are independent Doubles. Neither one is derived from the other here,
        ''' and each is 0 when missing.
        ''' </summary>
        Private oWfareField As Double
        
        Private rTfareField As Double
        
        Private globalDirField As String
        
        Private bookingCodeField As String
        
        ''' <summary>
        ''' AdvSales, FareMin and FareMax are strings even where they may hold numbers. Comparing
        ''' them in code compares text, not values, so FareMax stored as "9" sorts after "10".
        ''' </summary>
        Private advSalesField As String
        
        Private fareMinField As String
        
        Private fareMaxField As String
        
        Private airlineField As String
        
        ''' <summary>
        ''' FromDate and ToDate are text, so range checks against them need the caller to parse them
        ''' first.
        ''' </summary>
        Private fromDateField As String
        
        Private toDateField As String
        
        ''' <summary>
        ''' Err and IsOK here belong to each single fare row, separate from FareHeader's own
        ''' ErrorCode. The two levels are not reconciled.
        ''' </summary>
        Private errField As String
        
        ''' <summary>
        ''' allScreen keeps its lowercase initial as the element name, matching the member of the
        ''' same name in AvaHeader.
        ''' </summary>
        Private allScreenField As String
        
        Private flightOutField As String
        
        Private flightReturnField As String
        
        Private isOKField As Boolean
        
        Private vcField As String
        
        Public Property fareNo() As Integer
            Get
                Return Me.fareNoField
            End Get
            Set
                Me.fareNoField = value
            End Set
        End Property
        
        Public Property FareName() As String
            Get
                Return Me.fareNameField
            End Get
            Set
                Me.fareNameField = value
            End Set
        End Property
        
        Public Property OWfare() As Double
            Get
                Return Me.oWfareField
            End Get
            Set
                Me.oWfareField = value
            End Set
        End Property
        
        Public Property RTfare() As Double
            Get
                Return Me.rTfareField
            End Get
            Set
                Me.rTfareField = value
            End Set
        End Property
        
        Public Property GlobalDir() As String
            Get
                Return Me.globalDirField
            End Get
            Set
                Me.globalDirField = value
            End Set
        End Property
        
        Public Property BookingCode() As String
            Get
                Return Me.bookingCodeField
            End Get
            Set
                Me.bookingCodeField = value
            End Set
        End Property
        
        Public Property AdvSales() As String
            Get
                Return Me.advSalesField
            End Get
            Set
                Me.advSalesField = value
            End Set
        End Property
        
        Public Property FareMin() As String
            Get
                Return Me.fareMinField
            End Get
            Set
                Me.fareMinField = value
            End Set
        End Property
        
        Public Property FareMax() As String
            Get
                Return Me.fareMaxField
            End Get
            Set
                Me.fareMaxField = value
            End Set
        End Property
        
        Public Property Airline() As String
            Get
                Return Me.airlineField
            End Get
            Set
                Me.airlineField = value
            End Set
        End Property
        
        Public Property FromDate() As String
            Get
                Return Me.fromDateField
            End Get
            Set
                Me.fromDateField = value
            End Set
        End Property
        
        Public Property ToDate() As String
            Get
                Return Me.toDateField
            End Get
            Set
                Me.toDateField = value
            End Set
        End Property
        
        Public Property Err() As String
            Get
                Return Me.errField
            End Get
            Set
                Me.errField = value
            End Set
        End Property
        
        Public Property allScreen() As String
            Get
                Return Me.allScreenField
            End Get
            Set
                Me.allScreenField = value
            End Set
        End Property
        
        Public Property FlightOut() As String
            Get
                Return Me.flightOutField
            End Get
            Set
                Me.flightOutField = value
            End Set
        End Property
        
        Public Property FlightReturn() As String
            Get
                Return Me.flightReturnField
            End Get
            Set
                Me.flightReturnField = value
            End Set
        End Property
        
        Public Property IsOK() As Boolean
            Get
                Return Me.isOKField
            End Get
            Set
                Me.isOKField = value
            End Set
        End Property
        
        Public Property VC() As String
            Get
                Return Me.vcField
            End Get
            Set
                Me.vcField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a fare list: a count, an error code, one currency string and the array of FareDetails
    ''' rows. The currency sits only at this level, because FareDetails has no currency member.
    ''' Amounts in every row are read against Curr.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class FareHeader
        Inherits Object
        
        ''' <summary>
        ''' NoOfFares is stored apart from the FareD array and is not kept equal to its length. Use
        ''' FareD.Length when iterating, after checking FareD for Nothing.
        ''' </summary>
        Private noOfFaresField As Integer
        
        Private errorCodeField As String
        
        Private currField As String
        
        Private fareDField() As FareDetails
        
        Public Property NoOfFares() As Integer
            Get
                Return Me.noOfFaresField
            End Get
            Set
                Me.noOfFaresField = value
            End Set
        End Property
        
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property Curr() As String
            Get
                Return Me.currField
            End Get
            Set
                Me.currField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as a FareD wrapper element with one FareDetails child per row. The getter
        ''' returns the live array reference.
        ''' </summary>
        Public Property FareD() As FareDetails()
            Get
                Return Me.fareDField
            End Get
            Set
                Me.fareDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a currency result: two currency codes, two Double amounts and an error message. No
    ''' rate or conversion is computed in this class; both amounts come from the service. Three
    ''' event-args classes below return this same type: CurrencyCalculator, CurrencyCalTwoCur and
    ''' AirPortInformation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class CurHeader
        Inherits Object
        
        Private lCurrencyField As String
        
        Private fCurrencyField As String
        
        ''' <summary>
        ''' LAmount and Famount are independent Doubles, and each defaults to 0 when its element is
        ''' missing.
        ''' </summary>
        Private lAmountField As Double
        
        ''' <summary>
        ''' The property is spelled Famount, with a lowercase a, so the element name uses that
        ''' casing.
        ''' </summary>
        Private famountField As Double
        
        ''' <summary>
        ''' ErrorMsg is text. The amounts hold whatever the response carried, even when ErrorMsg is
        ''' set.
        ''' </summary>
        Private errorMsgField As String
        
        Public Property LCurrency() As String
            Get
                Return Me.lCurrencyField
            End Get
            Set
                Me.lCurrencyField = value
            End Set
        End Property
        
        Public Property FCurrency() As String
            Get
                Return Me.fCurrencyField
            End Get
            Set
                Me.fCurrencyField = value
            End Set
        End Property
        
        Public Property LAmount() As Double
            Get
                Return Me.lAmountField
            End Get
            Set
                Me.lAmountField = value
            End Set
        End Property
        
        Public Property Famount() As Double
            Get
                Return Me.famountField
            End Get
            Set
                Me.famountField = value
            End Set
        End Property
        
        Public Property ErrorMsg() As String
            Get
                Return Me.errorMsgField
            End Get
            Set
                Me.errorMsgField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a ticket issue result with a booking reference, an error code and a total price.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class IssueTicketHeader
        Inherits Object
        
        Private pNRNoField As String
        
        Private errorCodeField As String
        
        ''' <summary>
        ''' TotalPrice is 0 when missing, which reads the same as a price of zero.
        ''' </summary>
        Private totalPriceField As Double
        
        Public Property PNRNo() As String
            Get
                Return Me.pNRNoField
            End Get
            Set
                Me.pNRNoField = value
            End Set
        End Property
        
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property TotalPrice() As Double
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a customer record. Contact details and text codes are strings, PayDays is an Integer,
    ''' CreditMax and balace are Doubles, and LastUpdate is a Date.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class CustHeader
        Inherits Object
        
        ''' <summary>
        ''' SetType is a free text member. No values are listed or checked here.
        ''' </summary>
        Private setTypeField As String
        
        Private errorCodeField As String
        
        Private custNoField As String
        
        Private custNameField As String
        
        Private custAdrField As String
        
        Private custAdr2Field As String
        
        Private custZipField As String
        
        Private custCityField As String
        
        Private custCountryField As String
        
        Private custPhone1Field As String
        
        Private custPhone2Field As String
        
        Private custFaxField As String
        
        Private custEmailField As String
        
        Private custTypeField As String
        
        ''' <summary>
        ''' PayDays defaults to 0, and CreditMax defaults to 0 as well. Nothing checks either one
        ''' against balace.
        ''' </summary>
        Private payDaysField As Integer
        
        Private creditMaxField As Double
        
        Private custProjectField As String
        
        Private custVATNoField As String
        
        Private nightMobileField As String
        
        Private custFopField As String
        
        Private iATANoField As String
        
        ''' <summary>
        ''' LastUpdate is written as xs:dateTime. It holds Date's default when the element is
        ''' absent.
        ''' </summary>
        Private lastUpdateField As Date
        
        Private finAccountField As String
        
        ''' <summary>
        ''' The property is named balace, and that spelling is the element name, so it has to stay
        ''' unchanged to bind.
        ''' </summary>
        Private balaceField As Double
        
        Public Property SetType() As String
            Get
                Return Me.setTypeField
            End Get
            Set
                Me.setTypeField = value
            End Set
        End Property
        
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property CustNo() As String
            Get
                Return Me.custNoField
            End Get
            Set
                Me.custNoField = value
            End Set
        End Property
        
        Public Property CustName() As String
            Get
                Return Me.custNameField
            End Get
            Set
                Me.custNameField = value
            End Set
        End Property
        
        Public Property CustAdr() As String
            Get
                Return Me.custAdrField
            End Get
            Set
                Me.custAdrField = value
            End Set
        End Property
        
        Public Property CustAdr2() As String
            Get
                Return Me.custAdr2Field
            End Get
            Set
                Me.custAdr2Field = value
            End Set
        End Property
        
        Public Property CustZip() As String
            Get
                Return Me.custZipField
            End Get
            Set
                Me.custZipField = value
            End Set
        End Property
        
        Public Property CustCity() As String
            Get
                Return Me.custCityField
            End Get
            Set
                Me.custCityField = value
            End Set
        End Property
        
        Public Property CustCountry() As String
            Get
                Return Me.custCountryField
            End Get
            Set
                Me.custCountryField = value
            End Set
        End Property
        
        Public Property CustPhone1() As String
            Get
                Return Me.custPhone1Field
            End Get
            Set
                Me.custPhone1Field = value
            End Set
        End Property
        
        Public Property CustPhone2() As String
            Get
                Return Me.custPhone2Field
            End Get
            Set
                Me.custPhone2Field = value
            End Set
        End Property
        
        Public Property CustFax() As String
            Get
                Return Me.custFaxField
            End Get
            Set
                Me.custFaxField = value
            End Set
        End Property
        
        Public Property CustEmail() As String
            Get
                Return Me.custEmailField
            End Get
            Set
                Me.custEmailField = value
            End Set
        End Property
        
        Public Property CustType() As String
            Get
                Return Me.custTypeField
            End Get
            Set
                Me.custTypeField = value
            End Set
        End Property
        
        Public Property PayDays() As Integer
            Get
                Return Me.payDaysField
            End Get
            Set
                Me.payDaysField = value
            End Set
        End Property
        
        Public Property CreditMax() As Double
            Get
                Return Me.creditMaxField
            End Get
            Set
                Me.creditMaxField = value
            End Set
        End Property
        
        Public Property CustProject() As String
            Get
                Return Me.custProjectField
            End Get
            Set
                Me.custProjectField = value
            End Set
        End Property
        
        Public Property CustVATNo() As String
            Get
                Return Me.custVATNoField
            End Get
            Set
                Me.custVATNoField = value
            End Set
        End Property
        
        Public Property NightMobile() As String
            Get
                Return Me.nightMobileField
            End Get
            Set
                Me.nightMobileField = value
            End Set
        End Property
        
        Public Property CustFop() As String
            Get
                Return Me.custFopField
            End Get
            Set
                Me.custFopField = value
            End Set
        End Property
        
        Public Property IATANo() As String
            Get
                Return Me.iATANoField
            End Get
            Set
                Me.iATANoField = value
            End Set
        End Property
        
        Public Property LastUpdate() As Date
            Get
                Return Me.lastUpdateField
            End Get
            Set
                Me.lastUpdateField = value
            End Set
        End Property
        
        Public Property FinAccount() As String
            Get
                Return Me.finAccountField
            End Get
            Set
                Me.finAccountField = value
            End Set
        End Property
        
        Public Property balace() As Double
            Get
                Return Me.balaceField
            End Get
            Set
                Me.balaceField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the result of an order request: order and invoice numbers, an error code, a booking
    ''' reference and an office identifier, all as text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class NewOrderHeader
        Inherits Object
        
        Private orderNoField As String
        
        Private invoiceNoField As String
        
        Private errorCodeField As String
        
        Private pnrNoField As String
        
        ''' <summary>
        ''' AmadeusOfficeID is the element name here. OfficeIDHeader uses OfficeID and
        ''' ReadOneTqTHeader uses AmadOfficeID, so the three do not bind to each other's XML.
        ''' </summary>
        Private amadeusOfficeIDField As String
        
        Public Property OrderNo() As String
            Get
                Return Me.orderNoField
            End Get
            Set
                Me.orderNoField = value
            End Set
        End Property
        
        Public Property InvoiceNo() As String
            Get
                Return Me.invoiceNoField
            End Get
            Set
                Me.invoiceNoField = value
            End Set
        End Property
        
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property PnrNo() As String
            Get
                Return Me.pnrNoField
            End Get
            Set
                Me.pnrNoField = value
            End Set
        End Property
        
        Public Property AmadeusOfficeID() As String
            Get
                Return Me.amadeusOfficeIDField
            End Get
            Set
                Me.amadeusOfficeIDField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds one issued ticket. Its identifiers and numbers are strings, so leading zeros and any
    ''' separators stay exactly as received. An Integer would drop a leading zero, turning "007"
    ''' into 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class IssuedTicket
        Inherits Object
        
        Private airLineNoField As String
        
        Private issAirlineField As String
        
        Private ticketNumberField As String
        
        Private ticketTypeField As String
        
        ''' <summary>
        ''' Cur is text, kept next to TotalPrice but never checked against it.
        ''' </summary>
        Private curField As String
        
        Private totalPriceField As Double
        
        ''' <summary>
        ''' issueDate is text, not Date, so XmlSerializer does no date-format conversion. The
        ''' element name starts lowercase.
        ''' </summary>
        Private issueDateField As String
        
        Private issuingOfficeIDField As String
        
        ''' <summary>
        ''' The property is IATAno, with a lowercase final o, while OfficeIDHeader and CustHeader
        ''' use IATANo. XML names are case-sensitive, so the two spellings are different elements.
        ''' </summary>
        Private iATAnoField As String
        
        ''' <summary>
        ''' SegmentNo and PaxNo are strings here, while FlightOSeg.SegNo is an Integer. Comparing
        ''' them needs an explicit conversion.
        ''' </summary>
        Private segmentNoField As String
        
        Private paxNoField As String
        
        Public Property AirLineNo() As String
            Get
                Return Me.airLineNoField
            End Get
            Set
                Me.airLineNoField = value
            End Set
        End Property
        
        Public Property IssAirline() As String
            Get
                Return Me.issAirlineField
            End Get
            Set
                Me.issAirlineField = value
            End Set
        End Property
        
        Public Property TicketNumber() As String
            Get
                Return Me.ticketNumberField
            End Get
            Set
                Me.ticketNumberField = value
            End Set
        End Property
        
        Public Property TicketType() As String
            Get
                Return Me.ticketTypeField
            End Get
            Set
                Me.ticketTypeField = value
            End Set
        End Property
        
        Public Property Cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        Public Property TotalPrice() As Double
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
            End Set
        End Property
        
        Public Property issueDate() As String
            Get
                Return Me.issueDateField
            End Get
            Set
                Me.issueDateField = value
            End Set
        End Property
        
        Public Property IssuingOfficeID() As String
            Get
                Return Me.issuingOfficeIDField
            End Get
            Set
                Me.issuingOfficeIDField = value
            End Set
        End Property
        
        Public Property IATAno() As String
            Get
                Return Me.iATAnoField
            End Get
            Set
                Me.iATAnoField = value
            End Set
        End Property
        
        Public Property SegmentNo() As String
            Get
                Return Me.segmentNoField
            End Get
            Set
                Me.segmentNoField = value
            End Set
        End Property
        
        Public Property PaxNo() As String
            Get
                Return Me.paxNoField
            End Get
            Set
                Me.paxNoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the price figures for one Tqt record, each as the service supplied it: a fare currency
    ''' and amount, a total currency and amount, and local-currency figures. TicketHeader holds an
    ''' array of these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class ReadOneTqTHeader
        Inherits Object
        
        ''' <summary>
        ''' Tqt is an Integer, 0 when missing. It is the only numeric identifier in this class.
        ''' </summary>
        Private tqtField As Integer
        
        Private depDateField As String
        
        Private amadOfficeIDField As String
        
        Private localUserField As String
        
        Private valCarrierField As String
        
        ''' <summary>
        ''' fareCur and fare begin with lowercase letters, and those letters are part of their
        ''' element names.
        ''' </summary>
        Private fareCurField As String
        
        Private fareField As Double
        
        ''' <summary>
        ''' LocalFare, LocalTotalFare and LocalTaxAmount are stored separately. This class never
        ''' checks that the local total equals the local fare plus the local tax.
        ''' </summary>
        Private localFareField As Double
        
        ''' <summary>
        ''' TotalCur can differ from fareCur, so TotalFare and fare are not assumed to share a
        ''' currency.
        ''' </summary>
        Private totalCurField As String
        
        Private totalFareField As Double
        
        Private localTotalFareField As Double
        
        Private localTaxAmountField As Double
        
        ''' <summary>
        ''' The property is fareQuote, lowercase, which is a different element name from FareQuite
        ''' in TaxHeader.
        ''' </summary>
        Private fareQuoteField As String
        
        Private destField As String
        
        Public Property Tqt() As Integer
            Get
                Return Me.tqtField
            End Get
            Set
                Me.tqtField = value
            End Set
        End Property
        
        Public Property DepDate() As String
            Get
                Return Me.depDateField
            End Get
            Set
                Me.depDateField = value
            End Set
        End Property
        
        Public Property AmadOfficeID() As String
            Get
                Return Me.amadOfficeIDField
            End Get
            Set
                Me.amadOfficeIDField = value
            End Set
        End Property
        
        Public Property LocalUser() As String
            Get
                Return Me.localUserField
            End Get
            Set
                Me.localUserField = value
            End Set
        End Property
        
        Public Property ValCarrier() As String
            Get
                Return Me.valCarrierField
            End Get
            Set
                Me.valCarrierField = value
            End Set
        End Property
        
        Public Property fareCur() As String
            Get
                Return Me.fareCurField
            End Get
            Set
                Me.fareCurField = value
            End Set
        End Property
        
        Public Property fare() As Double
            Get
                Return Me.fareField
            End Get
            Set
                Me.fareField = value
            End Set
        End Property
        
        Public Property LocalFare() As Double
            Get
                Return Me.localFareField
            End Get
            Set
                Me.localFareField = value
            End Set
        End Property
        
        Public Property TotalCur() As String
            Get
                Return Me.totalCurField
            End Get
            Set
                Me.totalCurField = value
            End Set
        End Property
        
        Public Property TotalFare() As Double
            Get
                Return Me.totalFareField
            End Get
            Set
                Me.totalFareField = value
            End Set
        End Property
        
        Public Property LocalTotalFare() As Double
            Get
                Return Me.localTotalFareField
            End Get
            Set
                Me.localTotalFareField = value
            End Set
        End Property
        
        Public Property LocalTaxAmount() As Double
            Get
                Return Me.localTaxAmountField
            End Get
            Set
                Me.localTaxAmountField = value
            End Set
        End Property
        
        Public Property fareQuote() As String
            Get
                Return Me.fareQuoteField
            End Get
            Set
                Me.fareQuoteField = value
            End Set
        End Property
        
        Public Property Dest() As String
            Get
                Return Me.destField
            End Get
            Set
                Me.destField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds the per-record summary that TicketHeader lists in its TqT array: passenger count and
    ''' name, an issued flag, currency, per-passenger amounts and a segment string.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.fareservice.example/")>  _
    Public Class TqTHead
        Inherits Object
        
        ''' <summary>
        ''' TqTnr is an Integer that defaults to 0. Nothing here ties it to ReadOneTqTHeader.Tqt.
        ''' </summary>
        Private tqTnrField As Integer
        
        Private noPaxField As Integer
        
        Private paxnameField As String
        
        ''' <summary>
        ''' Issued defaults to False, so a missing element reads as not issued.
        ''' </summary>
        Private issuedField As Boolean
        
        Private curField As String
        
        Private fOPField As String
        
        Private segmentNoField As String
        
        ''' <summary>
        ''' The totalFarePerPax property starts lowercase, unlike FarePerPax. Each casing is the
        ''' exact element name.
        ''' </summary>
        Private totalFarePerPaxField As Double
        
        Private farePerPaxField As Double
        
        ''' <summary>
        ''' TotalExtra and the per-passenger amounts are independent Doubles. No sum or product
        ''' across NoPax is computed in this class.
        ''' </summary>
        Private totalExtraField As Double
        
        Private vcField As String
        
        Public Property TqTnr() As Integer
            Get
                Return Me.tqTnrField
            End Get
            Set
                Me.tqTnrField = value
            End Set
        End Property
        
        Public Property NoPax() As Integer
            Get
                Return Me.noPaxField
            End Get
            Set
                Me.noPaxField = value
            End Set
        End Property
        
        Public Property Paxname() As String
            Get
                Return Me.paxnameField
            End Get
            Set
                Me.paxnameField = value
            End Set
        End Property
        
        Public Property Issued() As Boolean
            Get
                Return Me.issuedField
            End Get
            Set
                Me.issuedField = value
            End Set
        End Property
        
        Public Property Cur() As String
            Get
                Return Me.curField
            End Get
            Set
                Me.curField = value
            End Set
        End Property
        
        Public Property FOP() As String
            Get
                Return Me.fOPField
            End Get
            Set
                Me.fOPField = value
            End Set
        End Property
        
        Public Property SegmentNo() As String
            Get
                Return Me.segmentNoField
            End Get
            Set
                Me.segmentNoField = value
            End Set
        End Property
        
        Public Property totalFarePerPax() As Double
            Get
                Return Me.totalFarePerPaxField
            End Get
            Set
                Me.totalFarePerPaxField = value
            End Set
        End Property
        
        Public Property FarePerPax() As Double
            Get
                Return Me.farePerPaxField
            End Get
            Set
                Me.farePerPaxField = value
            End Set
        End Property
        
        Public Property TotalExtra() As Double
            Get
                Return Me.totalExtraField
            End Get
            Set
                Me.totalExtraField = value
            End Set
        End Property
        
        Public Property VC() As String
            Get
                Return Me.vcField
            End Get
            Set
                Me.vcField = value
            End Set
        End Property
    End Class
    
    
    ''' <summary>
    ''' Aggregates ticketing data: summary flags and totals plus three arrays of TqTHead,
    ''' ReadOneTqTHeader and IssuedTicket. Its XmlTypeAttribute names a different XML namespace from
    ''' every other data type in this namespace. The types nested inside it are still written in
    ''' their own namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.telmelio.com/")>  _
    Public Class TicketHeader
        
        ''' <summary>
        ''' Issued is a Boolean, while IssuedTqT holds text. The two are stored separately, and
        ''' nothing derives one from the other.
        ''' </summary>
        Private issuedField As Boolean
        
        Private issuedTqTField As String
        
        Private isEticketField As Boolean
        
        Private pNRField As String
        
        Private errorCodeField As String
        
        Private officeIDField As String
        
        Private noPaxField As Integer
        
        ''' <summary>
        ''' NoOfTqt, NoOfRecords and NoOfTicket are plain Integers, set apart from the arrays.
        ''' Nothing here keeps them equal to the lengths of TqT, ReadOneTqT or IssuedT.
        ''' </summary>
        Private noOfTqtField As Integer
        
        ''' <summary>
        ''' The four totals are independent Doubles. No method checks, for example, that
        ''' TotalPayment stays within MaxPayment.
        ''' </summary>
        Private totalFareInclTaxField As Double
        
        Private totalExtraField As Double
        
        Private totalPaymentField As Double
        
        Private maxPaymentField As Double
        
        Private noOfRecordsField As Integer
        
        ''' <summary>
        ''' Each of the three arrays is Nothing when its wrapper element is missing, and the getters
        ''' return the stored array references directly.
        ''' </summary>
        Private tqTField() As TqTHead
        
        Private readOneTqTField() As ReadOneTqTHeader
        
        Private noOfTicketField As Integer
        
        Private issuedTField() As IssuedTicket
        
        Public Property Issued() As Boolean
            Get
                Return Me.issuedField
            End Get
            Set
                Me.issuedField = value
            End Set
        End Property
        
        Public Property IssuedTqT() As String
            Get
                Return Me.issuedTqTField
            End Get
            Set
                Me.issuedTqTField = value
            End Set
        End Property
        
        Public Property IsEticket() As Boolean
            Get
                Return Me.isEticketField
            End Get
            Set
                Me.isEticketField = value
            End Set
        End Property
        
        Public Property PNR() As String
            Get
                Return Me.pNRField
            End Get
            Set
                Me.pNRField = value
            End Set
        End Property
        
        Public Property ErrorCode() As String
            Get
                Return Me.errorCodeField
            End Get
            Set
                Me.errorCodeField = value
            End Set
        End Property
        
        Public Property OfficeID() As String
            Get
                Return Me.officeIDField
            End Get
            Set
                Me.officeIDField = value
            End Set
        End Property
        
        Public Property NoPax() As Integer
            Get
                Return Me.noPaxField
            End Get
            Set
                Me.noPaxField = value
            End Set
        End Property
        
        Public Property NoOfTqt() As Integer
            Get
                Return Me.noOfTqtField
            End Get
            Set
                Me.noOfTqtField = value
            End Set
        End Property
        
        Public Property TotalFareInclTax() As Double
            Get
                Return Me.totalFareInclTaxField
            End Get
            Set
                Me.totalFareInclTaxField = value
            End Set
        End Property
        
        Public Property TotalExtra() As Double
            Get
                Return Me.totalExtraField
            End Get
            Set
                Me.totalExtraField = value
            End Set
        End Property
        
        Public Property TotalPayment() As Double
            Get
                Return Me.totalPaymentField
            End Get
            Set
                Me.totalPaymentField = value
            End Set
        End Property
        
        Public Property MaxPayment() As Double
            Get
                Return Me.maxPaymentField
            End Get
            Set
                Me.maxPaymentField = value
            End Set
        End Property
        
        Public Property NoOfRecords() As Integer
            Get
                Return Me.noOfRecordsField
            End Get
            Set
                Me.noOfRecordsField = value
            End Set
        End Property
        
        Public Property TqT() As TqTHead()
            Get
                Return Me.tqTField
            End Get
            Set
                Me.tqTField = value
            End Set
        End Property
        
        Public Property ReadOneTqT() As ReadOneTqTHeader()
            Get
                Return Me.readOneTqTField
            End Get
            Set
                Me.readOneTqTField = value
            End Set
        End Property
        
        Public Property NoOfTicket() As Integer
            Get
                Return Me.noOfTicketField
            End Get
            Set
                Me.noOfTicketField = value
            End Set
        End Property
        
        Public Property IssuedT() As IssuedTicket()
            Get
                Return Me.issuedTField
            End Get
            Set
                Me.issuedTField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carries the outcome of an asynchronous tax calculation to a completion handler. It keeps the
    ''' raw results array and exposes its first element as a TaxHeader. Handlers should check Error
    ''' and Cancelled, inherited from AsyncCompletedEventArgs, before reading Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TaxCalculationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the array exactly as it was handed to the constructor. Result reads only element
        ''' 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in the same assembly can build these arguments.
        ''' The exception, cancellation flag and caller state go to the base class, which exposes
        ''' them as Error, Cancelled and UserState.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TaxHeader
            Get
                ' RaiseExceptionIfNecessary throws before the cast is attempted. If Error is set,
                ' it throws a TargetInvocationException that wraps the original exception. If the
                ' call was cancelled, it throws an InvalidOperationException. So reading Result
                ' never returns a value from a failed call.
                Me.RaiseExceptionIfNecessary
                ' CType on element 0 returns Nothing when that element is Nothing. It throws
                ' InvalidCastException if the element is not a TaxHeader, and fails as well when
                ' results itself is Nothing or empty.
                Return CType(Me.results(0),TaxHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the result of an asynchronous session-status check as a String array. It follows
    ''' the same pattern as TaxCalculationCompletedEventArgs: store the array, rethrow on error or
    ''' cancellation, then cast element 0.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned array has no fixed length. Check it for Nothing and read its Length
                ' before indexing.
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the NewOrderHeader produced by an asynchronous order call. Result rethrows on error
    ''' or cancellation before casting element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateNewOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As NewOrderHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),NewOrderHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the CustHeader from an asynchronous customer-creation call. Result behaves as in
    ''' the other event-args classes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CreateCustomerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CustHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CustHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the IssueTicketHeader from an asynchronous IssueTQT call. Reading Result throws if
    ''' the call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class IssueTQTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As IssueTicketHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),IssueTicketHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the TicketHeader from an asynchronous AmadeusTQT call. That result carries the
    ''' three ticket arrays, each possibly Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AmadeusTQTCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TicketHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TicketHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers a CurHeader from an asynchronous CurrencyCalculator call. Result rethrows first,
    ''' then casts element 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CurrencyCalculatorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CurHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CurHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers a CurHeader from an asynchronous CurrencyCalTwoCur call, the same result type that
    ''' CurrencyCalculator uses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CurrencyCalTwoCurCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As CurHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CurHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the String array from an asynchronous FullScreen call. As with the other
    ''' String-array results, its length is not fixed here.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the result of an asynchronous AirPortInformation call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class AirPortInformationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The result is cast to CurHeader, the type the currency calls also return. A handler
        ''' therefore sees LCurrency, FCurrency, LAmount, Famount and ErrorMsg.
        ''' </summary>
        Public ReadOnly Property Result() As CurHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CurHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the FareHeader from an asynchronous FareDisplay call. Its FareD array and NoOfFares
    ''' count are separate values.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As FareHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),FareHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the NoteHeader from an asynchronous NoteDisplay call. Reading Result throws if the
    ''' call failed or was cancelled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class NoteDisplayCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As NoteHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),NoteHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the OfficeIDHeader from an asynchronous GetOfficeInfo call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetOfficeInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As OfficeIDHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),OfficeIDHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the AvaHeader from an asynchronous GetAva call. Its outbound and inbound arrays may
    ''' be Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class GetAvaCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As AvaHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AvaHeader)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the String array from an asynchronous ReadPriceFromPnr call. Result rethrows any
    ''' error or cancellation before it casts element 0.
    ''' </summary>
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
        
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
End Namespace
