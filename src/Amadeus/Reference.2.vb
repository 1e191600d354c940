Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace Amadeus
    
    ''' <summary>
    ''' Generated from the service description, so hand edits are lost when the web reference is
    ''' updated. XmlSerializer matches elements by this namespace, and a changed namespace makes
    ''' every property come back with its default value instead of raising an error.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.telmelio.com/")>  _
    Public Class TicketHeader
        
        ''' <summary>
        ''' XmlSerializer maps each public property name to an element name. A renamed property no
        ''' longer matches its element and keeps its default value. Missing Boolean, Integer and
        ''' Double elements read as False or 0, so an absent value looks the same as a real zero or
        ''' False.
        ''' </summary>
        Private issuedField As Boolean
        
        Private issuedTqTField As String
        
        Private isEticketField As Boolean
        
        Private pNRField As String
        
        Private errorCodeField As String
        
        Private officeIDField As String
        
        ''' <summary>
        ''' NoPax, NoOfTqt, NoOfRecords and NoOfTicket come from the service on their own. Nothing
        ''' here keeps them equal to the lengths of TqT, ReadOneTqT or IssuedT, so loops should be
        ''' bounded by the array length.
        ''' </summary>
        Private noPaxField As Integer
        
        Private noOfTqtField As Integer
        
        ''' <summary>
        ''' Amounts are binary Double, so decimal fares may not round-trip exactly. For example, 0.1
        ''' + 0.2 gives 0.30000000000000004. Round before comparing or printing.
        ''' </summary>
        Private totalFareInclTaxField As Double
        
        Private totalExtraField As Double
        
        Private totalPaymentField As Double
        
        Private maxPaymentField As Double
        
        Private noOfRecordsField As Integer
        
        ''' <summary>
        ''' An array is left as Nothing when the response has no element for it. Check for Nothing
        ''' before reading Length or looping.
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
        
        ''' <summary>
        ''' XmlSerializer replaces the whole array on deserialization. Setting it from calling code
        ''' stores the reference given, so later changes to that array show through this property.
        ''' </summary>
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
    ''' Each *CompletedEventArgs class pairs with one asynchronous web method and differs only in
    ''' the type Result casts to. They must stay in step with the method's declared return type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class TaxCalculationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the deserialized return values of one asynchronous call. Only element 0 is read by
        ''' Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly creates these arguments. The exception and
        ''' cancelled flag go to the base class, which uses them to decide whether Result may be
        ''' read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        Public ReadOnly Property Result() As TaxHeader
            Get
                ' Throws TargetInvocationException, with the call's error as InnerException, if
                ' the call failed. Throws InvalidOperationException if it was cancelled. Check
                ' Error and Cancelled in the completed handler before reading Result to avoid
                ' these exceptions.
                Me.RaiseExceptionIfNecessary
                ' The cast raises InvalidCastException if element 0 is not a TaxHeader. A Nothing
                ' element passes through as Nothing, so callers still need a null check.
                Return CType(Me.results(0),TaxHeader)
            End Get
        End Property
    End Class
    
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
        ''' This and the other String() results can be Nothing when the response carries no array,
        ''' not only empty.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
    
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
        
        ''' <summary>
        ''' The same TicketHeader type is returned synchronously. Code that handles one can take
        ''' either form of the call.
        ''' </summary>
        Public ReadOnly Property Result() As TicketHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),TicketHeader)
            End Get
        End Property
    End Class
    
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
        
        ''' <summary>
        ''' The currency-calculator, two-currency and airport-information calls all return
        ''' CurHeader. One handler type can serve all three, but each still needs its own completed
        ''' event subscription.
        ''' </summary>
        Public ReadOnly Property Result() As CurHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CurHeader)
            End Get
        End Property
    End Class
    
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
        
        Public ReadOnly Property Result() As CurHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),CurHeader)
            End Get
        End Property
    End Class
    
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
        
        ''' <summary>
        ''' GetAva results arrive as AvaHeader. The same error and cancellation rules as the other
        ''' Result properties apply before the cast.
        ''' </summary>
        Public ReadOnly Property Result() As AvaHeader
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AvaHeader)
            End Get
        End Property
    End Class
    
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
        ''' ReadPriceFromPnr returns raw strings instead of a typed header. Any parsing of prices
        ''' from them happens in the calling code, not in this proxy.
        ''' </summary>
        Public ReadOnly Property Result() As String()
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),String())
            End Get
        End Property
    End Class
End Namespace
