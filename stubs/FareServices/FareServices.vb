' Stand-in for the remote web services AmadeusPrices calls: the fare and ticket service fronting
' the reservation system (/inet/AirTax.asmx), the hotel service (/inet/TelmeLioHotel.asmx) and the
' Amadeus3150 service (/inet/amadeus3150.asmx). A SOAP 1.1 server on http://127.0.0.1:8765/ that
' computes each answer from the request and the CSV files in data/ (or the folder given as argument).
Option Compare Text
Imports <xmlns:s="http://schemas.xmlsoap.org/soap/envelope/">
Imports <xmlns:f="http://api.fareservice.example/">
Imports <xmlns:t="http://api.telmelio.com/">
Imports <xmlns:h="http://api.hotelbooking.example/">
Imports <xmlns:r="http://RalveDex.com/amadeus3150/">

Module FareServices
    Dim DataDir As String
    Dim Issued As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Dim Inv As CultureInfo = CultureInfo.InvariantCulture
    Dim Req As XElement

    Sub Main(args As String())
        DataDir = If(args.Length > 0, args(0), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data"))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:8765/")
        listener.Start()
        Console.WriteLine("FareServices listening on http://127.0.0.1:8765/inet/")
        Do
            Dim ctx = listener.GetContext()
            Try
                Req = XDocument.Load(ctx.Request.InputStream)...<s:Body>.Elements().First()
                Dim result As XElement
                Select Case Req.Name.LocalName
                    Case "FareDisplay" : result = FareDisplay()
                    Case "NoteDisplay" : result = NoteDisplay()
                    Case "TaxCalculation" : result = TaxCalculation()
                    Case "AmadeusTQT" : result = AmadeusTQT()
                    Case "IssueTQT" : result = IssueTQT()
                    Case "HotelAv" : result = HotelAv()
                    Case "HotelDisplayPrice" : result = HotelDisplayPrice()
                    Case "CurrencyCalculator" : result = CurrencyCalculator()
                    Case "TimaTic" : result = TimaTic()
                    Case Else : Throw New NotSupportedException("Unknown operation " & Req.Name.LocalName)
                End Select
                Reply(ctx, 200, New XElement(result.Name.Namespace + (Req.Name.LocalName & "Response"), result))
            Catch ex As Exception
                Reply(ctx, 500, <s:Fault><faultcode>s:Server</faultcode><faultstring><%= ex.Message %></faultstring></s:Fault>)
            End Try
        Loop
    End Sub

    Sub Reply(ctx As HttpListenerContext, status As Integer, body As XElement)
        Dim bytes = Text.Encoding.UTF8.GetBytes(<s:Envelope><s:Body><%= body %></s:Body></s:Envelope>.ToString(SaveOptions.DisableFormatting))
        ctx.Response.StatusCode = status
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.OutputStream.Write(bytes, 0, bytes.Length)
        ctx.Response.Close()
    End Sub

    ' A request parameter by its local name; Nothing when not sent.
    Function P(name As String) As String
        Return Req.Elements().FirstOrDefault(Function(e) e.Name.LocalName = name)?.Value
    End Function

    ' Rows of data/<name>.csv, each a dictionary by the column names of the first line.
    Function Csv(name As String) As List(Of Dictionary(Of String, String))
        Dim lines = File.ReadAllLines(Path.Combine(DataDir, name & ".csv")).Where(Function(l) l.Trim() <> "").ToArray()
        Dim head = lines(0).Split(","c), rows As New List(Of Dictionary(Of String, String))
        For Each l In lines.Skip(1)
            Dim v = l.Split({","c}, head.Length), row As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For i = 0 To head.Length - 1
                row(head(i)) = If(i < v.Length, v(i).Trim(), "")
            Next
            rows.Add(row)
        Next
        Return rows
    End Function

    ' DKK for one unit of the currency (rates.csv); 0 for a currency not held.
    Function Rate(cur As String) As Double
        Return Val(Csv("rates").FirstOrDefault(Function(x) x("Currency") = cur)?("DKK"))
    End Function

    Function Conv(amount As Double, fromCur As String, toCur As String) As Double
        Return Math.Round(amount * Rate(fromCur) / Rate(toCur), 2)
    End Function

    ' A ddMMM date as the next such day on or after the given day (today by default); Nothing
    ' for a date that does not read.
    Function AirDay(s As String, Optional from As Date = Nothing) As Date
        If from = Nothing Then from = Today
        Dim d As Date
        For y = from.Year To from.Year + 4
            If Date.TryParseExact(s & y, "ddMMMyyyy", Inv, DateTimeStyles.None, d) AndAlso d >= from Then Return d
        Next
        Return Nothing
    End Function

    Function Iso(d As Date) As String
        Return d.ToString("yyyy-MM-dd", Inv)
    End Function

    Function FareDisplay() As XElement
        Dim fromC = P("FromCity"), toC = P("ToCity"), out = AirDay(P("OutDate")), ret = If(P("ReturnDate") = "", out, AirDay(P("ReturnDate"), out))
        If out = Nothing OrElse ret = Nothing Then Return NoFares("INVALID DATE " & P("OutDate") & " " & P("ReturnDate"))
        Dim back = If(P("ReturnDate") = "", "", Iso(ret))
        Dim fares = Csv("fares").Where(Function(r) r("From") = fromC AndAlso r("To") = toC AndAlso Date.Parse(r("ValidFrom"), Inv) <= out AndAlso out <= Date.Parse(r("ValidTo"), Inv)).ToList()
        For Each m In P("Modifiers").Split("/"c)
            If m = "KC" Then fares = fares.Where(Function(r) r("Cabin") = "C").ToList()
            If m = "IO" Then fares = fares.Where(Function(r) Val(r("OW")) > 0).ToList()
            If m Like "A??" Then fares = fares.Where(Function(r) r("Airline") = m.Substring(1)).ToList()
        Next
        If fares.Count = 0 Then Return NoFares("NO FARES FOUND FOR " & fromC & "-" & toC)
        Dim cur = If(P("Currency") = "", fares(0)("Curr"), P("Currency"))
        If Rate(cur) = 0 Then Return NoFares("UNKNOWN CURRENCY " & cur)
        Dim ava = P("CheckAva") = "true", pax = Val(P("NoPax"))
        Return <f:FareDisplayResult>
                   <f:NoOfFares><%= fares.Count %></f:NoOfFares>
                   <f:ErrorCode>OK</f:ErrorCode>
                   <f:Curr><%= cur %></f:Curr>
                   <f:FareD><%= fares.Select(Function(r, i) _
                       <f:FareDetails>
                           <f:fareNo><%= i + 1 %></f:fareNo>
                           <f:FareName><%= r("FareName") %></f:FareName>
                           <f:OWfare><%= Conv(Val(r("OW")), r("Curr"), cur) %></f:OWfare>
                           <f:RTfare><%= Conv(Val(r("RT")), r("Curr"), cur) %></f:RTfare>
                           <f:BookingCode><%= r("BookingCode") %></f:BookingCode>
                           <f:FareMin><%= r("Min") %></f:FareMin>
                           <f:FareMax><%= r("Max") %></f:FareMax>
                           <f:Airline><%= r("Airline") %></f:Airline>
                           <f:FromDate><%= r("ValidFrom") %></f:FromDate>
                           <f:ToDate><%= r("ValidTo") %></f:ToDate>
                           <%= If(ava, {
                               <f:allScreen><%= r("Airline") & " " & r("BookingCode") & r("Seats") & " " & fromC & toC & " " & P("OutDate") &
                                   If(back = "", "", " / " & r("Airline") & " " & r("BookingCode") & r("Seats") & " " & toC & fromC & " " & P("ReturnDate")) %></f:allScreen>,
                               <f:FlightOut><%= Iso(out) %></f:FlightOut>,
                               If(back = "", Nothing, <f:FlightReturn><%= back %></f:FlightReturn>)}, Nothing) %>
                           <f:IsOK><%= Not ava OrElse Val(r("Seats")) >= pax %></f:IsOK>
                           <f:VC><%= r("Airline") %></f:VC>
                       </f:FareDetails>) %></f:FareD>
               </f:FareDisplayResult>
    End Function

    Function NoFares(err As String) As XElement
        Return <f:FareDisplayResult><f:NoOfFares>0</f:NoOfFares><f:ErrorCode><%= err %></f:ErrorCode></f:FareDisplayResult>
    End Function

    Function NoteDisplay() As XElement
        Dim fare = Csv("fares").FirstOrDefault(Function(r) r("From") = P("FromCity") AndAlso r("To") = P("ToCity") AndAlso r("Airline") = P("Airline") AndAlso r("FareName") = P("FareBasis"))
        If fare Is Nothing Then Return <f:NoteDisplayResult><f:ErrorCode><%= "NO RULES FOUND FOR " & P("FareBasis") %></f:ErrorCode></f:NoteDisplayResult>
        Return <f:NoteDisplayResult>
                   <f:Route><%= fare("From") & "-" & fare("To") & If(Val(fare("RT")) > 0, ";" & fare("To") & "-" & fare("From"), "") %></f:Route>
                   <f:ErrorCode>OK</f:ErrorCode>
                   <f:FareNote><%= fare("Airline") & " " & fare("FareName") & " " & fare("BookingCode") %></f:FareNote>
                   <f:MX_MAX><%= fare("Max") %></f:MX_MAX>
                   <f:MN_MIN><%= fare("Min") %></f:MN_MIN>
                   <f:SE_SEASONS><%= "VALID " & fare("ValidFrom") & " - " & fare("ValidTo") %></f:SE_SEASONS>
                   <%= From n In Csv("notes") Where n("FareName") = fare("FareName") Group By Section = n("Section") Into g = Group
                       Select New XElement(GetXmlNamespace(f) + Section, String.Join(";;;", g.Select(Function(x) x("Text")))) %>
               </f:NoteDisplayResult>
    End Function

    Function TaxCalculation() As XElement
        Dim legs = (P("RouteOut") & P("RouteReturn")).Replace(" ", "").Split("/"c)
        Dim ports = legs.Select(Function(x) Right(x, 3)).ToList(), taxes = Csv("taxes")
        Dim dep = ports.Take(ports.Count - 1).Select(Function(a) New With {a, .Tax = Val(taxes.FirstOrDefault(Function(x) x("Airport") = a)?("Tax"))}).ToList()
        Return <f:TaxCalculationResult>
                   <f:Route><%= String.Join("-", ports) %></f:Route>
                   <f:TotalTax><%= dep.Sum(Function(x) x.Tax) %></f:TotalTax>
                   <f:TotalFuel><%= Val(Csv("fuel").FirstOrDefault(Function(x) x("Airline") = P("Airline"))?("Fuel")) * dep.Count %></f:TotalFuel>
                   <f:FareQuite><%= legs(0) & String.Concat(legs.Skip(1).Select(Function(x) " " & Mid(x, 2, Len(x) - 4) & " " & Right(x, 3))) %></f:FareQuite>
                   <f:Created><%= Now %></f:Created>
                   <f:SplitTax><%= String.Join(" + ", dep.Select(Function(x) x.a & " " & x.Tax)) %></f:SplitTax>
               </f:TaxCalculationResult>
    End Function

    Function AmadeusTQT() As XElement
        Dim pnr = P("PnrNo"), tqts = Csv("pnrs").Where(Function(r) r("PNR") = pnr).ToList()
        If tqts.Count = 0 Then Return <f:AmadeusTQTResult><t:PNR><%= pnr %></t:PNR><t:ErrorCode>PNR NOT FOUND</t:ErrorCode></f:AmadeusTQTResult>
        Return <f:AmadeusTQTResult>
                   <t:PNR><%= tqts(0)("PNR") %></t:PNR>
                   <t:ErrorCode>OK</t:ErrorCode>
                   <t:OfficeID><%= P("OfficeID") %></t:OfficeID>
                   <t:NoPax><%= tqts.Sum(Function(r) Val(r("NoPax"))) %></t:NoPax>
                   <t:NoOfTqt><%= tqts.Count %></t:NoOfTqt>
                   <t:TotalFareInclTax><%= tqts.Sum(Function(r) (Val(r("FarePerPax")) + Val(r("Extra"))) * Val(r("NoPax"))) %></t:TotalFareInclTax>
                   <t:TqT><%= From r In tqts Select
                       <t:TqTHead>
                           <f:TqTnr><%= r("Tqt") %></f:TqTnr>
                           <f:NoPax><%= r("NoPax") %></f:NoPax>
                           <f:Paxname><%= r("Paxname") %></f:Paxname>
                           <f:Issued><%= Issued.Contains(r("PNR") & "/" & r("Tqt")) %></f:Issued>
                           <f:Cur><%= r("Cur") %></f:Cur>
                           <f:SegmentNo><%= r("SegmentNo") %></f:SegmentNo>
                           <f:totalFarePerPax><%= Val(r("FarePerPax")) + Val(r("Extra")) %></f:totalFarePerPax>
                           <f:FarePerPax><%= r("FarePerPax") %></f:FarePerPax>
                           <f:TotalExtra><%= r("Extra") %></f:TotalExtra>
                           <f:VC><%= r("VC") %></f:VC>
                       </t:TqTHead> %></t:TqT>
               </f:AmadeusTQTResult>
    End Function

    Function IssueTQT() As XElement
        Dim pnr = P("PnrNo"), tqt = P("TqtNo"), rows = Csv("pnrs").Where(Function(r) r("PNR") = pnr).ToList()
        Dim row = rows.FirstOrDefault(Function(r) r("Tqt") = tqt)
        Dim err = If(rows.Count = 0, "PNR NOT FOUND", If(row Is Nothing, "TQT " & tqt & " NOT FOUND IN PNR " & pnr,
                  If(Issued.Contains(pnr & "/" & tqt), "TQT ALREADY ISSUED",
                  If(P("Eticket") = "true" AndAlso row("Eticket") = "N", "NO E-TICKET POSSIBLE FOR THIS TQT", "OK"))))
        If err = "OK" Then Issued.Add(pnr & "/" & tqt)
        Return <f:IssueTQTResult>
                   <f:PNRNo><%= pnr %></f:PNRNo>
                   <f:ErrorCode><%= err %></f:ErrorCode>
                   <f:TotalPrice><%= If(row Is Nothing, 0, (Val(row("FarePerPax")) + Val(row("Extra"))) * Val(row("NoPax"))) %></f:TotalPrice>
               </f:IssueTQTResult>
    End Function

    ' Nights from DateIn to DateOut, at least one; 0 when a date does not read.
    Function Nights() As Integer
        Dim dIn = AirDay(P("DateIn")), dOut = AirDay(P("DateOut"), dIn)
        Return If(dIn = Nothing OrElse dOut = Nothing, 0, Math.Max(1, (dOut - dIn).Days))
    End Function

    Function HotelAv() As XElement
        Dim n = Nights(), room = If(P("RoomSGL") = "true", "PriceSGL", "PriceDBL"), loc = P("Location")
        Dim hotels = Csv("hotels").Where(Function(r) n > 0 AndAlso r("City") = P("City") AndAlso (loc = "ALL" OrElse loc = "" OrElse r("Area") = loc)).ToList()
        Return <t:HotelAvResult>
                   <h:NoOfHotels><%= hotels.Count %></h:NoOfHotels>
                   <h:Hotels><%= hotels.Select(Function(r, i) _
                       <h:HotelInfo>
                           <h:HotelNo><%= i + 1 %></h:HotelNo>
                           <h:HotelCode><%= r("HotelCode") %></h:HotelCode>
                           <h:ChainCode><%= r("ChainCode") %></h:ChainCode>
                           <h:HotelName><%= r("HotelName") %></h:HotelName>
                           <h:HotelArea><%= r("Area") %></h:HotelArea>
                           <h:Currency><%= r("Currency") %></h:Currency>
                           <h:PriceFrom><%= Val(r(room)) * n %></h:PriceFrom>
                           <h:LocalPriceFrom><%= Conv(Val(r(room)) * n, r("Currency"), "DKK") %></h:LocalPriceFrom>
                       </h:HotelInfo>) %></h:Hotels>
               </t:HotelAvResult>
    End Function

    Function HotelDisplayPrice() As XElement
        Dim n = Nights(), hotel = Csv("hotels").FirstOrDefault(Function(r) r("ChainCode") = P("ChainCode") AndAlso r("HotelCode") = P("HotelCode"))
        Dim err = If(n = 0, "INVALID DATE " & P("DateIn") & " " & P("DateOut"), If(hotel Is Nothing, "HOTEL NOT FOUND " & P("ChainCode") & P("HotelCode"), ""))
        If err <> "" Then Return <t:HotelDisplayPriceResult><h:NoOfPrices>0</h:NoOfPrices><h:ErrorCode><%= err %></h:ErrorCode></t:HotelDisplayPriceResult>
        Dim cur = If(Rate(P("HotelCurrency")) = 0, hotel("Currency"), P("HotelCurrency"))
        Dim rooms = {"SGL", "DBL", "TBL"}.Where(Function(x) Val(hotel("Price" & x)) > 0).ToList()
        Return <t:HotelDisplayPriceResult>
                   <h:HotelName><%= hotel("HotelName") %></h:HotelName>
                   <h:HotelCode><%= hotel("ChainCode") & hotel("HotelCode") %></h:HotelCode>
                   <h:Currency><%= cur %></h:Currency>
                   <h:Roomtype><%= If(P("RoomSGL") = "true", "SGL", "DBL") %></h:Roomtype>
                   <h:NoOfPrices><%= rooms.Count %></h:NoOfPrices>
                   <h:ErrorCode>OK</h:ErrorCode>
                   <h:HotelPriceDetail><%= rooms.Select(Function(x, i) _
                       <h:HotelPriceD>
                           <h:PriceNo><%= i + 1 %></h:PriceNo>
                           <h:PricePrRoom><%= Conv(Val(hotel("Price" & x)) * n, hotel("Currency"), cur) %></h:PricePrRoom>
                           <h:PricePrRoomLocal><%= Conv(Val(hotel("Price" & x)) * n, hotel("Currency"), "DKK") %></h:PricePrRoomLocal>
                           <h:RoomType><%= x %></h:RoomType>
                           <h:PriceType><%= n & " NIGHTS" %></h:PriceType>
                           <h:PriceBody><%= n & " X " & hotel("Price" & x) & " " & hotel("Currency") %></h:PriceBody>
                       </h:HotelPriceD>) %></h:HotelPriceDetail>
               </t:HotelDisplayPriceResult>
    End Function

    Function CurrencyCalculator() As XElement
        Dim cur = P("InputCurrency"), amount = Val(P("Amount")), dkk = Rate(cur)
        Return <t:CurrencyCalculatorResult>
                   <h:LCurrency>DKK</h:LCurrency>
                   <h:FCurrency><%= cur %></h:FCurrency>
                   <h:LAmount><%= Math.Round(amount * dkk, 2) %></h:LAmount>
                   <h:Famount><%= amount %></h:Famount>
                   <h:ErrorMsg><%= If(dkk = 0, "UNKNOWN CURRENCY " & cur, "") %></h:ErrorMsg>
               </t:CurrencyCalculatorResult>
    End Function

    ' Visa rules whose nationality, residence, destination and transit match ("*" matches any).
    Function TimaTic() As XElement
        Dim cols = {"Nationality", "Residence", "Destination", "Transit"}
        Dim asked = {P("Nationality"), P("AlienResidents"), P("Destination"), P("Transit")}
        Dim lines = Csv("visa").Where(Function(r) Enumerable.Range(0, 4).All(Function(i) r(cols(i)) = "*" OrElse r(cols(i)) = asked(i))).Select(Function(r) r("Text")).ToList()
        If lines.Count = 0 Then lines.Add("NO INFORMATION HELD FOR NATIONALITY " & asked(0) & " TO " & asked(2))
        Return <r:TimaTicResult><%= From l In lines Select <r:string><%= l %></r:string> %></r:TimaTicResult>
    End Function
End Module
