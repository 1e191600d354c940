' Hotel search and a hotel's prices (stubs/FareServices/data/hotels.csv).
<Collection("App")>
Public Class HotelTests
    ' A three-night stay searched with Button14 on the Hotels tab.
    Function Search(city As String, Optional location As String = "ALL", Optional type As String = "DBL") As Fares
        ' Tab index 1 is the Hotels tab.
        Dim f = Ui.Fares(1)
        f.HCity.Text = city : f.ComboBox2.Text = location : f.ComboBoxHotelType.Text = type
        ' Arrival 30 days ahead and departure 33 days ahead make three nights, which the listed
        ' prices are expected to cover.
        f.TextBoxHarr.Text = Today.AddDays(30).ToShortDateString
        f.TextBoxHdep.Text = Today.AddDays(33).ToShortDateString
        f.Button14.PerformClick()
        Return f
    End Function

    Function Rows(f As Fares) As String()
        ' Joins each row's name, code and price with | so whole rows can be compared as strings.
        Return f.DataGridViewHotel.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join("|", r.Cells(0).Value, r.Cells(1).Value, r.Cells(2).Value)).ToArray()
    End Function

    <Fact> Sub SearchListsTheCitysHotelsWithTheStaysPrice()
        Ui.Run(Sub()
                   Assert.Equal({"RADISSON BLU ROYAL|RDCPH001|4950", "HILTON AIRPORT|HICPHAPT|4500", "BEST WESTERN NORD|BWCPH104|2850"}, Rows(Search("CPH")))
                   ' Location CENTER with room type SGL narrows the list to one hotel, priced
                   ' lower than its DBL stay of 4950.
                   Assert.Equal({"RADISSON BLU ROYAL|RDCPH001|4350"}, Rows(Search("CPH", "CENTER", "SGL")))
               End Sub)
    End Sub

    <Fact> Sub EmptyCityOrDateStops()
        Ui.Run(Sub()
                   Dim f = Search("CPH")
                   ' Each empty field stops the search with its own message, and the three CPH
                   ' rows from the first search stay in the grid.
                   f.HCity.Text = ""
                   f.Button14.PerformClick()
                   f.HCity.Text = "CPH" : f.TextBoxHdep.Text = ""
                   f.Button14.PerformClick()
                   Assert.Equal({"Please enter a City!", "Please enter a Departure Date!"}, Ui.Messages)
                   Assert.Equal(3, f.DataGridViewHotel.Rows.Count)
               End Sub)
    End Sub

    <Fact> Sub MistypedDateFindsNoHotelsAndNoPrices()
        Ui.Run(Sub()
                   Dim f = Search("FRA")
                   ' This arrival text is expected to be refused. The service's message that
                   ' follows the row click ends with only the departure date as ddMMM.
                   f.TextBoxHarr.Text = "31/01/27"
                   f.Button14.PerformClick()
                   Ui.ClickCell(f.DataGridViewHotel, 0, 0)
                   Assert.Equal({"Date error!", "Sorry, no hotels available!", "Date error!", "INVALID DATE  " & Today.AddDays(33).ToString("ddMMM", Globalization.CultureInfo.InvariantCulture).ToUpper}, Ui.Messages)
               End Sub)
    End Sub

    <Fact> Sub RowClickShowsTheHotelsPrices()
        Ui.Run(Sub()
                   ' Column 0 of row 2 is expected to show one message with IBIS SUED's price for
                   ' each room type.
                   Ui.ClickCell(Search("FRA").DataGridViewHotel, 0, 2)
                   Assert.Equal({"IBIS SUED" & vbCrLf & "SGL: 237 EUR" & vbCrLf & "DBL: 267 EUR" & vbCrLf & "TBL: 327 EUR"}, Ui.Messages)
               End Sub)
    End Sub
End Class
