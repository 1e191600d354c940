' Visa rules (stubs/FareServices/data/visa.csv) and the map box. Mono's WebBrowser has no
' engine here, so where Show navigates to is not seen.
<Collection("App")>
Public Class VisaMapTests
    ''' <summary>
    ''' Fills fare form 4 with nationality, destination and optional transit, with residence left
    ''' blank, then clicks Save and returns the info box text. The box is cleared first so the
    ''' result holds only what this click wrote.
    ''' </summary>
    Function Visa(natio As String, desti As String, Optional transi As String = "") As String
        Dim f = Ui.Fares(4)
        f.Natio.Text = natio : f.Resi.Text = "" : f.Desti.Text = desti : f.Transi.Text = transi
        f.TextBoxInfo.Text = ""
        f.ButtonSave.PerformClick()
        Return f.TextBoxInfo.Text
    End Function

    <Fact> Sub VisaShowsTheRulesOfTheTrip()
        Ui.Run(Sub()
                   Assert.Equal("SCHENGEN VISA REQUIRED", Visa("IN", "DE"))
                   ' A transit country adds its rule as a second line, joined by CR LF.
                   Assert.Equal("SCHENGEN VISA REQUIRED" & vbCrLf & "DIRECT AIRSIDE TRANSIT VISA REQUIRED FOR TRANSIT IN GB", Visa("IN", "DE", "GB"))
                   Assert.Equal("NO INFORMATION HELD FOR NATIONALITY SE TO JP", Visa("SE", "JP"))
                   ' These two calls each leave one field empty; their results are not checked
                   ' here, and the messages they raise are checked in order below.
                   Visa("", "US")
                   Visa("DK", "")
                   Assert.Equal({"Please enter a Nationality!", "Please enter a Destination!"}, Ui.Messages)
               End Sub)
    End Sub

    <Fact> Sub MapDefaultAndShow()
        Ui.Run(Sub()
                   Dim f = Ui.Fares(7)
                   f.FromCity.Text = "LON" : f.ToCity.Text = "PAR"
                   ' With MapCityString empty, Button13 fills the map box from FromCity and ToCity
                   ' joined by a semicolon; once set, the string is copied as it stands.
                   MapCityString = ""
                   f.Button13.PerformClick()
                   Assert.Equal("LON;PAR", f.TextBoxCityMap.Text)
                   MapCityString = "CPH;FRA;CPH"
                   f.Button13.PerformClick()
                   Assert.Equal("CPH;FRA;CPH", f.TextBoxCityMap.Text)
                   ' An empty map box must leave Button17 disabled.
                   f.TextBoxCityMap.Text = ""
                   Assert.False(f.Button17.Enabled)
               End Sub)
    End Sub
End Class
