Imports System.Globalization

' Fare search, rules, booking entries and the tax calculator, against the FareServices
' stand-in (stubs/FareServices/data/fares.csv: CPH-FRA holds eight fares valid until 2099).
<Collection("App")>
Public Class FareTests
    ''' <summary>
    ''' Shared so that Search, which other classes call too, always uses the same dates: departure
    ''' 30 days ahead and return 7 days after that.
    ''' </summary>
    Shared ReadOnly Dep As Date = Today.AddDays(30), Ret As Date = Today.AddDays(37)
    ''' <summary>
    ''' The fare basis codes of the eight CPH-FRA fares in the order the grid lists them. Column 6
    ''' is compared with this list.
    ''' </summary>
    ReadOnly AllFares As String() = {"YOWLH", "TPX3M", "KYOUTH", "CFLEXLH", "VSAVER", "BFLEX", "CPLUS", "SOWOS"}

    ' A round trip CPH-FRA for two, searched with Button6 by a registered office.
    Shared Function Search(Optional ow As Boolean = False, Optional business As Boolean = False, Optional airline As String = "", Optional office As String = "TEST") As Fares
        Dim f = Ui.Fares()
        ' AMOfficeID is the shared office id that the search checks. An empty id is refused with
        ' the licence message.
        AMOfficeID = office
        f.FromCity.Text = "CPH" : f.ToCity.Text = "FRA" : f.AirLineTxt.Text = airline
        f.TextBoxDepDate.Text = Dep.ToShortDateString : f.TextBoxReturnDate.Text = Ret.ToShortDateString
        f.CheckBoxOW.Checked = ow : f.CheckBoxBussines.Checked = business
        ' The other filter boxes are cleared so that ticks left by an earlier test do not narrow
        ' the result.
        f.CheckBoxAv.Checked = False : f.CheckBoxWeek.Checked = False : f.CheckBoxPublich.Checked = False
        f.TextBoxNoOfPax.Value = 2
        f.Button6.PerformClick()
        Return f
    End Function

    ''' <summary>
    ''' Gives the values of one column across all rows, so a whole column can be compared in one
    ''' assertion.
    ''' </summary>
    Function Column(f As Fares, col As Integer) As Object()
        Return f.DataGridViewFare.Rows.Cast(Of DataGridViewRow).Select(Function(r) r.Cells(col).Value).ToArray()
    End Function

    Sub WithTaxRow(route As String, body As Action)
        ' A Tax row for CPH-FRA on LH, dated now: amount 300 of type RT, fuel 150 and the given
        ' route. LH fares are then expected to show a tax of 300 + 150 = 450.
        Ui.Sql("INSERT INTO Tax (Fromm, Too, Air, Dato, Amount, Type, Route, Fuel) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", "CPH", "FRA", "LH", Now, 300, "RT", route, 150)
        Try
            body()
        Finally
            ' Deleted even when the body fails, so later searches find no tax for LH on this pair.
            Ui.Sql("DELETE FROM Tax WHERE Fromm = ? AND Too = ? AND Air = ?", "CPH", "FRA", "LH")
        End Try
    End Sub

    <Fact> Sub SearchListsTheStandInsFaresWithTax()
        Ui.Run(Sub() WithTaxRow("", Sub()
                                        Dim f = Search()
                                        Assert.Equal(AllFares, Column(f, 6))
                                        Dim r = f.DataGridViewFare.Rows(1).Cells
                                        ' Row 1 is an LH fare with a fare of 1450 and a tax of
                                        ' 450, taken from the row that WithTaxRow added.
                                        Assert.Equal({"LH", "CPH", "FRA", 1450.0, 450.0}, {r(1).Value, r(2).Value, r(3).Value, r(4).Value, r(5).Value})
                                        ' The total covers both passengers: (1450 + 450) × 2 =
                                        ' 3800.
                                        Assert.Equal({"DKK", "2020-01-01", "2099-12-31", 3800.0}, {r(7).Value, r(11).Value, r(12).Value, r(13).Value})
                                        ' Row 4 is VSAVER, an SK fare with no Tax row, so its tax
                                        ' cell stays Nothing.
                                        Assert.Null(f.DataGridViewFare.Rows(4).Cells(5).Value)
                                    End Sub))
    End Sub

    <Fact> Sub SearchWithoutOfficeStopsAndKeepsTheGrid()
        Ui.Run(Sub()
                   Search()
                   ' The first search filled the grid. This one has no office and a different
                   ' airline, and it must give only the licence message and leave all eight fares
                   ' in place.
                   Dim f = Search(airline:="SK", office:="")
                   Assert.Equal({"Please register your License for this software first!"}, Ui.Messages)
                   Assert.Equal(AllFares, Column(f, 6))
               End Sub)
    End Sub

    <Fact> Sub EmptyFromCityStops()
        Ui.Run(Sub()
                   Dim f = Ui.Fares()
                   f.FromCity.Text = ""
                   AMOfficeID = "TEST"
                   f.Button6.PerformClick()
                   Assert.Equal({"Please enter a Departure City!"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact> Sub UnknownCityPairShowsTheServicesErrorAndKeepsTheGrid()
        Ui.Run(Sub()
                   Dim f = Search()
                   f.ToCity.Text = "XXX"
                   f.Button6.PerformClick()
                   Assert.Equal({"NO FARES FOUND FOR CPH-XXX"}, Ui.Messages)
                   Assert.Equal(AllFares, Column(f, 6))
               End Sub)
    End Sub

    <Fact> Sub MistypedDateShowsTheServicesError()
        Ui.Run(Sub()
                   Dim f = Search()
                   ' An unreadable departure with an empty return gives the form's Date error and
                   ' then the service's message, whose date part is empty here.
                   f.TextBoxDepDate.Text = "xx" : f.TextBoxReturnDate.Text = ""
                   f.Button6.PerformClick()
                   Assert.Equal({"Date error!", "INVALID DATE  "}, Ui.Messages)
                   Assert.Equal(AllFares, Column(f, 6))
                   Ui.Messages.Clear()
                   f.TextBoxReturnDate.Text = Ret.ToShortDateString
                   f.Button6.PerformClick()
                   ' Once the return date is valid, the message ends with that date as airDate(…,
                   ' 1) renders it.
                   Assert.Equal({"Date error!", "INVALID DATE  " & airDate(Ret.ToShortDateString, 1)}, Ui.Messages)
               End Sub)
    End Sub

    <Fact> Sub AirlineColumnNarrowsTheListToThatAirline()
        Ui.Run(Sub()
                   Dim f = Search()
                   ' A click on row 6 (CPLUS, an SK fare) is expected to narrow the list to SK.
                   ' DoEvents lets posted work finish before the grid is read.
                   Ui.ClickCell(f.DataGridViewFare, 0, 6)
                   Application.DoEvents()
                   Assert.Equal({"VSAVER", "BFLEX", "CPLUS"}, Column(f, 6))
               End Sub)
    End Sub

    <Fact> Sub ModifiersReachTheStandIn()
        Ui.Run(Sub()
                   ' Each Search call resets every modifier, so each line tests one modifier on
                   ' its own.
                   Assert.Equal({"YOWLH", "CFLEXLH", "BFLEX", "CPLUS", "SOWOS"}, Column(Search(ow:=True), 6))
                   ' Reads column 4 of the grid that the one-way search just filled, without
                   ' searching again.
                   Assert.Equal({1850.0, 4200.0, 1650.0, 3900.0, 990.0}, Column(Ui.Fares(), 4))
                   Assert.Equal({"CFLEXLH", "CPLUS"}, Column(Search(business:=True), 6))
                   Assert.Equal({"VSAVER", "BFLEX", "CPLUS"}, Column(Search(airline:="SK"), 6))
               End Sub)
    End Sub

    <Fact> Sub RulesShowTheNotesOfTheClickedFare()
        ' The LH carrier row lets the Rules dialog show the airline name LUFTHANSA.
        Ui.Sql("INSERT INTO Carriers (IATACode, CarrierName) VALUES (?, ?)", "LH", "Lufthansa")
        Try
            Ui.Run(Sub()
                       Dim seen As Rules = Nothing
                       ' The Ui timer runs this handler while Rules is shown modally, and the
                       ' handler presses Exit itself, so ClickCell returns once the dialog is
                       ' gone.
                       Ui.OnDialog = Sub(d)
                                         seen = d
                                         Assert.Equal("LUFTHANSA ECONOMY SAVER RETURN FARE", seen.TextBoxNote.Text)
                                         Assert.Equal("CHANGES DKK 375 PER DIRECTION" & vbCrLf & "NON-REFUNDABLE", seen.TextBoxPen.Text)
                                         Assert.Equal("AIRLINE :LUFTHANSA", seen.LabelAir.Text)
                                         seen.ButtonExit.PerformClick()
                                     End Sub
                       Dim f = Search()
                       ' Column 14 of row 1 opens the rules of the TPX3M fare.
                       Ui.ClickCell(f.DataGridViewFare, 14, 1)
                       Assert.NotNull(seen)
                       ' Exit leaves the windows under the dialog usable.
                       Assert.True(f.MdiParent.Enabled And f.Button6.CanSelect)
                   End Sub)
        Finally
            Ui.Sql("DELETE FROM Carriers WHERE IATACode = ?", "LH")
        End Try
    End Sub

    <Fact> Sub BookingEntryOnTheClipboardForEachCrs()
        ' Each date is the day plus the English month abbreviation in upper case, as in 05MAR.
        ' InvariantCulture keeps the English month names whatever the machine's culture.
        Dim d = Dep.ToString("ddMMM", CultureInfo.InvariantCulture).ToUpper, r = Ret.ToString("ddMMM", CultureInfo.InvariantCulture).ToUpper
        Ui.Run(Sub()
                   Dim f = Search(), crs = CType(f.MdiParent, MDIParent1).ToolStripComboBoxCRS
                   For Each c In {"AMADEUS", "SABRE", "WORLDSPAN"}
                       crs.SelectedItem = c
                       Ui.ClickCell(f.DataGridViewFare, 15, 1)
                       ' Amadeus and Worldspan are expected to share the AN form and Sabre to use
                       ' the 1S form. Each entry ends with the return date.
                       Assert.Equal(If(c = "SABRE", "1S" & d & "CPHFRA-2T/ALH/B*", "AN" & d & "CPHFRA/CT/ALH/B2*") & r, Clipboard.GetText())
                   Next
                   ' The CRS choice is reset on the shared main window so that later tests start
                   ' from the first item.
                   crs.SelectedIndex = 0
               End Sub)
    End Sub

    ' The route shown by the TaxCalc that open() shows.
    Function TaxCalcRoute(open As Action) As String
        ' If no modal TaxCalc appears, route stays Nothing and the caller's assertion fails on
        ' that.
        Dim route As String = Nothing
        Ui.OnDialog = Sub(d) route = DirectCast(d, TaxCalc).TextBoxTax.Text
        open()
        Return route
    End Function

    <Fact> Sub TaxCalcTakesTheRouteOfTheTaxRow()
        ' tmpTax is a shared From;To;Air;Type key that TaxCalc reads when it opens. Here it names
        ' the row that WithTaxRow adds, so that row's stored route is expected to be shown.
        tmpTax = "CPH;FRA;LH;RT"
        Ui.Run(Sub() WithTaxRow("CPH/ALHMUC/ALHFRA-/ALHCPH", Sub() Assert.Equal("CPH/ALHMUC/ALHFRA-/ALHCPH", TaxCalcRoute(Sub() Call New TaxCalc().ShowDialog()))))
    End Sub

    <Fact> Sub TaxCalcBuildsTheRouteAndCalculates()
        ' There is no Tax row for this key, so TaxCalc is expected to build the route itself: out
        ' to FRA and back to CPH on LH.
        tmpTax = "CPH;FRA;LH;RT"
        Ui.Run(Sub()
                   Dim t As TaxCalc = Nothing
                   Ui.OnDialog = Sub(d)
                                     t = d
                                     Assert.Equal("CPH/ALHFRA-/ALHCPH", t.TextBoxTax.Text)
                                     t.Button1.PerformClick()
                                     ' Button1 is expected to calculate tax 405 = CPH 95 + FRA
                                     ' 310, fuel 300, and a total of 405 + 300 = 705.
                                     Assert.Equal({"405", "300", "705", "CPH 95 + FRA 310"}, {t.LabelTax.Text, t.LabelFuel.Text, t.LabelTotal.Text, t.LabelCalc.Text})
                                 End Sub
                   Call New TaxCalc().ShowDialog()
                   Assert.NotNull(t)
               End Sub)
    End Sub

    <Fact> Sub TaxColumnOpensTaxCalcForTheFare()
        ' tmpTax is emptied first, so the final assertion shows that clicking the tax cell (column
        ' 5, row 1) set it to the clicked fare's key.
        tmpTax = ""
        Ui.Run(Sub() WithTaxRow("CPH/ALHMUC/ALHFRA-/ALHCPH", Sub()
                                                                 Assert.Equal("CPH/ALHMUC/ALHFRA-/ALHCPH", TaxCalcRoute(Sub() Ui.ClickCell(Search().DataGridViewFare, 5, 1)))
                                                                 Assert.Equal("CPH;FRA;LH;RT", tmpTax)
                                                             End Sub))
    End Sub
End Class
