' Shows the fare rule notes for one fare. On load it fills the labels and date and fare boxes from
' shared P-prefixed values, converts the outbound date with airDate and asks the AirTax object for
' a NoteHeader. Any ErrorCode other than "OK" is shown in a message box and the form closes.
' Otherwise each rule section goes into its own text box, with separators turned into line breaks.
Imports ADODB

Public Class Rules
    Dim Amad As New AmadeusPrices.Amadeus.AirTax
    ''' <summary>
    ''' This starting instance is replaced by the NoteDisplay result during Load.
    ''' </summary>
    Dim NoteStr As New AmadeusPrices.Amadeus.NoteHeader

    Private Sub Rules_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        Me.CenterToParent()

        LabelCity.Text = UCase("From " & PFrCityName & " to " & PToCityName & ".")
        LabelAir.Text = UCase("Airline :" & getAirlineFromCode(PAirline))

        TextBoxOutDate.Text = POutDate
        TextBoxReturnDate.Text = PReturnDate
        TextBoxFareBasic.Text = PFFareBasic
        TextBoxClass.Text = PFareClass

        Dim DateOut As String = airDate(POutDate, 1)

        NoteStr = Amad.NoteDisplay("", "", PFrCityCode, PToCityCode, DateOut, PAirline, "", PFareClass, PFFareBasic, "", ConnectTo)

        ' Exit Sub stops Load here, so no rule box is filled after the form is closed.
        If Not NoteStr.ErrorCode = "OK" Then
            MsgBox(NoteStr.ErrorCode)
            Me.Close()
            Exit Sub
        End If

        ' Route is split on a single ";", so "A;B" becomes two lines. The rule sections below are
        ' split on ";;;".
        TextBoxRute.Text = Replace(NoteStr.Route, ";", vbCrLf)
        TextBoxNote.Text = Replace(NoteStr.RU_RULE, ";;;", vbCrLf)
        TextBoxMin.Text = Replace(NoteStr.MN_MIN, ";;;", vbCrLf)
        TextBoxMax.Text = Replace(NoteStr.MX_MAX, ";;;", vbCrLf)

        TextBoxSales.Text = Replace(NoteStr.SR_SALES, ";;;", vbCrLf)
        ' The advance-purchase text is appended straight after the sales text with no separator
        ' added. The travel box below joins its flight text the same way.
        TextBoxSales.Text = TextBoxSales.Text + Replace(NoteStr.AP_ADVANCE, ";;;", vbCrLf)

        TextBoxCHD.Text = Replace(NoteStr.CD_CHILD, ";;;", vbCrLf)
        TextBoxPen.Text = Replace(NoteStr.PE_PENALTIES, ";;;", vbCrLf)
        TextBoxSeason.Text = Replace(NoteStr.SE_SEASONS, ";;;", vbCrLf)

        TextBoxTravel.Text = Replace(NoteStr.TR_TVL, ";;;", vbCrLf)
        TextBoxTravel.Text = TextBoxTravel.Text + Replace(NoteStr.FL_FLT, ";;;", vbCrLf)

        TextBoxStopover.Text = Replace(NoteStr.SO_STOPOVERS, ";;;", vbCrLf)
        TextBoxTicket.Text = Replace(NoteStr.TE_TKT, ";;;", vbCrLf)
        TextBoxComb.Text = Replace(NoteStr.CO_COMBINABILITY, ";;;", vbCrLf)

        Me.Cursor = Cursors.Default
        ButtonExit.Focus()
    End Sub

    Private Sub ButtonExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonExit.Click
        Me.Close()
    End Sub
End Class
