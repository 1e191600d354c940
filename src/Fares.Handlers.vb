' Searches fares and fills the fare grid, and around that search it also handles hotel
' availability, reading and issuing TQTs, a visa lookup, the invoice balance and a city map.
' getPrice checks the search boxes, builds a query string from the check boxes and calls
' Amad.FareDisplay; it then fills DataGridViewFare row by row from the shared FareStr, adding
' taxes from the Tax table when asked. A click on the fare grid first copies the row into shared
' fields such as PFrCityCode, PAirline and tmpTax, then re-runs getPrice for that airline, opens
' TaxCalc or Rules, or copies a booking command. Progress goes to the TsB bar and TsT text of the
' MDIParent1 parent, so the form must be its MDI child before any search. Each database step opens
' a new connection in the shared DbaseConn and Rs and closes both before it returns.
Partial Public Class Fares
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validation failures and a failed FareDisplay leave the previous rows in the grid; the grid
    ''' is cleared only after FareDisplay answers "OK".
    ''' </summary>
    Public Sub getPrice()

        ' The form is repainted now because the search call below blocks the UI thread until it
        ' returns.
        Me.Refresh()


        ' TmpAir is emptied here and is set again from column 1 by the next click on the fare
        ' grid.
        TmpAir = ""

        Dim GreyRow As Boolean
        Dim i As Integer

        Dim MainForm As MDIParent1

        Dim Offices As String
        Dim Curr As String
        Dim tax As Double
        Dim StrQ As String
        Dim TripType As String
        Dim TaxQ As String
        Dim TaxCmd As ADODB.Command

        ' No search runs until AMOfficeID holds a value; the user is sent to the tab at index 6
        ' instead.
        If AMOfficeID = "" Then
            TabControl1.SelectTab(6)
            MsgBox("Please register your License for this software first!")

            Exit Sub

        End If

        ' An empty departure box, or the single letter "D", becomes today's date in the short date
        ' format.
        If TextBoxDepDate.Text = "" Or TextBoxDepDate.Text = "D" Then

            TextBoxDepDate.Text = Format(Now, "short date")

        End If

        If FromCity.Text = "" Then

            MsgBox("Please enter a Departure City!")
            FromCity.Focus()
            Exit Sub
        End If

        If ToCity.Text = "" Then
            MsgBox("Please enter an Arrival City!")
            ToCity.Focus()

            Exit Sub
        End If


        If TextBoxDepDate.Text = "" Then
            MsgBox("Please enter a Departure Date!")
            TextBoxDepDate.Focus()


            Exit Sub
        End If


        ' A return date is optional, but when one is given it must parse and must not come before
        ' the departure. For example, departure 10 May and return 8 May stops here, while equal
        ' dates pass, since only a later departure is rejected.
        If Len(TextBoxReturnDate.Text) > 0 Then
            If IsDate(TextBoxReturnDate.Text) Then

                If IsDate(TextBoxDepDate.Text) AndAlso CDate(TextBoxDepDate.Text) > CDate(TextBoxReturnDate.Text) Then
                    MsgBox("Return Date must be after Departure Date!")
                    TextBoxDepDate.Focus()
                    Exit Sub
                End If
            Else
                MsgBox("Please enter a correct Return Date!")

                TextBoxReturnDate.Focus()
                Exit Sub

            End If
        End If

        ' A typed return date is rewritten in the short date format before the date shift and
        ' airDate read it below.
        If IsDate(TextBoxReturnDate.Text) Then

            TextBoxReturnDate.Text = Format(CDate(TextBoxReturnDate.Text), "short date")
        End If

        Me.Cursor = Cursors.WaitCursor

        ' The parent is cast to MDIParent1; if the form has no MDI parent, MainForm is Nothing and
        ' the next line fails. The bar then steps through 10, 20, 50, 60 and 70, and back to 0 at
        ' every exit after this point.
        MainForm = Me.MdiParent

        MainForm.TsB.Value = 10

        ' "DEFAULT" in the currency box sends an empty currency to FareDisplay; any other entry is
        ' passed as it stands.
        If MainForm.ToolStripComboBoxCUR.Text = "DEFAULT" Then
            Curr = ""
        Else
            Curr = MainForm.ToolStripComboBoxCUR.Text

        End If
        MainForm.TsT.Text = "Please Wait!"
        Me.Text = "Fares from " & FromCity.Text & " to " & ToCity.Text & " | Departure " & TextBoxDepDate.Text
        ' The map box gets "FROM;TO" passed through CityToAirPort, and Button17_Click loads that
        ' map, so the map follows every search.
        Me.TextBoxCityMap.Text = CityToAirPort(FromCity.Text & ";" & ToCity.Text)
        Button17_Click(Me, EventArgs.Empty)
        If CheckBoxOW.Checked Then
            Me.Text = Me.Text & " | OW fare"

        End If
        If CheckBoxBussines.Checked Then
            Me.Text = Me.Text & " | Bussines fare"

        End If
        If CheckBoxPublich.Checked Then
            Me.Text = Me.Text & " | Only Publish fare"

        End If

        ' Only the two office names tested here are passed on; any other entry in the office box
        ' sends an empty Offices.
        If MainForm.ToolStripComboBoxOffice.Text = "OBSAVIO" Then

            Offices = "OBSAVIO"
        ElseIf MainForm.ToolStripComboBoxOffice.Text = "DANE" Then

            Offices = "DANE"

        Else

            Offices = ""
        End If

        MainForm.TsB.Value = 20

        ' A worked example of StrQ: with no airline (empty or "*"), StrQ is "S" when
        ' only-published is checked and "R,UP" otherwise; with airline "SK" it is "ASK/R,UP".
        ' Business then appends "/KC" and one-way appends "/IO", so no airline plus business and
        ' one-way gives "R,UP/KC/IO".
        If AirLineTxt.Text = "" Or AirLineTxt.Text = "*" Then
            If CheckBoxPublich.Checked Then

                StrQ = "S"
            Else
                StrQ = "R,UP"

            End If
        Else

            StrQ = "A" & AirLineTxt.Text & "/R,UP"

        End If
        If CheckBoxBussines.Checked Then
            If Len(StrQ) > 0 Then
                StrQ = StrQ & "/KC"

            Else
                StrQ = StrQ & "KC"

            End If
        End If
        If CheckBoxOW.Checked Then
            If Len(StrQ) > 0 Then
                StrQ = StrQ & "/IO"

            Else
                StrQ = StrQ & "IO"

            End If
        End If

        MainForm.TsB.Value = 50
        ' A return search with no usable return date (fewer than five characters) unticks
        ' availability, so FareDisplay gets False for it.
        If CheckBoxOW.Checked = False Then
            If Len(TextBoxReturnDate.Text) < 5 Then
                CheckBoxAv.Checked = False
            End If

        End If

        ' With the week box checked, the date moves back NumDayBefore days, but only if the moved
        ' date is still later than this moment yesterday. Example: departure in 10 days with 3
        ' days before gives a date 7 days ahead, while departure tomorrow with 3 would fall in the
        ' past, so the typed date is kept.
        Dim ddOUT As String = TextBoxDepDate.Text

        If CheckBoxWeek.Checked Then

            If (IsDate(TextBoxDepDate.Text)) Then
                If CDate(TextBoxDepDate.Text).AddDays(-NumDayBefore.Value) > Now.AddDays(-1) Then
                    ddOUT = CDate(TextBoxDepDate.Text).AddDays(-NumDayBefore.Value)

                End If
            End If
        End If

        ' The return date is shifted by the same rule on its own, so one date can move while the
        ' other stays.
        Dim ddIN As String = TextBoxReturnDate.Text
        If CheckBoxWeek.Checked Then

            If (IsDate(TextBoxReturnDate.Text)) Then
                If CDate(TextBoxReturnDate.Text).AddDays(-NumDayBefore.Value) > Now.AddDays(-1) Then
                    ddIN = CDate(TextBoxReturnDate.Text).AddDays(-NumDayBefore.Value)
                End If
            End If
        End If

        ' The answer is kept in the shared FareStr, which the loop below reads for every row; the
        ' week flag is passed along with the already shifted dates.
        FareStr = Amad.FareDisplay("", "", FromCity.Text, ToCity.Text, _
                                airDate(ddOUT, 1), airDate(ddIN, 1), StrQ, _
        Offices, CheckBoxAv.Checked, TextBoxNoOfPax.Text, ComboBoxNoAva.Text, CheckBoxWeek.Checked, Curr)

        ' Any ErrorCode other than "OK" is itself shown as the message.
        If FareStr.ErrorCode <> "OK" Then

            MsgBox(FareStr.ErrorCode)
            MainForm.TsB.Value = 0
            Me.Cursor = Cursors.Default


            Exit Sub
        End If

        DataGridViewFare.Rows.Clear()

        MainForm.TsB.Value = 60

        ' The RowCount setter throws for a negative count, or for zero when the grid keeps a row
        ' for new entries; either case is reported as no fares, and the grid stays cleared.
        Try
            DataGridViewFare.RowCount = FareStr.NoOfFares

        Catch ex As Exception
            MsgBox("Sorry, no fares available!")
            Me.Cursor = Cursors.Default
            MainForm.TsB.Value = 0
            MainForm.TsT.Text = "OK"

            Exit Sub
        End Try
        ' GreyRow alternates the base colour: row 0 is near-white (250,250,250), row 1 white, row
        ' 2 near-white again. The fare-name tests below can override it.
        GreyRow = True
        tax = 0.0
        MainForm.TsB.Value = 70
        For i = 0 To FareStr.NoOfFares - 1

            If GreyRow = True Then
                DataGridViewFare.Rows(i).DefaultCellStyle.BackColor = Color.FromArgb(250, 250, 250)
                GreyRow = False

            Else
                DataGridViewFare.Rows(i).DefaultCellStyle.BackColor = Color.White

                GreyRow = True

            End If

            ' Availability details go only to rows whose index passes the ComboBoxNoAva test.
            ' Traced with "3": at i = 3 the test is 3 > 2, which is true, and at i = 4 it is 3 >
            ' 3, which is false, so rows 0 to 3 get the screen in column 17 and as the tooltip of
            ' column 15.
            If FareStr.FareD(i).IsOK Then
                If CheckBoxAv.Checked Then
                    If ComboBoxNoAva.Text > i - 1 Then
                        DataGridViewFare.Rows(i).Cells(16).Style.BackColor = Color.Green
                        DataGridViewFare.Rows(i).Cells(17).Value = FareStr.FareD(i).allScreen
                        DataGridViewFare.Rows(i).Cells(15).ToolTipText = FareStr.FareD(i).allScreen
                        ' A flight date that differs from the date typed in the box is written
                        ' into column 11 in red on light green; the FromDate fill further down
                        ' only writes into an empty cell, so this date stays.
                        If FareStr.FareD(i).FlightOut <> Nothing Then
                            If IsDate(TextBoxDepDate.Text) AndAlso CDate(FareStr.FareD(i).FlightOut) <> CDate(TextBoxDepDate.Text) Then
                                DataGridViewFare.Rows(i).Cells(11).Value = FareStr.FareD(i).FlightOut

                                DataGridViewFare.Rows(i).Cells(11).Style.BackColor = Color.LightGreen
                                DataGridViewFare.Rows(i).Cells(11).Style.ForeColor = Color.Red
                            End If
                        End If

                        If FareStr.FareD(i).FlightReturn <> Nothing Then
                            If IsDate(TextBoxReturnDate.Text) AndAlso CDate(FareStr.FareD(i).FlightReturn) <> CDate(TextBoxReturnDate.Text) Then
                                DataGridViewFare.Rows(i).Cells(12).Value = FareStr.FareD(i).FlightReturn
                                DataGridViewFare.Rows(i).Cells(12).Style.BackColor = Color.LightGreen
                                DataGridViewFare.Rows(i).Cells(12).Style.ForeColor = Color.Red
                            End If

                        End If

                    End If

                End If

                ' Every IsOK row gets a green column 16, whether or not availability was asked;
                ' rows that are not OK turn red only within the availability range.
                DataGridViewFare.Rows(i).Cells(16).Style.BackColor = Color.Green

            Else
                If CheckBoxAv.Checked Then
                    If ComboBoxNoAva.Text > i - 1 Then
                        DataGridViewFare.Rows(i).Cells(16).Style.BackColor = Color.Red
                        DataGridViewFare.Rows(i).Cells(17).Value = FareStr.FareD(i).allScreen
                        DataGridViewFare.Rows(i).Cells(15).ToolTipText = FareStr.FareD(i).allScreen
                    End If
                End If


            End If


            ' The fare name picks the row colour. A name containing ZZ, YOUTH, YOUNG or SDR turns
            ' green-yellow, and one containing PAK, IT, OP1 or TOP turns grey-blue. Later tests
            ' win, so "ZZIT" ends grey-blue. InStr matches anywhere in the name, so "IT" also
            ' matches inside longer words.
            If InStr(FareStr.FareD(i).FareName, "ZZ") > 0 Or
            InStr(FareStr.FareD(i).FareName, "YOUTH") > 0 Or
            InStr(FareStr.FareD(i).FareName, "YOUNG") > 0 Or
            InStr(FareStr.FareD(i).FareName, "SDR") > 0 Then
                DataGridViewFare.Rows(i).DefaultCellStyle.BackColor = Color.FromArgb(191, 216, 112)

            End If
            If InStr(FareStr.FareD(i).FareName, "PAK") > 0 Or
            InStr(FareStr.FareD(i).FareName, "IT") > 0 Or
            InStr(FareStr.FareD(i).FareName, "OP1") > 0 Then
                DataGridViewFare.Rows(i).DefaultCellStyle.BackColor = Color.FromArgb(207, 223, 224)

            End If


            If InStr(FareStr.FareD(i).FareName, "TOP") > 0 Or
            InStr(FareStr.FareD(i).FareName, "IT") > 0 Or
            InStr(FareStr.FareD(i).FareName, "OP1") > 0 Then
                DataGridViewFare.Rows(i).DefaultCellStyle.BackColor = Color.FromArgb(207, 223, 224)

            End If

            ' Columns 2 and 3 show the From and To typed by the user, not codes returned for each
            ' fare.
            DataGridViewFare.Rows(i).Cells(1).Value = FareStr.FareD(i).Airline
            DataGridViewFare.Rows(i).Cells(2).Value = FromCity.Text
            DataGridViewFare.Rows(i).Cells(3).Value = ToCity.Text
            ' Column 4 takes the one-way or the return fare, as set by the OW box. A zero fare
            ' leaves the cell empty, and the header is renamed only by rows that have a fare.
            If CheckBoxOW.Checked Then
                If FareStr.FareD(i).OWfare <> 0 Then
                    DataGridViewFare.Rows(i).Cells(4).Value = FareStr.FareD(i).OWfare
                    DataGridViewFare.Columns(4).HeaderText = "Fare OW"


                End If

            Else

                If FareStr.FareD(i).RTfare <> 0 Then
                    DataGridViewFare.Rows(i).Cells(4).Value = FareStr.FareD(i).RTfare
                    DataGridViewFare.Columns(4).HeaderText = "Fare RT"
                End If
            End If

            DataGridViewFare.Rows(i).Cells(6).Value = FareStr.FareD(i).FareName
            DataGridViewFare.Rows(i).Cells(7).Value = FareStr.Curr
            DataGridViewFare.Rows(i).Cells(8).Value = FareStr.FareD(i).FareMin
            DataGridViewFare.Rows(i).Cells(9).Value = FareStr.FareD(i).FareMax
            DataGridViewFare.Rows(i).Cells(10).Value = FareStr.FareD(i).BookingCode
            ' Column 11 or 12 keeps a flight date written above; only an empty cell gets the
            ' fare's FromDate or ToDate.
            If Len(DataGridViewFare.Rows(i).Cells(11).Value) = 0 Then DataGridViewFare.Rows(i).Cells(11).Value = FareStr.FareD(i).FromDate
            If Len(DataGridViewFare.Rows(i).Cells(12).Value) = 0 Then DataGridViewFare.Rows(i).Cells(12).Value = FareStr.FareD(i).ToDate

            If CheckBoxOW.Checked Then
                TripType = "OW"
            Else
                TripType = "RT"

            End If


            ' With tax checked, each fare row opens its own connection to dbase2 and looks up Tax
            ' by from, to, airline and OW or RT. All four values go in as parameters rather than
            ' as SQL text.
            If CheckBoxTax.Checked Then
                DbaseConn = New ADODB.Connection

                DbaseConn.Open(dbase2)


                Rs = New ADODB.Recordset

                Rs.CursorLocation = adUseClient

                TaxQ = "SELECT Fromm, Too, Air, Dato, Amount, Type, Route, Fuel FROM Tax WHERE (Fromm = ?) AND (Too = ?) AND (Air = ?) AND (Type = ?)"

                TaxCmd = New ADODB.Command
                TaxCmd.ActiveConnection = DbaseConn
                TaxCmd.CommandText = TaxQ
                TaxCmd.Parameters.Append(TaxCmd.CreateParameter("Fromm", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, FromCity.Text))
                TaxCmd.Parameters.Append(TaxCmd.CreateParameter("Too", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, ToCity.Text))
                TaxCmd.Parameters.Append(TaxCmd.CreateParameter("Air", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, FareStr.FareD(i).Airline))
                TaxCmd.Parameters.Append(TaxCmd.CreateParameter("Type", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, TripType))

                Rs.Open(TaxCmd, , adOpenStatic, adLockOptimistic)

                ' Only the first matching Tax record is read. The tax is Amount plus Fuel when
                ' Fuel holds data, and column 13 is (fare + tax) x passengers. Example: fare 200,
                ' Amount 50, Fuel 30 and 2 passengers give 80 in column 5 and 560 in column 13. A
                ' passenger count that is not numeric makes the multiplication throw.
                If Rs.RecordCount > 0 Then

                    ' The tax is reset for each record, so a record with no Fuel never adds the
                    ' Fuel of an earlier row.
                    tax = 0.0

                    If Rs.Fields("Fuel").ActualSize > 0 Then

                        tax = Rs.Fields("Fuel").Value

                    End If

                    DataGridViewFare.Rows(i).Cells(5).Value = Rs.Fields("Amount").Value + tax
                    If CheckBoxOW.Checked Then
                        If FareStr.FareD(i).OWfare <> 0 Then
                            DataGridViewFare.Rows(i).Cells(13).Value = (FareStr.FareD(i).OWfare + (Rs.Fields("Amount").Value + tax)) * TextBoxNoOfPax.Text
                        End If

                    Else

                        If FareStr.FareD(i).RTfare <> 0 Then
                            DataGridViewFare.Rows(i).Cells(13).Value = (FareStr.FareD(i).RTfare + (Rs.Fields("Amount").Value + tax)) * TextBoxNoOfPax.Text
                        End If
                    End If
                    ' Column 5 turns yellow when the tax date plus 15 days is not later than now.
                    ' For example, a rate dated 20 days ago is marked, and one dated 10 days ago
                    ' is not.
                    If Rs.Fields("dato").ActualSize > 0 Then
                        If CDate(Rs.Fields("dato").Value).AddDays(15) > Now Then

                        Else
                            DataGridViewFare.Rows(i).Cells(5).Style.BackColor = Color.Yellow
                        End If


                    End If

                Else

                End If
                ' Recordset and connection are closed for each row, so nothing stays open between
                ' rows or after the loop.
                Rs.Close()
                Rs = Nothing

                DbaseConn.Close()
                DbaseConn = Nothing

            End If

        Next
        ' The calendar shows the range from the departure day to the return day; rebuilding each
        ' date from year, month and day drops any time part.
        If IsDate(TextBoxDepDate.Text) AndAlso IsDate(TextBoxReturnDate.Text) Then
            Me.Calen.SelectionRange = New SelectionRange(New Date(CDate(TextBoxDepDate.Text).Year, _
                       CDate(TextBoxDepDate.Text).Month, _
                       CDate(TextBoxDepDate.Text).Day), New Date(CDate(TextBoxReturnDate.Text).Year, _
                       CDate(TextBoxReturnDate.Text).Month, _
                       CDate(TextBoxReturnDate.Text).Day))
        End If
        MainForm.TsB.Value = 0
        MainForm.TsT.Text = "OK"

        Me.Cursor = Cursors.Default



    End Sub

    Private Sub DataGridViewFare_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewFare.CellContentClick, DataGridViewHotel.CellContentClick, DataGridViewTicket.CellContentClick, DataGridBalance.CellContentClick

    End Sub

    Private Sub DataGridViewFare_CellContentDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewFare.CellContentDoubleClick

    End Sub


    ''' <summary>
    ''' Clicks work by column: 0 repeats the search for that airline, 5 opens the tax calculator, 14
    ''' opens the rules, and 15 or 16 copy a booking command.
    ''' </summary>
    Private Sub DataGridViewFare_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewFare.CellMouseClick
        Dim msg As String
        Dim MainForm As MDIParent1

        ' On a header click RowIndex is -1 and Rows(-1) throws, so the Try keeps the earlier
        ' TmpAir before the check below exits.
        Try
            TmpAir = DataGridViewFare.Rows(e.RowIndex).Cells(1).Value
        Catch ex As Exception

        End Try


        If e.RowIndex = -1 Then

            Exit Sub
        End If




        ' The shared P-fields are filled on every cell click, before the column decides what
        ' happens. City names, dates and the airline name come from the form's boxes, not from the
        ' row.
        PFrCityCode = DataGridViewFare.Rows(e.RowIndex).Cells(2).Value
        PToCityCode = DataGridViewFare.Rows(e.RowIndex).Cells(3).Value
        PFrCityName = FromCityName.Text
        PToCityName = ToCityName.Text
        PFFareBasic = DataGridViewFare.Rows(e.RowIndex).Cells(6).Value
        PFareClass = DataGridViewFare.Rows(e.RowIndex).Cells(10).Value
        POutDate = TextBoxDepDate.Text

        PReturnDate = TextBoxReturnDate.Text
        PAirline = DataGridViewFare.Rows(e.RowIndex).Cells(1).Value

        PAirlineName = AirlineName.Text
        ' Re-entering getPrice with the row's airline narrows the list to that carrier, once the
        ' grid is done with the click (the list it refills may no longer hold the clicked row).
        If e.ColumnIndex = 0 Then
            AirLineTxt.Text = DataGridViewFare.Rows(e.RowIndex).Cells(1).Value
            BeginInvoke(New MethodInvoker(AddressOf getPrice))
        End If
        ' The tax calculator looks up the same Tax record as getPrice: from;to;airline;OW or RT.
        If e.ColumnIndex = 5 Then
            tmpTax = PFrCityCode & ";" & PToCityCode & ";" & PAirline & ";" & IIf(CheckBoxOW.Checked, "OW", "RT")
            TaxCalc.ShowDialog()
        End If
        If e.ColumnIndex = 14 Then
            MainForm = Me.MdiParent
            ' ConnectTo gets the office box text before Rules opens as a modal dialog; the wait
            ' cursor stays until that dialog closes.
            ConnectTo = MainForm.ToolStripComboBoxOffice.Text
            Me.Cursor = Cursors.WaitCursor

            Rules.ShowDialog()
            FromCity.Focus()

            Me.Cursor = Cursors.Default

        End If
        If e.ColumnIndex = 15 Or e.ColumnIndex = 16 Then
            msg = ""
            ' The clipboard is emptied first, so a command copied earlier does not stay behind.
            Clipboard.Clear()

            MainForm = Me.MdiParent

            If MainForm.ToolStripComboBoxCRS.Text = "AMADEUS" Then
                ' For the first CRS choice, the availability screen that getPrice put in column 17
                ' is copied unchanged. Without one, a command is built: from CPH to LON, class M,
                ' airline SK and 2 passengers give "AN", then airDate of the departure, then
                ' "CPHLON/CM/ASK/B2". With a return date, "*" and that date are added.
                If Len(DataGridViewFare.Rows(e.RowIndex).Cells(17).Value) > 0 Then
                    msg = DataGridViewFare.Rows(e.RowIndex).Cells(17).Value
                Else
                    msg = "AN" & airDate(POutDate, 1) & PFrCityCode & PToCityCode & "/C" & PFareClass & "/A" & PAirline & "/B" & TextBoxNoOfPax.Text
                    If IsDate(TextBoxReturnDate.Text) Then
                        msg = msg & "*" & airDate(TextBoxReturnDate.Text, 1)
                    End If

                End If
            ElseIf MainForm.ToolStripComboBoxCRS.Text = "SABRE" Then
                ' The second CRS choice puts the passenger count ahead of the class and ends with
                ' a bare "/B", e.g. "1S" plus the date plus "CPHLON-2M/ASK/B".
                msg = "1S" & airDate(POutDate, 1) & PFrCityCode & PToCityCode & "-" & TextBoxNoOfPax.Text & PFareClass & "/A" & PAirline & "/B"
                If IsDate(TextBoxReturnDate.Text) Then
                    msg = msg & "*" & airDate(TextBoxReturnDate.Text, 1)
                End If
            ElseIf MainForm.ToolStripComboBoxCRS.Text = "WORLDSPAN" Then
                ' The third CRS choice builds the same text as the first choice does when column
                ' 17 is empty.
                msg = "AN" & airDate(POutDate, 1) & PFrCityCode & PToCityCode & "/C" & PFareClass & "/A" & PAirline & "/B" & TextBoxNoOfPax.Text
                If IsDate(TextBoxReturnDate.Text) Then
                    msg = msg & "*" & airDate(TextBoxReturnDate.Text, 1)
                End If

            End If
            Clipboard.SetText(msg)

        End If


    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' "*" in the airline box makes getPrice search all airlines.
        AirLineTxt.Text = "*"
        getPrice()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TabPage6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage6.Click, TabPage1.Click, TabPage2.Click, TabPage3.Click, TabPage5.Click, TabPage7.Click

    End Sub


    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub


    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    Private Sub TextBoxTktPnr_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        getPrice()
    End Sub

    ''' <summary>
    ''' Keys are upper-cased as in TaxCalc. Enter searches: hotels on the Hotels tab, the map for
    ''' the map box and fares everywhere else.
    ''' </summary>
    Private Sub FromCity_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles FromCity.KeyPress, ToCity.KeyPress, AirLineTxt.KeyPress, TextBoxDepDate.KeyPress, TextBoxReturnDate.KeyPress, HCity.KeyPress, TextBoxHarr.KeyPress, TextBoxHdep.KeyPress, TextBoxCityMap.KeyPress
        ' Upper-casing the key in place changes the character the box receives, so codes are
        ' always typed in capitals.
        e.KeyChar = UCase(e.KeyChar)
        If e.KeyChar = vbCr Then
            ' Marking Enter handled keeps the carriage return out of the box. The map box is
            ' tested first; any other box on tab page 5 runs the hotel search.
            e.Handled = True
            If sender Is TextBoxCityMap Then
                Button17_Click(sender, e)
            ElseIf sender.Parent Is TabPage5 Then
                Button14_Click(sender, e)
            Else
                getPrice()
            End If
        End If
    End Sub

    ''' <summary>
    ''' A full three-letter code shows the city's name beside the box; anything else clears it.
    ''' </summary>
    Private Sub FromCity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FromCity.TextChanged, ToCity.TextChanged, HCity.TextChanged, Button1.Click, Button2.Click
        ' Each button stands for a box: Button1 looks up the From box (the default here) and
        ' Button2 the To box. The lookup runs only at exactly three characters, so "CP" clears the
        ' name and "CPH" fills it.
        Dim CityBox As TextBox = FromCity
        Dim NameBox As TextBox = FromCityName
        If sender Is ToCity Or sender Is Button2 Then
            CityBox = ToCity
            NameBox = ToCityName
        ElseIf sender Is HCity Then
            CityBox = HCity
            NameBox = HcityName
        End If
        If Len(CityBox.Text) = 3 Then
            NameBox.Text = getCityFromCode(CityBox.Text)
        Else
            NameBox.Text = ""
        End If
    End Sub

    Private Sub AirLineTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AirLineTxt.TextChanged, Button3.Click
        ' The airline name is looked up only for a two-letter code; Button3 runs the same lookup
        ' on demand.
        If Len(AirLineTxt.Text) = 2 Then
            AirlineName.Text = getAirlineFromCode(AirLineTxt.Text)
        Else
            AirlineName.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Each date box has its calendar: departure and return on Airfares, arrival and departure on
    ''' Hotels.
    ''' </summary>
    Private Function CalendarOf(ByVal DateBox As TextBox) As MonthCalendar
        If DateBox Is TextBoxDepDate Then Return MonthCalendarDep
        If DateBox Is TextBoxReturnDate Then Return MonthCalendarReturn
        If DateBox Is TextBoxHarr Then Return MonthCalendar2
        ' Every other box gets MonthCalendar1; of the boxes passed here, only TextBoxHdep reaches
        ' this line.
        Return MonthCalendar1
    End Function

    ''' <summary>
    ''' A valid date typed moves the calendar to it, where the calendar holds that date (while a
    ''' year is typed, the date may lie before its MinDate).
    ''' </summary>
    Private Sub TextBoxDepDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxDepDate.TextChanged, TextBoxReturnDate.TextChanged, TextBoxHarr.TextChanged, TextBoxHdep.TextChanged
        Dim Cal As MonthCalendar = CalendarOf(sender)
        If IsDate(sender.Text) AndAlso CDate(sender.Text) >= Cal.MinDate AndAlso CDate(sender.Text) <= Cal.MaxDate Then
            Cal.SetDate(CDate(sender.Text))
        End If
    End Sub

    ''' <summary>
    ''' The first click shows the calendar; the next one writes its selected date into the box and
    ''' hides it again.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click, Button5.Click
        ' Button4 works on the departure box and Button5 on the return box. Writing the date fires
        ' the box's TextChanged, which moves the calendar to that same date.
        Dim DateBox As TextBox = TextBoxDepDate
        If sender Is Button5 Then DateBox = TextBoxReturnDate
        Dim Cal As MonthCalendar = CalendarOf(DateBox)
        If Cal.Visible Then
            DateBox.Text = Format(Cal.SelectionStart, "short date")
            Cal.Visible = False
        Else
            Cal.Visible = True
            Cal.BringToFront()
        End If
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        TextBoxNoOfPax.Focus()
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        ComboBoxNoAva.Focus()
    End Sub

    ''' <summary>
    ''' Converts the selected fare (column 4, in the currency of column 7) to local currency.
    ''' </summary>
    Private Sub ButtonValue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonValue.Click
        Dim CurStr As AmaHotel.CurHeader
        If DataGridViewFare.CurrentRow Is Nothing Then
            MsgBox("Please select a fare first!")
            Exit Sub
        End If
        ' Column 7's currency and column 4's fare are sent as they stand, so a row with an empty
        ' fare is still passed on. A non-empty ErrorMsg is shown in place of the result.
        CurStr = AHotel.CurrencyCalculator(DataGridViewFare.CurrentRow.Cells(7).Value, DataGridViewFare.CurrentRow.Cells(4).Value, True)
        If Len(CurStr.ErrorMsg) > 0 Then
            MsgBox(CurStr.ErrorMsg)
        Else
            MsgBox(CurStr.FCurrency & " " & CurStr.Famount & " = " & CurStr.LCurrency & " " & CurStr.LAmount)
        End If
    End Sub

    ''' <summary>
    ''' Lists the hotels of the city for the stay. Empty fields stop the search as in getPrice, and
    ''' then the previous rows stay.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim HotelStr As AmaHotel.HotelHeader
        Dim i As Integer

        If HCity.Text = "" Then
            MsgBox("Please enter a City!")
            HCity.Focus()
            Exit Sub
        End If
        If TextBoxHarr.Text = "" Then
            MsgBox("Please enter an Arrival Date!")
            TextBoxHarr.Focus()
            Exit Sub
        End If
        If TextBoxHdep.Text = "" Then
            MsgBox("Please enter a Departure Date!")
            TextBoxHdep.Focus()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' The hotel type is sent as a boolean: only "SGL" gives True. Both stay dates go through
        ' airDate, as in getPrice.
        HotelStr = AHotel.HotelAv("", "", HCity.Text, airDate(TextBoxHarr.Text, 1), airDate(TextBoxHdep.Text, 1), ComboBox2.Text, ComboBoxHotelType.Text = "SGL")
        Me.Cursor = Cursors.Default

        ' The hotel grid is cleared only once at least one hotel has come back.
        If HotelStr.Hotels Is Nothing OrElse HotelStr.Hotels.Length = 0 Then
            MsgBox("Sorry, no hotels available!")
            Exit Sub
        End If
        DataGridViewHotel.Rows.Clear()
        ' The code column holds chain code and hotel code together, e.g. "RDCPH001".
        For i = 0 To HotelStr.Hotels.Length - 1
            DataGridViewHotel.Rows.Add(HotelStr.Hotels(i).HotelName, HotelStr.Hotels(i).ChainCode & HotelStr.Hotels(i).HotelCode, HotelStr.Hotels(i).PriceFrom)
        Next
    End Sub

    ''' <summary>
    ''' Shows the clicked hotel's prices for the stay. Chain codes are two letters.
    ''' </summary>
    Private Sub DataGridViewHotel_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewHotel.CellMouseClick
        Dim PriceStr As AmaHotel.HotelPriceHeader
        Dim HotelCode As String
        Dim msg As String
        Dim i As Integer

        If e.RowIndex = -1 Then
            Exit Sub
        End If
        HotelCode = DataGridViewHotel.Rows(e.RowIndex).Cells(1).Value
        ' The code column is split back apart: "RDCPH001" gives chain "RD" and hotel "CPH001".
        PriceStr = AHotel.HotelDisplayPrice("", "", "", airDate(TextBoxHarr.Text, 1), airDate(TextBoxHdep.Text, 1), Mid(HotelCode, 1, 2), Mid(HotelCode, 3), "", ComboBoxHotelType.Text = "SGL")
        If PriceStr.ErrorCode <> "OK" Then
            MsgBox(PriceStr.ErrorCode)
            Exit Sub
        End If
        msg = PriceStr.HotelName
        ' Each room type adds one line, such as "Double: 900" followed by the currency, after the
        ' hotel name.
        For i = 0 To PriceStr.HotelPriceDetail.Length - 1
            msg = msg & nl & PriceStr.HotelPriceDetail(i).RoomType & ": " & PriceStr.HotelPriceDetail(i).PricePrRoom & " " & PriceStr.Currency
        Next
        MsgBox(msg)
    End Sub

    ''' <summary>
    ''' Reads the PNR's TQTs into the ticket grid. Only the TQTs not yet issued go into the TQT
    ''' lists.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim TktStr As Amadeus.TicketHeader
        Dim i As Integer

        ' Only PNRs of 5 or 6 characters are read, as in ReportFrm.
        If Len(TextBoxPNRTKT.Text) > 6 Or Len(TextBoxPNRTKT.Text) < 5 Then
            MsgBox("Please enter a valid PNR!")
            TextBoxPNRTKT.Focus()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' When the issue-office box is checked, the office name is passed in the last argument;
        ' otherwise that argument is empty.
        TktStr = Amad.AmadeusTQT("", "", TextBoxPNRTKT.Text, CheckBoxLowestPrice.Checked, CheckBoxSaveTQT.Checked, IIf(CheckBoxGetFromIssueOffice.Checked, "DANE", ""))
        Me.Cursor = Cursors.Default

        If TktStr.ErrorCode <> "OK" Then
            MsgBox(TktStr.ErrorCode)
            Exit Sub
        End If

        ' The grid and both TQT lists are emptied, and Issue is disabled until a row click enables
        ' it again.
        DataGridViewTicket.Rows.Clear()
        ComboBoxTQTNo.Items.Clear()
        ComboBoxSelectTQT.Items.Clear()
        ButtonIssue.Enabled = False
        ' Amounts come per passenger, so the row total is (fare + extra) x passengers.
        For i = 0 To TktStr.TqT.Length - 1
            With TktStr.TqT(i)
                ' Column 6 is totalFarePerPax times NoPax; for example, 1500 per passenger for 3
                ' passengers gives 4500.
                DataGridViewTicket.Rows.Add(.TqTnr, .NoPax, .Paxname, .Cur, .FarePerPax, .TotalExtra, .totalFarePerPax * .NoPax, .SegmentNo, .VC)
                If .Issued Then
                    DataGridViewTicket.Rows(i).DefaultCellStyle.ForeColor = Color.Gray
                Else
                    ComboBoxTQTNo.Items.Add(.TqTnr)
                    ComboBoxSelectTQT.Items.Add(.TqTnr)
                End If
            End With
        Next
        TextBoxTktTotal.Text = TktStr.TotalFareInclTax
    End Sub

    ''' <summary>
    ''' Marks the clicked TQT. Issue is enabled only for a TQT that is not yet issued.
    ''' </summary>
    Private Sub DataGridViewTicket_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridViewTicket.CellMouseClick
        If e.RowIndex = -1 Then
            Exit Sub
        End If
        ComboBoxTQTNo.Text = DataGridViewTicket.Rows(e.RowIndex).Cells(0).Value
        TextBoxSegments.Text = DataGridViewTicket.Rows(e.RowIndex).Cells(7).Value
        TextBoxVC.Text = DataGridViewTicket.Rows(e.RowIndex).Cells(8).Value
        ' Grey (already issued) rows never reach ComboBoxTQTNo, so clicking them leaves Issue
        ' disabled.
        ButtonIssue.Enabled = ComboBoxTQTNo.Items.Contains(DataGridViewTicket.Rows(e.RowIndex).Cells(0).Value)
    End Sub

    Private Sub ButtonIssue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonIssue.Click
        Dim IssueStr As Amadeus.IssueTicketHeader

        Me.Cursor = Cursors.WaitCursor
        IssueStr = Amad.IssueTQT("", "", TextBoxPNRTKT.Text, ComboBoxTQTNo.Text, CheckBoxEticket.Checked, IIf(CheckBoxGetFromIssueOffice.Checked, "DANE", ""))
        Me.Cursor = Cursors.Default

        If IssueStr.ErrorCode = "OK" Then
            MsgBox("TQT " & ComboBoxTQTNo.Text & " of PNR " & IssueStr.PNRNo & " issued. Total: " & IssueStr.TotalPrice)
        Else
            MsgBox(IssueStr.ErrorCode)
        End If
        ' The PNR is read again after every attempt, whether it worked or not, so an issued TQT
        ' turns grey and leaves both lists.
        Button11_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Nationality and destination are needed; residence and transit may be empty.
    ''' </summary>
    Private Sub ButtonSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSave.Click
        Dim Visa As New Amadeus3150.Amadeus3150

        If Natio.Text = "" Then
            MsgBox("Please enter a Nationality!")
            Natio.Focus()
            Exit Sub
        End If
        If Desti.Text = "" Then
            MsgBox("Please enter a Destination!")
            Desti.Focus()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        ' The lines returned by TimaTic are joined with CRLF into the info box.
        TextBoxInfo.Text = Join(Visa.TimaTic(Natio.Text, Resi.Text, Desti.Text, Transi.Text), vbCrLf)
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Lists the office's invoices with the same selection as the balance report: invoice number
    ''' above 0 or exactly -1.
    ''' </summary>
    Private Sub TabPage4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage4.Click
        Dim InvCmd As New ADODB.Command
        ' The balance is the sum of Total over the listed invoices; totals of 100 and -40 give 60.
        Dim TotBal As Double = 0.0

        DbaseConn = New ADODB.Connection
        DbaseConn.Open(dbaseDane)
        Rs = New ADODB.Recordset
        Rs.CursorLocation = adUseClient
        InvCmd.ActiveConnection = DbaseConn
        ' The office's AMOfficeID is bound as the customer number, and the rows come sorted by
        ' invoice number.
        InvCmd.CommandText = "SELECT InvDate, InvoiceNo, PNRNo, OrderNo, Type, PayDay, Amount, Total, Eticket FROM Invoice WHERE (CustomerNo = ?) AND ((InvoiceNo > 0) OR (InvoiceNo = -1)) ORDER BY InvoiceNo"
        InvCmd.Parameters.Append(InvCmd.CreateParameter("CustomerNo", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, AMOfficeID))
        Rs.Open(InvCmd, , adOpenStatic, adLockReadOnly)

        DataGridBalance.Rows.Clear()
        Do While Not Rs.EOF
            ' The ninth value, Nothing, leaves the Print column empty, so Eticket lands in column
            ' 9.
            DataGridBalance.Rows.Add(Rs.Fields("InvDate").Value, Rs.Fields("InvoiceNo").Value, Rs.Fields("PNRNo").Value, Rs.Fields("OrderNo").Value, Rs.Fields("Type").Value, Rs.Fields("PayDay").Value, Rs.Fields("Amount").Value, Rs.Fields("Total").Value, Nothing, Rs.Fields("Eticket").Value)
            TotBal = TotBal + Rs.Fields("Total").Value
            Rs.MoveNext()
        Loop
        Rs.Close()
        Rs = Nothing
        DbaseConn.Close()
        DbaseConn = Nothing

        AccCust.Text = AMOfficeID
        TextBoxTotBal.Text = TotBal
    End Sub

    ''' <summary>
    ''' The Print column prints the row's invoice and the T column its PNR's e-tickets, in the Print
    ''' window.
    ''' </summary>
    Private Sub DataGridBalance_CellMouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles DataGridBalance.CellMouseClick
        ' Only data rows, and only columns 8 and 9, do anything.
        If e.RowIndex = -1 Or (e.ColumnIndex <> 8 And e.ColumnIndex <> 9) Then
            Exit Sub
        End If
        ' ReportFrm is made a child of the same MDI parent and brought forward before it prints,
        ' so the output shows in that window.
        ReportFrm.MdiParent = Me.MdiParent
        ReportFrm.Show()
        ReportFrm.Activate()
        If e.ColumnIndex = 8 Then
            ' Column 8 passes the invoice number from column 1; column 9 passes the PNR from
            ' column 2.
            ReportFrm.PrintInv(DataGridBalance.Rows(e.RowIndex).Cells(1).Value)
        Else
            ReportFrm.PrintETicket(DataGridBalance.Rows(e.RowIndex).Cells(2).Value)
        End If
    End Sub

    ''' <summary>
    ''' Shows the map of the box's cities; getPrice shows its From and To here too.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The box text goes through CityToAirPort before it is added to the map page's query
        ' string.
        WebB.Navigate("http://www.faremap.example/MapFare.aspx?MapCity=" & CityToAirPort(TextBoxCityMap.Text))
    End Sub

    ''' <summary>
    ''' The default is the tax calculator's last route, or else the search's From;To.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' A non-empty MapCityString takes precedence over From;To.
        If Len(MapCityString) > 0 Then
            TextBoxCityMap.Text = MapCityString
        Else
            TextBoxCityMap.Text = FromCity.Text & ";" & ToCity.Text
        End If
        Button17_Click(sender, e)
    End Sub

    Private Sub TextBoxCityMap_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxCityMap.TextChanged
        ' Button17 stays disabled while the map box is empty, although getPrice calls
        ' Button17_Click directly either way.
        Button17.Enabled = Len(TextBoxCityMap.Text) > 0
    End Sub

End Class
