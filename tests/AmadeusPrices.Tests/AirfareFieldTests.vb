' The Airfares tab's field handlers, names from Cities and Carriers, calendars and the
' Amadeus FXC button.
<Collection("App")>
Public Class AirfareFieldTests
    <Fact> Sub KeysAreUpperCasedAndEnterSearches()
        Ui.Run(Sub()
                   Dim f = FareTests.Search()
                   f.DataGridViewFare.Rows.Clear()
                   ' The FromCity key handler is expected to upper-case letters and pass digits
                   ' unchanged. The result is read back from KeyPressEventArgs.KeyChar.
                   Assert.Equal("C"c, Ui.Press(f.FromCity, "c"c))
                   Assert.Equal("9"c, Ui.Press(f.TextBoxDepDate, "9"c))
                   ' Enter (character 13) in the airline box is expected to run the search,
                   ' refilling the emptied grid with the eight CPH-FRA fares.
                   Ui.Press(f.AirLineTxt, ChrW(13))
                   Assert.Equal(8, f.DataGridViewFare.Rows.Count)
               End Sub)
    End Sub

    <Fact> Sub F9InTheMainWindowSearches()
        Ui.Run(Sub()
                   Dim f = FareTests.Search()
                   f.DataGridViewFare.Rows.Clear()
                   f.Activate()
                   ' OnKeyDown is protected, so it is called by reflection on the MDI parent. F9
                   ' there is expected to search in the active Fares child, which is why f is
                   ' activated first.
                   GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.MdiParent, {New KeyEventArgs(Keys.F9)})
                   Assert.Equal(8, f.DataGridViewFare.Rows.Count)
               End Sub)
    End Sub

    <Fact> Sub CityAndAirlineNamesFollowTheCodes()
        ' Rows with codes ZZC and Z7 give the lookups known names. The Finally block removes them
        ' again.
        Ui.Sql("INSERT INTO Cities (CityCode, CityName) VALUES (?, ?)", "ZZC", "Test City")
        Ui.Sql("INSERT INTO Carriers (IATACode, CarrierName) VALUES (?, ?)", "Z7", "Seven Air")
        Try
            Ui.Run(Sub()
                       Dim f = Ui.Fares()
                       f.FromCity.Text = "ZZC" : f.ToCity.Text = "ZZC" : f.AirLineTxt.Text = "Z7"
                       Assert.Equal({"Test City", "Test City", "Seven Air"}, {f.FromCityName.Text, f.ToCityName.Text, f.AirlineName.Text})
                       ' ZZ is too short, and ZZX and * have no rows. Each name box is expected to
                       ' be cleared rather than keep the earlier name.
                       f.FromCity.Text = "ZZ" : f.ToCity.Text = "ZZX" : f.AirLineTxt.Text = "*"
                       Assert.Equal({"", "", ""}, {f.FromCityName.Text, f.ToCityName.Text, f.AirlineName.Text})
                       ' ZZC is renamed after its name was shown. Setting the code again, clearing
                       ' the name and pressing Button1 expects the name to be read from Cities
                       ' afresh.
                       Ui.Sql("UPDATE Cities SET CityName = ? WHERE CityCode = ?", "Renamed", "ZZC")
                       f.FromCity.Text = "ZZC"
                       f.FromCityName.Text = ""
                       f.Button1.PerformClick()
                       Assert.Equal("Renamed", f.FromCityName.Text)
                   End Sub)
        Finally
            Ui.Sql("DELETE FROM Cities WHERE CityCode = ?", "ZZC")
            Ui.Sql("DELETE FROM Carriers WHERE IATACode = ?", "Z7")
        End Try
    End Sub

    <Fact> Sub CalendarButtonShowsThenWritesTheDate()
        Ui.Run(Sub()
                   Dim f = Ui.Fares(), d = Today.AddDays(40)
                   ' The calendar is hidden first, so the first Button4 click must show it and the
                   ' second must write the chosen date in short-date form and hide it.
                   f.MonthCalendarDep.Visible = False
                   f.Button4.PerformClick()
                   Assert.True(f.MonthCalendarDep.Visible)
                   f.MonthCalendarDep.SetDate(d)
                   f.Button4.PerformClick()
                   Assert.Equal(d.ToShortDateString, f.TextBoxDepDate.Text)
                   Assert.False(f.MonthCalendarDep.Visible)
                   ' Typed key by key, the box holds years such as 202 on the way.
                   Dim typed = d.AddDays(3).ToShortDateString
                   ' Each prefix is set in turn, so the handler sees every partial text. An
                   ' exception from any of them fails the test, and only the full text has to move
                   ' MonthCalendarReturn.
                   For i = 1 To typed.Length
                       f.TextBoxReturnDate.Text = typed.Substring(0, i)
                   Next
                   Assert.Equal(d.AddDays(3), f.MonthCalendarReturn.SelectionStart)
               End Sub)
    End Sub

    <Fact> Sub FxcConvertsTheSelectedFare()
        Ui.Run(Sub()
                   Dim f = FareTests.Search()
                   ' Row 1 is made current and given the amount 100 in EUR, which FXC is expected
                   ' to report as DKK 746.
                   f.DataGridViewFare.CurrentCell = f.DataGridViewFare.Rows(1).Cells(1)
                   f.DataGridViewFare.Rows(1).Cells(4).Value = 100
                   f.DataGridViewFare.Rows(1).Cells(7).Value = "EUR"
                   f.ButtonValue.PerformClick()
                   ' An unknown currency code and then an empty grid give the next two messages.
                   ' The timer in Ui collects all three from the message boxes in order.
                   f.DataGridViewFare.Rows(1).Cells(7).Value = "XXX"
                   f.ButtonValue.PerformClick()
                   f.DataGridViewFare.Rows.Clear()
                   f.ButtonValue.PerformClick()
                   Assert.Equal({"EUR 100 = DKK 746", "UNKNOWN CURRENCY XXX", "Please select a fare first!"}, Ui.Messages)
               End Sub)
    End Sub
End Class
