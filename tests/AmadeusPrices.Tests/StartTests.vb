' The start and MainModule's helpers.
<Collection("App")>
Public Class StartTests
    <Fact> Sub StartOpensMainWindowHoldingFares()
        Ui.Run(Sub()
                   Dim m = Ui.Start()
                   Try
                       Assert.True(m.IsMdiContainer)
                       ' Assert.Single fails when there is no Fares child or more than one, and
                       ' the one child must be maximized.
                       Assert.Equal(FormWindowState.Maximized, Assert.Single(m.MdiChildren.OfType(Of Fares)).WindowState)
                   Finally
                       m.Close()
                   End Try
               End Sub)
    End Sub

    <Fact> Sub AirlineNameFromCarriers()
        Ui.Sql("INSERT INTO Carriers (IATACode, CarrierName) VALUES (?, ?)", "Z9", "Test Air")
        Try
            Assert.Equal("Test Air", getAirlineFromCode("Z9"))
            ' Z8 has no Carriers row and is expected to give an empty string rather than an error.
            Assert.Equal("", getAirlineFromCode("Z8"))
        Finally
            Ui.Sql("DELETE FROM Carriers WHERE IATACode = ?", "Z9")
        End Try
    End Sub

    <Fact> Sub AirDateBothWays()
        Assert.Equal("05MAR", airDate("5 March 2027", 1))
        ' With mode 0, a day already past is expected to move a year on, while a future day stays
        ' as it is.
        Assert.Equal(Today.AddDays(-2).AddYears(1), CDate(airDate(Today.AddDays(-2).ToShortDateString, 0)))
        Assert.Equal(Today.AddDays(2), CDate(airDate(Today.AddDays(2).ToShortDateString, 0)))
    End Sub

    <Fact> Sub FoCardIdForDkkOnly()
        Assert.Equal("000012300000457", GetFoCardId("45", 123, "DKK"))
        ' Only DKK gives a card id. Any other currency is expected to give "0".
        Assert.Equal("0", GetFoCardId("45", 123, "EUR"))
    End Sub
End Class
