' Holds the payment service's XML data types and the typed results of its asynchronous calls.
' TransactionInformationType carries one transaction, with an array of TransactionHistoryInfo
' entries, and the three enums name its status, mode and card kinds. XmlSerializer fills these
' classes by matching elements in the payment namespace to public property names, so they need
' only a parameterless construction and read/write properties. Each CompletedEventArgs class sits
' next to the handler delegate that receives it. It keeps the raw results array it is built with
' and exposes fixed slots of that array as typed properties, after checking whether the call
' failed or was cancelled.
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
    ''' Holds one transaction as the service returns it. None of the members carries its own XML
    ''' attribute, so each public property name, with its exact case, is the element it reads and
    ''' writes. If a property is renamed, its element goes unmatched and the value stays at its
    ''' default without any error. SerializableAttribute also makes the private fields available to
    ''' runtime serialization.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ssl.ditonlinebetalingssystem.dk/remote/payment")>  _
    Public Class TransactionInformationType
        
        Private groupField As String
        
        ''' <summary>
        ''' Amounts are whole Integer values, and nothing in this class scales or converts them. An
        ''' omitted element leaves 0, which cannot be told apart from a real zero.
        ''' </summary>
        Private authamountField As Integer
        
        ''' <summary>
        ''' The currency is kept as a number, and this class neither interprets nor validates it.
        ''' </summary>
        Private currencyField As Integer
        
        ''' <summary>
        ''' This is a plain Integer, not the CardType enum below, and nothing here maps one to the
        ''' other.
        ''' </summary>
        Private cardtypeidField As Integer
        
        ''' <summary>
        ''' The captured and credited totals are kept apart from authamount. The class enforces no
        ''' relation between them, such as captured not exceeding authorized.
        ''' </summary>
        Private capturedamountField As Integer
        
        Private creditedamountField As Integer
        
        Private orderidField As String
        
        Private descriptionField As String
        
        ''' <summary>
        ''' Each of the four Date fields keeps Date.MinValue when the response leaves its element
        ''' out. A caller testing whether a transaction was captured, deleted or credited must
        ''' compare against Date.MinValue.
        ''' </summary>
        Private authdateField As Date
        
        Private captureddateField As Date
        
        Private deleteddateField As Date
        
        Private crediteddateField As Date
        
        ''' <summary>
        ''' This is filled by matching the element text to a TransactionStatus member name. If the
        ''' element is absent, the value stays at PAYMENT_UNDEFINED, the zero member. Text that
        ''' matches no member makes XmlSerializer throw.
        ''' </summary>
        Private statusField As TransactionStatus
        
        ''' <summary>
        ''' This stays Nothing when the response has no history element, so check for Nothing before
        ''' iterating. The entries keep the order in which they appear in the XML.
        ''' </summary>
        Private historyField() As TransactionHistoryInfo
        
        ''' <summary>
        ''' This is a Long, the same type as the transactionid exposed by
        ''' authorizeCompletedEventArgs, so ids from both can be compared without narrowing.
        ''' </summary>
        Private transactionidField As Long
        
        Private cardholderField As String
        
        ''' <summary>
        ''' If the element is absent, this keeps MODE_PRODUCTION, the enum's zero member, so a
        ''' missing mode reads as production.
        ''' </summary>
        Private modeField As PayMode
        
        Private mscField As Boolean
        
        ''' <summary>
        ''' The fraud status is a bare Integer, and no enum here gives its values a meaning.
        ''' </summary>
        Private fraudStatusField As Integer
        
        ''' <summary>
        ''' The public property for this field is FraudMessage with a capital F, unlike its
        ''' neighbours. Because the property name is the element name, that casing is what the
        ''' serializer expects in the XML.
        ''' </summary>
        Private fraudMessageField As String
        
        Private feeField As Integer
        
        '''<remarks/>
        Public Property group() As String
            Get
                Return Me.groupField
            End Get
            Set
                Me.groupField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property authamount() As Integer
            Get
                Return Me.authamountField
            End Get
            Set
                Me.authamountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property currency() As Integer
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cardtypeid() As Integer
            Get
                Return Me.cardtypeidField
            End Get
            Set
                Me.cardtypeidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property capturedamount() As Integer
            Get
                Return Me.capturedamountField
            End Get
            Set
                Me.capturedamountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property creditedamount() As Integer
            Get
                Return Me.creditedamountField
            End Get
            Set
                Me.creditedamountField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property orderid() As String
            Get
                Return Me.orderidField
            End Get
            Set
                Me.orderidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property description() As String
            Get
                Return Me.descriptionField
            End Get
            Set
                Me.descriptionField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property authdate() As Date
            Get
                Return Me.authdateField
            End Get
            Set
                Me.authdateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property captureddate() As Date
            Get
                Return Me.captureddateField
            End Get
            Set
                Me.captureddateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property deleteddate() As Date
            Get
                Return Me.deleteddateField
            End Get
            Set
                Me.deleteddateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property crediteddate() As Date
            Get
                Return Me.crediteddateField
            End Get
            Set
                Me.crediteddateField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property status() As TransactionStatus
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property history() As TransactionHistoryInfo()
            Get
                ' This returns the array reference held in the field, not a copy, so editing its
                ' elements changes this object's history.
                Return Me.historyField
            End Get
            Set
                Me.historyField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property transactionid() As Long
            Get
                Return Me.transactionidField
            End Get
            Set
                Me.transactionidField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property cardholder() As String
            Get
                Return Me.cardholderField
            End Get
            Set
                Me.cardholderField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property mode() As PayMode
            Get
                Return Me.modeField
            End Get
            Set
                Me.modeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property msc() As Boolean
            Get
                Return Me.mscField
            End Get
            Set
                Me.mscField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fraudStatus() As Integer
            Get
                Return Me.fraudStatusField
            End Get
            Set
                Me.fraudStatusField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FraudMessage() As String
            Get
                Return Me.fraudMessageField
            End Get
            Set
                Me.fraudMessageField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property fee() As Integer
            Get
                Return Me.feeField
            End Get
            Set
                Me.feeField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ssl.ditonlinebetalingssystem.dk/remote/payment")>  _
    Public Class TransactionHistoryInfo
        
        ''' <summary>
        ''' Holds one entry of TransactionInformationType.history. Elements map to properties by
        ''' exact property name, in the same way as the parent type.
        ''' </summary>
        Private transactionHistoryIDField As Long
        
        Private logonIDField As Integer
        
        Private usernameField As String
        
        Private eventMsgField As String
        
        ''' <summary>
        ''' This keeps Date.MinValue when the entry has no created element.
        ''' </summary>
        Private createdField As Date
        
        '''<remarks/>
        Public Property transactionHistoryID() As Long
            Get
                Return Me.transactionHistoryIDField
            End Get
            Set
                Me.transactionHistoryIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property logonID() As Integer
            Get
                Return Me.logonIDField
            End Get
            Set
                Me.logonIDField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property username() As String
            Get
                Return Me.usernameField
            End Get
            Set
                Me.usernameField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property eventMsg() As String
            Get
                Return Me.eventMsgField
            End Get
            Set
                Me.eventMsgField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property created() As Date
            Get
                Return Me.createdField
            End Get
            Set
                Me.createdField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub authorizeCompletedEventHandler(ByVal sender As Object, ByVal e As authorizeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class authorizeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is kept as it was handed in. Each typed property reads one fixed slot, so the
        ''' slot order is the contract with whoever constructs this object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' The constructor is Friend, so only code in the same assembly can build these. The base
        ''' constructor stores the error, the cancel flag and the user state, which
        ''' RaiseExceptionIfNecessary and the handlers read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' This stores the caller's array reference without copying it, so later changes to
            ' that array show through the properties.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                ' RaiseExceptionIfNecessary runs before the array is read. It throws a
                ' TargetInvocationException wrapping the call's error, or an
                ' InvalidOperationException if the call was cancelled. Every getter repeats the
                ' check, so reading any property of a failed call throws.
                Me.RaiseExceptionIfNecessary
                ' Slot 0 is the Boolean result. If that slot holds Nothing, CType yields False
                ' instead of throwing.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property fraud() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' Slots 1 to 4 hold, in order, fraud, transactionid, pbsresponse and epayresponse.
                ' Swapping two indexes would still compile but would convert the wrong value.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property transactionid() As Long
            Get
                Me.RaiseExceptionIfNecessary
                ' This is read as Long to match TransactionInformationType.transactionid. A
                ' Nothing slot gives 0.
                Return CType(Me.results(2),Long)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property pbsresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(3),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(4),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub getPbsErrorCompletedEventHandler(ByVal sender As Object, ByVal e As getPbsErrorCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getPbsErrorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This uses the same layout as the other event args: the Boolean result is in slot 0,
        ''' pbsresponsestring in slot 1 and epayresponse in slot 2.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property pbsresponsestring() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing slot comes back as Nothing here, not as an empty string.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub getEpayErrorCompletedEventHandler(ByVal sender As Object, ByVal e As getEpayErrorCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getEpayErrorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponsestring() As String
            Get
                Me.RaiseExceptionIfNecessary
                ' Slot 1 holds the text and slot 2 the numeric code, the same positions as in
                ' getPbsErrorCompletedEventArgs.
                Return CType(Me.results(1),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub captureCompletedEventHandler(ByVal sender As Object, ByVal e As captureCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class captureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property pbsResponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' This property is spelled pbsResponse, with a capital R, unlike the other args
                ' classes. VB ignores the difference, but any case-sensitive lookup by name sees
                ' the exact spelling.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub deleteCompletedEventHandler(ByVal sender As Object, ByVal e As deleteCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class deleteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' The delete result has no pbs slot, so epayresponse sits at index 1 here rather
                ' than 2. A getter copied from another args class without changing its index would
                ' read the wrong slot.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub creditCompletedEventHandler(ByVal sender As Object, ByVal e As creditCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class creditCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' Credit and renew use the same layout as capture: result, pbsresponse and
                ' epayresponse in slots 0, 1 and 2.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property pbsresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub renewCompletedEventHandler(ByVal sender As Object, ByVal e As renewCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class renewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                ' This checks for an error or cancellation before reading slot 0, like every
                ' getter in these classes.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property pbsresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub getcardtypeCompletedEventHandler(ByVal sender As Object, ByVal e As getcardtypeCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getcardtypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property cardtypeid() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' cardtypeid comes back as a raw Integer, the same type as
                ' TransactionInformationType.cardtypeid. cardname in slot 2 is its text, and
                ' neither is converted to the CardType enum.
                Return CType(Me.results(1),Integer)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property cardname() As String
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),String)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                ' epayresponse is in slot 3 here because the card lookup returns two values before
                ' it.
                Return CType(Me.results(3),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub gettransactionCompletedEventHandler(ByVal sender As Object, ByVal e As gettransactionCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gettransactionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property transactionInformation() As TransactionInformationType
            Get
                Me.RaiseExceptionIfNecessary
                ' CType performs a reference cast here. A Nothing slot returns Nothing, so check
                ' the result before reading its fields.
                Return CType(Me.results(1),TransactionInformationType)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub gettransactionlistCompletedEventHandler(ByVal sender As Object, ByVal e As gettransactionlistCompletedEventArgs)

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class gettransactionlistCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As Boolean
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property transactionInformationAry() As TransactionInformationType()
            Get
                Me.RaiseExceptionIfNecessary
                ' The slot must hold a TransactionInformationType array or Nothing. A Nothing slot
                ' returns Nothing, not an empty array.
                Return CType(Me.results(1),TransactionInformationType())
            End Get
        End Property
        
        '''<remarks/>
        Public ReadOnly Property epayresponse() As Integer
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(2),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' The members have no explicit values, so they number from 0 in declaration order:
    ''' PAYMENT_UNDEFINED 0, PAYMENT_NEW 1, PAYMENT_CAPTURED 2 and PAYMENT_DELETED 3. The XML
    ''' carries member names, so the names must match the service text exactly. Inserting a member
    ''' shifts every later number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ssl.ditonlinebetalingssystem.dk/remote/payment")>  _
    Public Enum TransactionStatus
        
        PAYMENT_UNDEFINED
        
        PAYMENT_NEW
        
        PAYMENT_CAPTURED
        
        PAYMENT_DELETED
    End Enum
    
    ''' <summary>
    ''' MODE_PRODUCTION is 0 and MODE_TEST is 1, which is why an absent mode element reads as
    ''' production.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ssl.ditonlinebetalingssystem.dk/remote/payment")>  _
    Public Enum PayMode
        
        MODE_PRODUCTION
        
        MODE_TEST
    End Enum
    
    ''' <summary>
    ''' ALL is 0, followed by DANKORT 1 through JCB 6 in order. Nothing in this file converts
    ''' between these members and the Integer cardtypeid values, so they cannot be assumed to agree.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.42"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="https://ssl.ditonlinebetalingssystem.dk/remote/payment")>  _
    Public Enum CardType
        
        ALL
        
        DANKORT
        
        VISA
        
        MASTERCARD
        
        MAESTRO
        
        AMERICAN_EXPRESS
        
        JCB
    End Enum
    
End Namespace
