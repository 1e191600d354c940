''' <summary>
''' Form that reads a semicolon-separated value into origin, destination, airline and trip type on
''' load, then fills the route text box. It uses the Route stored in the Tax table for that
''' combination or, failing that, builds a default route. It also stores the route as a
''' semicolon-separated city list in MapCityString. On the button click it sends the route to
''' AirTax.TaxCalculation and shows the returned figures in Panel1. The click handler reuses
''' TmpStr(2), so it depends on the load handler having run first.
''' </summary>
Public Class TaxCalc
    Dim TmpStr() As String
    Dim Amad As New AmadeusPrices.Amadeus.AirTax
    Dim TaxStr As New AmadeusPrices.Amadeus.TaxHeader
    Dim Rs As ADODB.Recordset

    Private Sub TaxCalc_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load  
        Panel1.Visible = False
        Me.Label1.Text = "Type route (Example: CPH/ALHFRA/ALHCCS-/ALHFRA/ALHCPH):"
        ' TmpStr must hold at least four parts: 0 is origin, 1 is destination, 2 is airline and 3
        ' is trip type, and all four are read below.
        TmpStr = Split(tmpTax, ";", , CompareMethod.Binary)
        DbaseConn = New ADODB.Connection
        DbaseConn.Open(dbase2)
        Rs = New ADODB.Recordset
        ' A client-side static cursor makes RecordCount return the real row count instead of -1.
        Rs.CursorLocation = adUseClient
        Dim sqlString As String = "SELECT Fromm, Too, Air, Dato, Amount, Type, Route, Fuel FROM Tax WHERE (Fromm = ?) AND (Too = ?) AND (Air = ?) AND (Type = ?)"
        Dim sqlCmd As New ADODB.Command
        sqlCmd.ActiveConnection = DbaseConn
        sqlCmd.CommandText = sqlString
        sqlCmd.Parameters.Append(sqlCmd.CreateParameter("Fromm", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 4000, TmpStr(0)))
        sqlCmd.Parameters.Append(sqlCmd.CreateParameter("Too", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 4000, TmpStr(1)))
        sqlCmd.Parameters.Append(sqlCmd.CreateParameter("Air", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 4000, TmpStr(2)))
        sqlCmd.Parameters.Append(sqlCmd.CreateParameter("Type", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 4000, TmpStr(3)))
        Rs.Open(sqlCmd, , adOpenStatic, adLockOptimistic)
        If Rs.RecordCount > 0 Then
            ' An empty stored Route is treated the same as no matching row.
            If Rs.Fields("Route").ActualSize > 0 Then
                TextBoxTax.Text = Rs.Fields("Route").Value
            Else
                ' Any type other than "OW" gets a return leg; for example, CPH;FRA;LH;OW gives
                ' "CPH/ALHFRA".
                If TmpStr(3) = "OW" Then
                    TextBoxTax.Text = TmpStr(0) + "/A" + TmpStr(2) + TmpStr(1)
                Else
                    ' For the same values with a return type, this gives "CPH/ALHFRA-/ALHCPH".
                    TextBoxTax.Text = TmpStr(0) + "/A" + TmpStr(2) + TmpStr(1) + "-/A" + TmpStr(2) + TmpStr(0)
                End If
            End If
        Else
            If TmpStr(3) = "OW" Then
                TextBoxTax.Text = TmpStr(0) + "/A" + TmpStr(2) + TmpStr(1)
            Else
                TextBoxTax.Text = TmpStr(0) + "/A" + TmpStr(2) + TmpStr(1) + "-/A" + TmpStr(2) + TmpStr(0)
            End If
        End If
        Dim iCount As Integer
        Dim RouteStr As String
        ' Each "/" and the three characters after it become ";", so
        ' "CPH/ALHFRA/ALHCCS-/ALHFRA/ALHCPH" becomes "CPH;FRA;CCS;FRA;CPH"; this assumes
        ' two-character airline codes.
        RouteStr = Replace(TextBoxTax.Text, "-", "")
        iCount = 0
        Do While InStr(RouteStr, "/") > 0
            iCount = InStr(RouteStr, "/")
            RouteStr = Mid(RouteStr, 1, iCount - 1) + ";" + Mid(RouteStr, iCount + 4)
        Loop
        MapCityString = RouteStr
        Rs.Close()
        Rs = Nothing
        DbaseConn.Close()
        DbaseConn = Nothing
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click  
        ' The text before "-" is sent as the outbound route and the text after it as the return;
        ' any further parts are ignored.
        If InStr(TextBoxTax.Text, "-") > 0 Then
            Dim tmpRoute() As String
            tmpRoute = Split(TextBoxTax.Text, "-")
            TaxStr = Amad.TaxCalculation("1111", "TelmeLio", tmpRoute(0), tmpRoute(1), TmpStr(2), 14)
        Else
            TaxStr = Amad.TaxCalculation("1111", "TelmeLio", TextBoxTax.Text, "", TmpStr(2), 14)
        End If

        Panel1.Visible = True
        LabelTax.Text = TaxStr.TotalTax
        LabelFuel.Text = TaxStr.TotalFuel
        LabelTotal.Text = TaxStr.TotalTax + TaxStr.TotalFuel
        LabelCalc.Text = TaxStr.SplitTax
        LabelFare.Text = TaxStr.FareQuite
    End Sub

    Private Sub TextBoxTax_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxTax.KeyPress
        ' Typed characters are uppercased so that entered codes keep the same case as the
        ' generated ones.
        e.KeyChar = UCase(e.KeyChar)
    End Sub

    Private Sub TextBoxTax_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxTax.TextChanged

    End Sub
End Class
