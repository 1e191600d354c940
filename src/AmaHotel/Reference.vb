Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace AmaHotel

    ''' <summary>
    ''' XmlSerializer matches this type's elements only in the namespace named here. Changing it
    ''' stops responses from binding, and every field comes back at its default. Serializable lets
    ''' binary serialization write the private fields, so renaming a field breaks data saved that
    ''' way.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class SessionHeader

        ''' <summary>
        ''' XmlSerializer ignores these private fields. Only the public read/write properties map to
        ''' XML elements.
        ''' </summary>
        Private noOfSessionField As String

        ''' <summary>
        ''' Backing store for SessionInfo. The getter hands out this same array, so a caller that
        ''' replaces an entry in it changes what this header holds. No copy is taken on either side.
        ''' </summary>
        Private sessionInfoField() As SessionBody

        ''' <summary>
        ''' Backing store for ErrCode. A missing element leaves Nothing, while an element that is
        ''' present but has no content yields an empty string, so a test for no error code has to
        ''' cover both.
        ''' </summary>
        Private errCodeField As String

        ''' <summary>
        ''' With no XmlElement attribute, each element name is the property name, matched
        ''' case-sensitively. Renaming a property here changes what it binds to. NoOfSession is
        ''' text, so nothing checks it against the length of SessionInfo.
        ''' </summary>
        Public Property NoOfSession() As String
            Get
                ' Returns the text exactly as bound. A caller that needs a count must convert it,
                ' and Integer.Parse on Nothing or on non-numeric text throws rather than giving 0.
                Return Me.noOfSessionField
            End Get
            Set
                ' Takes any value, Nothing included. When this object is serialized, a Nothing
                ' string is left out of the XML rather than written as an empty element.
                Me.noOfSessionField = value
            End Set
        End Property

        ''' <summary>
        ''' Stays Nothing when the response carries no session list, so callers check for Nothing
        ''' before taking Length.
        ''' </summary>
        Public Property SessionInfo() As SessionBody()
            Get
                ' The stored reference is Nothing, zero-length or filled, depending on whether the
                ' wrapper element was missing, empty or had items.
                Return Me.sessionInfoField
            End Get
            Set
                ' Stores the caller's array without copying, so the caller and this header share
                ' it afterward. Assigning Nothing makes serialization leave the SessionInfo
                ' element out.
                Me.sessionInfoField = value
            End Set
        End Property

        ''' <summary>
        ''' ErrCode here versus ErrorCode and ErrorMsg in other types. Each binds its own element
        ''' name, so the spellings are not interchangeable.
        ''' </summary>
        Public Property ErrCode() As String
            Get
                Return Me.errCodeField
            End Get
            Set
                ' Setting ErrCode leaves SessionInfo and NoOfSession as they were. Nothing here
                ' clears one when another is set.
                Me.errCodeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type for SessionHeader.SessionInfo. That property carries no XmlArrayItem attribute, so
    ''' each array entry is read from a child element named after this class. Renaming the class
    ''' changes that name, and the items stop binding.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class SessionBody

        ''' <summary>
        ''' The Field suffix keeps the private field apart from the property, since VB names ignore
        ''' case. SessionID arrives as text with no format check.
        ''' </summary>
        Private sessionIDField As String

        ''' <summary>
        ''' SessionStatus is whatever text the service sends. No list of allowed values is enforced
        ''' here, so a comparison against a fixed word depends on the service's exact spelling and
        ''' case.
        ''' </summary>
        Private sessionStatusField As String

        ''' <summary>
        ''' Both properties read Nothing on a new SessionBody, because neither backing field is
        ''' initialized.
        ''' </summary>
        Public Property SessionID() As String
            Get
                Return Me.sessionIDField
            End Get
            Set
                Me.sessionIDField = value
            End Set
        End Property

        Public Property SessionStatus() As String
            Get
                Return Me.sessionStatusField
            End Get
            Set
                Me.sessionStatusField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type for SaveImagesHeader.HotelPictures. Its entries bind from child elements named
    ''' HotelPicturesD, the class name, because that property names no other item element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelPicturesD

        ''' <summary>
        ''' Integer, Double and Boolean members fall back to 0 or False when their element is
        ''' absent. An ImagesNo of 0 therefore looks the same whether the service sent 0 or sent
        ''' nothing.
        ''' </summary>
        Private imagesNoField As Integer

        ''' <summary>
        ''' ImagesFile is plain text. Nothing in this type checks that it names an existing file or
        ''' that it relates to LocalDirectory.
        ''' </summary>
        Private imagesFileField As String

        ''' <summary>
        ''' LocalDirectory is likewise unchecked text, and any separators in it come through exactly
        ''' as the service wrote them.
        ''' </summary>
        Private localDirectoryField As String

        ''' <summary>
        ''' An ImagesNo element that is present but empty or non-numeric makes the whole
        ''' deserialization fail with an InvalidOperationException. Only a missing element gives 0.
        ''' </summary>
        Public Property ImagesNo() As Integer
            Get
                Return Me.imagesNoField
            End Get
            Set
                ' The setter takes any Integer, negative values included, with no check against
                ' the other members.
                Me.imagesNoField = value
            End Set
        End Property

        Public Property ImagesFile() As String
            Get
                Return Me.imagesFileField
            End Get
            Set
                Me.imagesFileField = value
            End Set
        End Property

        Public Property LocalDirectory() As String
            Get
                Return Me.localDirectoryField
            End Get
            Set
                Me.localDirectoryField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type read by SavePicturesCompletedEventArgs.Result. A new instance starts with Saved
    ''' False, NoOFImagesSaved at 0, and the strings and the array Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class SaveImagesHeader

        ''' <summary>
        ''' False both when the service reports false and when the element is missing.
        ''' </summary>
        Private savedField As Boolean

        ''' <summary>
        ''' HotelChain and HotelCode here are independent of the members with the same names in
        ''' HotelDetailsHeader. Nothing links the two types or keeps their values in agreement.
        ''' </summary>
        Private hotelChainField As String

        Private hotelCodeField As String

        ''' <summary>
        ''' The capital F is part of the element name and must match the service exactly.
        ''' </summary>
        Private noOFImagesSavedField As Integer

        ''' <summary>
        ''' Nothing here ties NoOFImagesSaved to HotelPictures.Length. The two arrive independently,
        ''' and the array may be Nothing.
        ''' </summary>
        Private hotelPicturesField() As HotelPicturesD

        ''' <summary>
        ''' Saved binds through XML Boolean rules. The text true, false, 1 and 0 is accepted, and
        ''' other spellings such as True with a capital make deserialization fail.
        ''' </summary>
        Public Property Saved() As Boolean
            Get
                Return Me.savedField
            End Get
            Set
                Me.savedField = value
            End Set
        End Property

        Public Property HotelChain() As String
            Get
                Return Me.hotelChainField
            End Get
            Set
                Me.hotelChainField = value
            End Set
        End Property

        Public Property HotelCode() As String
            Get
                Return Me.hotelCodeField
            End Get
            Set
                Me.hotelCodeField = value
            End Set
        End Property

        Public Property NoOFImagesSaved() As Integer
            Get
                Return Me.noOFImagesSavedField
            End Get
            Set
                Me.noOFImagesSavedField = value
            End Set
        End Property

        ''' <summary>
        ''' On the wire this is a HotelPictures wrapper holding HotelPicturesD items. An empty
        ''' wrapper yields a zero-length array, while a missing wrapper leaves Nothing.
        ''' </summary>
        Public Property HotelPictures() As HotelPicturesD()
            Get
                Return Me.hotelPicturesField
            End Get
            Set
                ' Stores the caller's array reference as it is, with no copy and no change to
                ' NoOFImagesSaved.
                Me.hotelPicturesField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type for HotelReadPNRHeader.Hotels, bound from child elements named HotelReadHotels.
    ''' Most members are text, so values read from it need converting before any date or price
    ''' arithmetic.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelReadHotels

        ''' <summary>
        ''' segNr reads 0 when its element is missing, which looks the same as a 0 the service
        ''' actually sent.
        ''' </summary>
        Private segNrField As Integer

        ''' <summary>
        ''' NoOfRooms here belongs to one entry. It is independent of HotelPNRHeader.NoOfRooms and
        ''' is not summed anywhere in this type.
        ''' </summary>
        Private noOfRoomsField As Integer

        ''' <summary>
        ''' Status is free text with no enumeration behind it, so unexpected values pass through
        ''' unchanged.
        ''' </summary>
        Private statusField As String

        ''' <summary>
        ''' Dates stay as text, in whatever format the service sends. NoOfNights is a separate value
        ''' and is not derived from InDate and OutDate here.
        ''' </summary>
        Private inDateField As String

        ''' <summary>
        ''' OutDate is not compared with InDate. An OutDate earlier than InDate binds without
        ''' complaint.
        ''' </summary>
        Private outDateField As String

        ''' <summary>
        ''' CreditCard is ordinary text with no formatting or masking applied in this type. It
        ''' round-trips exactly as received, and that includes binary serialization of the object.
        ''' </summary>
        Private creditCardField As String

        ''' <summary>
        ''' PriceString and TotalPrice are text, so no arithmetic or currency rounding happens on
        ''' them in this type.
        ''' </summary>
        Private priceStringField As String

        ''' <summary>
        ''' TotalPrice is separate text and is not computed from PriceString, NoOfNights or
        ''' NoOfRooms in this type, so these can disagree.
        ''' </summary>
        Private totalPriceField As String

        ''' <summary>
        ''' NoOfNights is an Integer. An empty or non-numeric element fails deserialization, while a
        ''' missing one reads as 0.
        ''' </summary>
        Private noOfNightsField As Integer

        ''' <summary>
        ''' CanCPolicy is carried as text, and this type does not parse it.
        ''' </summary>
        Private canCPolicyField As String

        ''' <summary>
        ''' HotelName, HotelAdr, Phone and Fax are text with no format checks, and each is Nothing
        ''' when its element is missing.
        ''' </summary>
        Private hotelNameField As String

        Private hotelAdrField As String

        Private phoneField As String

        Private faxField As String

        ''' <summary>
        ''' ConfirmationNo here and in HotelPNRHeader bind separately. Nothing in either type copies
        ''' one into the other.
        ''' </summary>
        Private confirmationNoField As String

        ''' <summary>
        ''' Characters escaped in the XML, such as an encoded less-than sign, come back here
        ''' unescaped, so VoucherText may hold markup characters.
        ''' </summary>
        Private voucherTextField As String

        ''' <summary>
        ''' The lower-case s is part of the element name. XML names are case-sensitive, so SegNr
        ''' would not bind.
        ''' </summary>
        Public Property segNr() As Integer
            Get
                Return Me.segNrField
            End Get
            Set
                Me.segNrField = value
            End Set
        End Property

        Public Property NoOfRooms() As Integer
            Get
                Return Me.noOfRoomsField
            End Get
            Set
                Me.noOfRoomsField = value
            End Set
        End Property

        Public Property Status() As String
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
            End Set
        End Property

        Public Property InDate() As String
            Get
                Return Me.inDateField
            End Get
            Set
                Me.inDateField = value
            End Set
        End Property

        Public Property OutDate() As String
            Get
                Return Me.outDateField
            End Get
            Set
                Me.outDateField = value
            End Set
        End Property

        Public Property CreditCard() As String
            Get
                Return Me.creditCardField
            End Get
            Set
                Me.creditCardField = value
            End Set
        End Property

        Public Property PriceString() As String
            Get
                Return Me.priceStringField
            End Get
            Set
                Me.priceStringField = value
            End Set
        End Property

        Public Property TotalPrice() As String
            Get
                Return Me.totalPriceField
            End Get
            Set
                Me.totalPriceField = value
            End Set
        End Property

        Public Property NoOfNights() As Integer
            Get
                Return Me.noOfNightsField
            End Get
            Set
                Me.noOfNightsField = value
            End Set
        End Property

        Public Property CanCPolicy() As String
            Get
                Return Me.canCPolicyField
            End Get
            Set
                Me.canCPolicyField = value
            End Set
        End Property

        Public Property HotelName() As String
            Get
                Return Me.hotelNameField
            End Get
            Set
                Me.hotelNameField = value
            End Set
        End Property

        Public Property HotelAdr() As String
            Get
                Return Me.hotelAdrField
            End Get
            Set
                Me.hotelAdrField = value
            End Set
        End Property

        Public Property Phone() As String
            Get
                Return Me.phoneField
            End Get
            Set
                Me.phoneField = value
            End Set
        End Property

        Public Property Fax() As String
            Get
                Return Me.faxField
            End Get
            Set
                Me.faxField = value
            End Set
        End Property

        Public Property ConfirmationNo() As String
            Get
                Return Me.confirmationNoField
            End Get
            Set
                Me.confirmationNoField = value
            End Set
        End Property

        Public Property VoucherText() As String
            Get
                Return Me.voucherTextField
            End Get
            Set
                Me.voucherTextField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type for HotelReadPNRHeader.Names, bound from child elements named HotelReadNames. All
    ''' three members are text and start as Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelReadNames

        ''' <summary>
        ''' FirstName and LastName are kept apart. Nothing here joins them or checks that either is
        ''' present.
        ''' </summary>
        Private firstNameField As String

        Private lastNameField As String

        ''' <summary>
        ''' Title is free text with no fixed list of values.
        ''' </summary>
        Private titleField As String

        Public Property FirstName() As String
            Get
                Return Me.firstNameField
            End Get
            Set
                Me.firstNameField = value
            End Set
        End Property

        Public Property LastName() As String
            Get
                Return Me.lastNameField
            End Get
            Set
                Me.lastNameField = value
            End Set
        End Property

        Public Property Title() As String
            Get
                Return Me.titleField
            End Get
            Set
                Me.titleField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type read by ReadHotelPnrCompletedEventArgs.Result. It gathers PNR text, two arrays
    ''' with their separately stated counts, and ErrorCode.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelReadPNRHeader

        ''' <summary>
        ''' PNR here and PnrNo in HotelPNRHeader are different element names, so neither type binds
        ''' the other's element.
        ''' </summary>
        Private pNRField As String

        ''' <summary>
        ''' NoOfNames reads 0 when missing. A 0 does not mean Names is Nothing or empty, and a
        ''' positive value does not mean it is filled.
        ''' </summary>
        Private noOfNamesField As Integer

        ''' <summary>
        ''' An error code and data arrays can both be present. Nothing here makes one exclude the
        ''' other.
        ''' </summary>
        Private errorCodeField As String

        ''' <summary>
        ''' May be Nothing. NoOfNames is set separately and is not checked against Names.Length.
        ''' </summary>
        Private namesField() As HotelReadNames

        ''' <summary>
        ''' NoOfHotels reads 0 when missing. Read it together with a Nothing check on Hotels.
        ''' </summary>
        Private noOfHotelsField As Integer

        ''' <summary>
        ''' May be Nothing. NoOfHotels is set separately and is not checked against Hotels.Length.
        ''' </summary>
        Private hotelsField() As HotelReadHotels

        Public Property PNR() As String
            Get
                Return Me.pNRField
            End Get
            Set
                Me.pNRField = value
            End Set
        End Property

        Public Property NoOfNames() As Integer
            Get
                Return Me.noOfNamesField
            End Get
            Set
                Me.noOfNamesField = value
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

        Public Property Names() As HotelReadNames()
            Get
                Return Me.namesField
            End Get
            Set
                Me.namesField = value
            End Set
        End Property

        Public Property NoOfHotels() As Integer
            Get
                Return Me.noOfHotelsField
            End Get
            Set
                Me.noOfHotelsField = value
            End Set
        End Property

        Public Property Hotels() As HotelReadHotels()
            Get
                Return Me.hotelsField
            End Get
            Set
                Me.hotelsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type read by BookHotelCompletedEventArgs.Result. Every member except NoOfRooms is
    ''' text, so that Integer is the one value here that can fail to parse.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelPNRHeader

        ''' <summary>
        ''' PnrNo and ConfirmationNo are plain text and are Nothing when their elements are missing.
        ''' </summary>
        Private pnrNoField As String

        Private confirmationNoField As String

        ''' <summary>
        ''' Integer, so an absent element reads as 0 rooms.
        ''' </summary>
        Private noOfRoomsField As Integer

        ''' <summary>
        ''' IED is held as the text received, with no parsing in this type.
        ''' </summary>
        Private iEDField As String

        ''' <summary>
        ''' ErrorCode can be set alongside PnrNo and ConfirmationNo. Nothing here clears the others
        ''' when it is present.
        ''' </summary>
        Private errorCodeField As String

        Public Property PnrNo() As String
            Get
                Return Me.pnrNoField
            End Get
            Set
                Me.pnrNoField = value
            End Set
        End Property

        Public Property ConfirmationNo() As String
            Get
                Return Me.confirmationNoField
            End Get
            Set
                Me.confirmationNoField = value
            End Set
        End Property

        Public Property NoOfRooms() As Integer
            Get
                Return Me.noOfRoomsField
            End Get
            Set
                Me.noOfRoomsField = value
            End Set
        End Property

        Public Property IED() As String
            Get
                Return Me.iEDField
            End Get
            Set
                Me.iEDField = value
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
    End Class

    ''' <summary>
    ''' Item type for HotelDetailsHeader.HotelDInfo, bound from child elements named
    ''' HotelDetailsInfo.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelDetailsInfo

        ''' <summary>
        ''' InfoCat and ShortInfoCat arrive separately, and ShortInfoCat is not derived from InfoCat
        ''' here.
        ''' </summary>
        Private infoCatField As String

        Private shortInfoCatField As String

        ''' <summary>
        ''' HotelBody is read as element text. Escaped characters come back unescaped, so the string
        ''' may hold markup characters that were encoded on the wire.
        ''' </summary>
        Private hotelBodyField As String

        Public Property InfoCat() As String
            Get
                Return Me.infoCatField
            End Get
            Set
                Me.infoCatField = value
            End Set
        End Property

        Public Property ShortInfoCat() As String
            Get
                Return Me.shortInfoCatField
            End Get
            Set
                Me.shortInfoCatField = value
            End Set
        End Property

        Public Property HotelBody() As String
            Get
                Return Me.hotelBodyField
            End Get
            Set
                Me.hotelBodyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type read by HotelDetailsCompletedEventArgs.Result. It combines hotel codes, a stated
    ''' count and the HotelDInfo entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelDetailsHeader

        ''' <summary>
        ''' NoOfInfoHead reads 0 when its element is missing, and non-numeric text fails
        ''' deserialization.
        ''' </summary>
        Private noOfInfoHeadField As Integer

        Private hotelChainField As String

        Private hotelCodeField As String

        ''' <summary>
        ''' May be Nothing. NoOfInfoHead is not kept in step with HotelDInfo.Length.
        ''' </summary>
        Private hotelDInfoField() As HotelDetailsInfo

        Public Property NoOfInfoHead() As Integer
            Get
                Return Me.noOfInfoHeadField
            End Get
            Set
                Me.noOfInfoHeadField = value
            End Set
        End Property

        Public Property HotelChain() As String
            Get
                Return Me.hotelChainField
            End Get
            Set
                Me.hotelChainField = value
            End Set
        End Property

        Public Property HotelCode() As String
            Get
                Return Me.hotelCodeField
            End Get
            Set
                Me.hotelCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' The HotelDInfo wrapper holds HotelDetailsInfo items. An empty wrapper gives a
        ''' zero-length array, and a missing one gives Nothing.
        ''' </summary>
        Public Property HotelDInfo() As HotelDetailsInfo()
            Get
                Return Me.hotelDInfoField
            End Get
            Set
                Me.hotelDInfoField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type read by CurrencyCalculatorCompletedEventArgs.Result. It holds two currency codes
    ''' as text and two amounts as Doubles, with ErrorMsg as text beside them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class CurHeader

        ''' <summary>
        ''' LCurrency and FCurrency are unchecked text. Nothing here verifies that either is a known
        ''' currency code or that they differ.
        ''' </summary>
        Private lCurrencyField As String

        Private fCurrencyField As String

        ''' <summary>
        ''' LAmount and Famount are binary floating point. For example, 0.1 + 0.2 gives
        ''' 0.30000000000000004, so amounts shown or compared as money carry that rounding error.
        ''' </summary>
        Private lAmountField As Double

        ''' <summary>
        ''' The lower-case a is part of the element name Famount, so FAmount would not bind. Parsing
        ''' follows XML rules, so a decimal comma or thousands separator fails deserialization.
        ''' </summary>
        Private famountField As Double

        ''' <summary>
        ''' When this element is absent the string is Nothing, not empty. A caller that tests only
        ''' for an empty string misses that case.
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

        ''' <summary>
        ''' LAmount is not converted to or from Famount here. Both come straight from the response.
        ''' </summary>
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
    ''' Item type for HotelPriceHeader.HotelPriceDetail, bound from child elements named
    ''' HotelPriceD.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelPriceD

        ''' <summary>
        ''' PriceNo reads 0 when missing. Nothing here checks that entries are numbered uniquely or
        ''' in order.
        ''' </summary>
        Private priceNoField As Integer

        ''' <summary>
        ''' PricePrRoom and PricePrRoomLocal are independent Doubles. Nothing here computes one from
        ''' the other or checks that they agree.
        ''' </summary>
        Private pricePrRoomField As Double

        Private pricePrRoomLocalField As Double

        ''' <summary>
        ''' The spelling HotelGarantie is the element name. Changing it leaves the value Nothing.
        ''' </summary>
        Private hotelGarantieField As String

        ''' <summary>
        ''' RoomType and PriceType are free text with no fixed set of values.
        ''' </summary>
        Private roomTypeField As String

        Private priceTypeField As String

        ''' <summary>
        ''' The name is used as it stands. Changing any letter changes the element it binds to.
        ''' </summary>
        Private roomTypeTextDKField As String

        ''' <summary>
        ''' PriceHeader and PriceBody are text blocks that this type does not parse.
        ''' </summary>
        Private priceHeaderField As String

        Private priceBodyField As String

        Public Property PriceNo() As Integer
            Get
                Return Me.priceNoField
            End Get
            Set
                Me.priceNoField = value
            End Set
        End Property

        ''' <summary>
        ''' Doubles parse with XML number rules. A decimal point, an optional exponent, and INF,
        ''' -INF and NaN are accepted, while a decimal comma fails the whole deserialization.
        ''' </summary>
        Public Property PricePrRoom() As Double
            Get
                Return Me.pricePrRoomField
            End Get
            Set
                Me.pricePrRoomField = value
            End Set
        End Property

        Public Property PricePrRoomLocal() As Double
            Get
                Return Me.pricePrRoomLocalField
            End Get
            Set
                Me.pricePrRoomLocalField = value
            End Set
        End Property

        Public Property HotelGarantie() As String
            Get
                Return Me.hotelGarantieField
            End Get
            Set
                Me.hotelGarantieField = value
            End Set
        End Property

        Public Property RoomType() As String
            Get
                Return Me.roomTypeField
            End Get
            Set
                Me.roomTypeField = value
            End Set
        End Property

        Public Property PriceType() As String
            Get
                Return Me.priceTypeField
            End Get
            Set
                Me.priceTypeField = value
            End Set
        End Property

        Public Property RoomTypeTextDK() As String
            Get
                Return Me.roomTypeTextDKField
            End Get
            Set
                Me.roomTypeTextDKField = value
            End Set
        End Property

        Public Property PriceHeader() As String
            Get
                Return Me.priceHeaderField
            End Get
            Set
                Me.priceHeaderField = value
            End Set
        End Property

        Public Property PriceBody() As String
            Get
                Return Me.priceBodyField
            End Get
            Set
                Me.priceBodyField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type read by HotelDisplayPriceCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelPriceHeader

        Private hotelNameField As String

        Private hotelCodeField As String

        ''' <summary>
        ''' Currency is a single text value on the header. The HotelPriceD entries carry no currency
        ''' member of their own.
        ''' </summary>
        Private currencyField As String

        ''' <summary>
        ''' Roomtype here, with a lower-case t, binds a different element name from RoomType in
        ''' HotelPriceD.
        ''' </summary>
        Private roomtypeField As String

        ''' <summary>
        ''' NoOfPrices reads 0 when its element is missing.
        ''' </summary>
        Private noOfPricesField As Integer

        ''' <summary>
        ''' ErrorCode can come back alongside price entries. Nothing here clears HotelPriceDetail
        ''' when it is set.
        ''' </summary>
        Private errorCodeField As String

        ''' <summary>
        ''' May be Nothing. NoOfPrices is not checked against HotelPriceDetail.Length.
        ''' </summary>
        Private hotelPriceDetailField() As HotelPriceD

        Public Property HotelName() As String
            Get
                Return Me.hotelNameField
            End Get
            Set
                Me.hotelNameField = value
            End Set
        End Property

        Public Property HotelCode() As String
            Get
                Return Me.hotelCodeField
            End Get
            Set
                Me.hotelCodeField = value
            End Set
        End Property

        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property

        Public Property Roomtype() As String
            Get
                Return Me.roomtypeField
            End Get
            Set
                Me.roomtypeField = value
            End Set
        End Property

        Public Property NoOfPrices() As Integer
            Get
                Return Me.noOfPricesField
            End Get
            Set
                Me.noOfPricesField = value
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

        ''' <summary>
        ''' The HotelPriceDetail wrapper holds HotelPriceD items. An empty wrapper gives a
        ''' zero-length array, and a missing one gives Nothing.
        ''' </summary>
        Public Property HotelPriceDetail() As HotelPriceD()
            Get
                Return Me.hotelPriceDetailField
            End Get
            Set
                Me.hotelPriceDetailField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Item type for HotelHeader.Hotels, bound from child elements named HotelInfo. It has four
    ''' Doubles, two Booleans and an Integer, so a malformed value in any of them fails
    ''' deserialization of the whole response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelInfo

        ''' <summary>
        ''' HotelNo reads 0 when missing. Nothing here checks it for uniqueness within Hotels.
        ''' </summary>
        Private hotelNoField As Integer

        ''' <summary>
        ''' HotelCode and ChainCode are separate text values. Nothing pairs them or checks that
        ''' either is set.
        ''' </summary>
        Private hotelCodeField As String

        Private chainCodeField As String

        ''' <summary>
        ''' False when the element is absent, the same as an explicit false.
        ''' </summary>
        Private amadeusDynamicField As Boolean

        Private hotelNameField As String

        ''' <summary>
        ''' The spelling DirectAcces is the element name. Changing it stops the value from binding,
        ''' and it then reads False.
        ''' </summary>
        Private directAccesField As Boolean

        ''' <summary>
        ''' HotelArea and HotelTransport are free text that this type does not parse.
        ''' </summary>
        Private hotelAreaField As String

        Private hotelTransportField As String

        ''' <summary>
        ''' Currency is unchecked text. Nothing in this type ties it to either price pair.
        ''' </summary>
        Private currencyField As String

        ''' <summary>
        ''' Nothing here enforces PriceFrom &lt;= PriceTo or LocalPriceFrom &lt;= LocalPriceTo. Both
        ''' pairs default to 0 when absent.
        ''' </summary>
        Private priceFromField As Double

        Private priceToField As Double

        Private localPriceFromField As Double

        ''' <summary>
        ''' LocalPriceFrom and LocalPriceTo are not computed from PriceFrom and PriceTo here. The
        ''' two pairs arrive independently.
        ''' </summary>
        Private localPriceToField As Double

        Private hotelAdrField As String

        Private hotelTelField As String

        Private hotelWebField As String

        ''' <summary>
        ''' HotelWeb and HotelEmail are stored as received, with no format checks.
        ''' </summary>
        Private hotelEmailField As String

        Private hotelFaxField As String

        ''' <summary>
        ''' The spelling HotelDecription is the element name. Changing it leaves the description as
        ''' Nothing.
        ''' </summary>
        Private hotelDecriptionField As String

        Public Property HotelNo() As Integer
            Get
                Return Me.hotelNoField
            End Get
            Set
                Me.hotelNoField = value
            End Set
        End Property

        Public Property HotelCode() As String
            Get
                Return Me.hotelCodeField
            End Get
            Set
                Me.hotelCodeField = value
            End Set
        End Property

        Public Property ChainCode() As String
            Get
                Return Me.chainCodeField
            End Get
            Set
                Me.chainCodeField = value
            End Set
        End Property

        Public Property AmadeusDynamic() As Boolean
            Get
                Return Me.amadeusDynamicField
            End Get
            Set
                Me.amadeusDynamicField = value
            End Set
        End Property

        Public Property HotelName() As String
            Get
                Return Me.hotelNameField
            End Get
            Set
                Me.hotelNameField = value
            End Set
        End Property

        Public Property DirectAcces() As Boolean
            Get
                Return Me.directAccesField
            End Get
            Set
                Me.directAccesField = value
            End Set
        End Property

        Public Property HotelArea() As String
            Get
                Return Me.hotelAreaField
            End Get
            Set
                Me.hotelAreaField = value
            End Set
        End Property

        Public Property HotelTransport() As String
            Get
                Return Me.hotelTransportField
            End Get
            Set
                Me.hotelTransportField = value
            End Set
        End Property

        Public Property Currency() As String
            Get
                Return Me.currencyField
            End Get
            Set
                Me.currencyField = value
            End Set
        End Property

        Public Property PriceFrom() As Double
            Get
                Return Me.priceFromField
            End Get
            Set
                Me.priceFromField = value
            End Set
        End Property

        Public Property PriceTo() As Double
            Get
                Return Me.priceToField
            End Get
            Set
                Me.priceToField = value
            End Set
        End Property

        Public Property LocalPriceFrom() As Double
            Get
                Return Me.localPriceFromField
            End Get
            Set
                Me.localPriceFromField = value
            End Set
        End Property

        Public Property LocalPriceTo() As Double
            Get
                Return Me.localPriceToField
            End Get
            Set
                Me.localPriceToField = value
            End Set
        End Property

        Public Property HotelAdr() As String
            Get
                Return Me.hotelAdrField
            End Get
            Set
                Me.hotelAdrField = value
            End Set
        End Property

        Public Property HotelTel() As String
            Get
                Return Me.hotelTelField
            End Get
            Set
                Me.hotelTelField = value
            End Set
        End Property

        Public Property HotelWeb() As String
            Get
                Return Me.hotelWebField
            End Get
            Set
                Me.hotelWebField = value
            End Set
        End Property

        Public Property HotelEmail() As String
            Get
                Return Me.hotelEmailField
            End Get
            Set
                Me.hotelEmailField = value
            End Set
        End Property

        Public Property HotelFax() As String
            Get
                Return Me.hotelFaxField
            End Get
            Set
                Me.hotelFaxField = value
            End Set
        End Property

        Public Property HotelDecription() As String
            Get
                Return Me.hotelDecriptionField
            End Get
            Set
                Me.hotelDecriptionField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Result type read by HotelAvCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.832"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://api.hotelbooking.example/")>  _
    Public Class HotelHeader

        ''' <summary>
        ''' NoOfHotels reads 0 when missing, so a missing count and a count of 0 look the same.
        ''' </summary>
        Private noOfHotelsField As Integer

        ''' <summary>
        ''' May be Nothing even when NoOfHotels is above 0, because the two are deserialized
        ''' independently.
        ''' </summary>
        Private hotelsField() As HotelInfo

        Public Property NoOfHotels() As Integer
            Get
                Return Me.noOfHotelsField
            End Get
            Set
                Me.noOfHotelsField = value
            End Set
        End Property

        ''' <summary>
        ''' The Hotels wrapper holds HotelInfo items. An empty wrapper gives a zero-length array.
        ''' </summary>
        Public Property Hotels() As HotelInfo()
            Get
                Return Me.hotelsField
            End Get
            Set
                Me.hotelsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these members. DesignerCategory("code")
    ''' opens the file in the code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CheckSessionStatusCompletedEventHandler(ByVal sender As Object, ByVal e As CheckSessionStatusCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments that carry a SessionHeader. Error, Cancelled and UserState come from
    ''' the base class, and Result adds the typed value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CheckSessionStatusCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Only element 0 is ever read. Any further entries are ignored.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly builds these arguments. A handler that wants no
        ''' exception reads Error and Cancelled before touching Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base constructor stores the exception, the cancelled flag and the user state.
            ' These back Error, Cancelled and UserState and drive RaiseExceptionIfNecessary.
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference, not copied. Later changes to it by whoever built
            ' these arguments show through Result.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Result repeats the check on every read, so after a failure each read throws again. A
        ''' handler can read it once and keep the value.
        ''' </summary>
        Public ReadOnly Property Result() As SessionHeader
            Get
                ' RaiseExceptionIfNecessary throws a TargetInvocationException wrapping Error when
                ' the call failed, and an InvalidOperationException when it was cancelled. It must
                ' run before results is read, so a failed or cancelled call surfaces as that
                ' exception instead of as whatever results holds.
                Me.RaiseExceptionIfNecessary
                ' Index 0 holds the call's return value. CType returns Nothing for a null entry
                ' and throws InvalidCastException if the entry is not a SessionHeader.
                Return CType(Me.results(0),SessionHeader)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers with this signature receive the sender as Object and a
    ''' CurrencyRateCompletedEventArgs whose Result is a Double.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CurrencyRateCompletedEventHandler(ByVal sender As Object, ByVal e As CurrencyRateCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments whose Result is a value type. A missing return value therefore reads as
    ''' 0 here, where the other argument types give Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CurrencyRateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Set once by the constructor. Result expects the call's return value at index 0.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' The results array and the status flags are fixed at construction, and no member here
        ''' changes them afterward.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference. If the array is Nothing, a later Result read fails with a
            ' NullReferenceException once the error check passes.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns 0 rather than throwing when the service's result is missing.
        ''' </summary>
        Public ReadOnly Property Result() As Double
            Get
                ' The check runs before the conversion, so a cancelled call throws
                ' InvalidOperationException here instead of returning 0.
                Me.RaiseExceptionIfNecessary
                ' Under Option Strict Off, CType of Nothing to Double gives 0, so an empty first
                ' result reads as a rate of 0 rather than failing. A boxed value of another type
                ' throws InvalidCastException.
                Return CType(Me.results(0),Double)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers with this signature receive HotelAvCompletedEventArgs, whose Result is a
    ''' HotelHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub HotelAvCompletedEventHandler(ByVal sender As Object, ByVal e As HotelAvCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments that carry a HotelHeader, read through Result after the error check.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HotelAvCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' UserState returns the object supplied when the call was started, so one handler serving
        ''' several calls can tell their completions apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' A zero-length array here makes Result throw IndexOutOfRangeException once the error
            ' check passes.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As HotelHeader
            Get
                ' Throws on failure or cancellation, before the cast below.
                Me.RaiseExceptionIfNecessary
                ' A Nothing first entry comes back as Nothing, so a handler checks for that before
                ' reading NoOfHotels or Hotels.
                Return CType(Me.results(0),HotelHeader)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers with this signature receive HotelDisplayPriceCompletedEventArgs, whose Result is a
    ''' HotelPriceHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub HotelDisplayPriceCompletedEventHandler(ByVal sender As Object, ByVal e As HotelDisplayPriceCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments that carry a HotelPriceHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HotelDisplayPriceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Delegates can be combined, so several handlers may receive this same arguments
            ' object and share what it holds.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As HotelPriceHeader
            Get
                ' Throws on failure or cancellation, before the cast below.
                Me.RaiseExceptionIfNecessary
                ' The cast returns the stored header itself, not a copy, so changes one handler
                ' makes to it are seen by any other handler reading the same arguments.
                Return CType(Me.results(0),HotelPriceHeader)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers with this signature receive CurrencyCalculatorCompletedEventArgs, whose Result is a
    ''' CurHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub CurrencyCalculatorCompletedEventHandler(ByVal sender As Object, ByVal e As CurrencyCalculatorCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments that carry a CurHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class CurrencyCalculatorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference like the other argument types, so the caller that built the array
            ' still shares it.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As CurHeader
            Get
                ' Throws on failure or cancellation, before the cast below.
                Me.RaiseExceptionIfNecessary
                ' A CurHeader with both amounts at 0 may hold real zeros or may have had both
                ' elements missing, because Doubles default to 0.
                Return CType(Me.results(0),CurHeader)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers with this signature receive HotelDetailsCompletedEventArgs, whose Result is a
    ''' HotelDetailsHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub HotelDetailsCompletedEventHandler(ByVal sender As Object, ByVal e As HotelDetailsCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments that carry a HotelDetailsHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class HotelDetailsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Result later reads index 0 of this array, so the return value must sit there.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As HotelDetailsHeader
            Get
                ' Throws on failure or cancellation, before the cast below.
                Me.RaiseExceptionIfNecessary
                ' A Nothing entry returns Nothing, and an entry of another reference type throws
                ' InvalidCastException.
                Return CType(Me.results(0),HotelDetailsHeader)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers with this signature receive BookHotelCompletedEventArgs, whose Result is a
    ''' HotelPNRHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub BookHotelCompletedEventHandler(ByVal sender As Object, ByVal e As BookHotelCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments that carry a HotelPNRHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class BookHotelCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Shared with whoever built the arguments, with no copy taken.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As HotelPNRHeader
            Get
                ' Throws on failure or cancellation, before the cast below.
                Me.RaiseExceptionIfNecessary
                ' A non-null result can still carry ErrorCode. Success of the call and success of
                ' the booking are separate checks.
                Return CType(Me.results(0),HotelPNRHeader)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers with this signature receive ReadHotelPnrCompletedEventArgs, whose Result is a
    ''' HotelReadPNRHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub ReadHotelPnrCompletedEventHandler(ByVal sender As Object, ByVal e As ReadHotelPnrCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments that carry a HotelReadPNRHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class ReadHotelPnrCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference. Result reads index 0 after the error check.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As HotelReadPNRHeader
            Get
                ' Throws on failure or cancellation, before the cast below.
                Me.RaiseExceptionIfNecessary
                ' The returned header's Names and Hotels can each be Nothing, so both need
                ' checking before their Length is used.
                Return CType(Me.results(0),HotelReadPNRHeader)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Handlers with this signature receive SavePicturesCompletedEventArgs, whose Result is a
    ''' SaveImagesHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42")>  _
    Public Delegate Sub SavePicturesCompletedEventHandler(ByVal sender As Object, ByVal e As SavePicturesCompletedEventArgs)

    ''' <summary>
    ''' Completion arguments that carry a SaveImagesHeader.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "2.0.50727.42"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class SavePicturesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored by reference. Result reads index 0 after the error check.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveImagesHeader
            Get
                ' Throws on failure or cancellation, before the cast below.
                Me.RaiseExceptionIfNecessary
                ' Saved and NoOFImagesSaved in the result still need checking after the call
                ' itself succeeds.
                Return CType(Me.results(0),SaveImagesHeader)
            End Get
        End Property
    End Class
End Namespace
