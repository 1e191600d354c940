' Shared helpers and state for the booking code. Public module fields hold the open connection,
' the connection strings and the values of the flight being handled. The functions convert dates
' between Date form and day-plus-month-abbreviation form, look up carrier and city names in the
' database given by dbase2, map city codes to airport codes, and build a digit string with a check
' digit. Both lookups open a new connection into the shared DbaseConn and Rs fields and close them
' before returning, so they must not run interleaved.
Imports System.Management

Imports ADODB



Module MainModule
    

    Public DoTrace As Boolean = True
    Public IsNew As Boolean = True
    Public InvNo As String = ""
    ''' <summary>
    ''' Replaced by a new Connection on every lookup call and closed again before that call returns.
    ''' </summary>
    Public DbaseConn As Connection = New Connection
    Public dbase As String = My.Settings.BookingRule
    ''' <summary>
    ''' Connection string opened by both name lookups.
    ''' </summary>
    Public dbase2 As String = My.Settings.Bookings
    Public dbaseDane As String = My.Settings.SuitCaseMain
    ''' <summary>
    ''' Shared recordset that each lookup overwrites.
    ''' </summary>
    Dim Rs As Recordset
    ''' <summary>
    ''' A client-side cursor makes RecordCount the real row count, which the lookups compare with 1.
    ''' </summary>
    Public adUseClient As CursorLocationEnum = CursorLocationEnum.adUseClient
    Public adOpenStatic As CursorTypeEnum = CursorTypeEnum.adOpenStatic
    Public adOpenDynamic As CursorTypeEnum = CursorTypeEnum.adOpenDynamic
    Public adLockOptimistic As LockTypeEnum = LockTypeEnum.adLockOptimistic
    Public adLockReadOnly As LockTypeEnum = LockTypeEnum.adLockReadOnly
    Public nl As String = vbCrLf
    Public TmpAir As String = ""
    Public PFrCityCode As String
    Public PToCityCode As String
    Public PFrCityName As String
    Public PToCityName As String
    Public PFFareBasic As String
    Public PFareClass As String
    Public POutDate As String
    Public PReturnDate As String
    Public PAirline As String
    Public PAirlineName As String
    Public CompName As String
    Public UID As String
    Public AMOfficeID As String
    Public tmpTax As String
    Public MapCityString As String
    Public thisLocation As Point
    Public ConnectTo As String
    Public isnewG As Boolean
    Public MeSender As String
    ''' <summary>
    ''' DateType 1 turns a parseable date into day plus an English month abbreviation, e.g. the 5th
    ''' of March gives "05MAR". DateType 0 parses such a string back to a date and returns it as a
    ''' string. Empty input returns "". Unparseable input shows a message box and returns "". Any
    ''' other DateType returns "".
    ''' </summary>
    Public Function airDate(ByVal indate As String, DateType As Integer) As String
        'DateType=1 givet som korrekt dato, returnerer korrekt dansk datostring
        'DateType=0 givet som dansk datostring, returnerer korrekt dato
        If indate = "" Then
            airDate = ""
            Exit Function
        End If
        Dim utDate As Date
        Dim outMnd As String
        Dim tmpDateString As String

        airDate = ""
        'Hvis februar 29
        If indate = "29FEB" Then
            Try
                airDate = CDate(indate)
            Catch ex As Exception
                ' Mid of Year + 1 from position 3 takes the last two digits of the following year.
                indate = indate & Mid(Now.Year + 1, 3, 2)
            End Try
        End If

        If IsDate(indate) Then
            utDate = CDate(indate)
        Else
            MsgBox("Date error!")
            Exit Function
        End If

        If DateType = 1 Then
            tmpDateString = ""
            outMnd = utDate.ToString("MM")
            If outMnd = "01" Then
                tmpDateString = "JAN"
            ElseIf outMnd = "02" Then
                tmpDateString = "FEB"
            ElseIf outMnd = "03" Then
                tmpDateString = "MAR"
            ElseIf outMnd = "04" Then
                tmpDateString = "APR"
            ElseIf outMnd = "05" Then
                tmpDateString = "MAY"
            ElseIf outMnd = "06" Then
                tmpDateString = "JUN"
            ElseIf outMnd = "07" Then
                tmpDateString = "JUL"
            ElseIf outMnd = "08" Then
                tmpDateString = "AUG"
            ElseIf outMnd = "09" Then
                tmpDateString = "SEP"
            ElseIf outMnd = "10" Then
                tmpDateString = "OCT"
            ElseIf outMnd = "11" Then
                tmpDateString = "NOV"
            ElseIf outMnd = "12" Then
                tmpDateString = "DEC"
            End If
            airDate = utDate.ToString("dd") & tmpDateString
        ElseIf DateType = 0 Then
            ' A date parsed without a year that ended more than 23 hours ago is moved one year
            ' ahead, so past day-month strings count as next year.
            If CDate(indate).AddHours(23) < Now() Then
                utDate = utDate.AddYears(1)
            End If
            airDate = utDate
        End If

        Return airDate
    End Function
    Public Function getAirlineFromCode(ByVal AirlineCode As String) As String
        Dim SqlString As String
        DbaseConn = New ADODB.Connection
        DbaseConn.Open(dbase2)
        Rs = New ADODB.Recordset
        Rs.CursorLocation = adUseClient
        ' Single quotes in the code are doubled so they stay inside the SQL string literal.
        SqlString = "SELECT IATACode, CarrierName FROM Carriers WHERE (IATACode = N'" & Replace(AirlineCode, "'", "''") & "')"
        Rs.Open(SqlString, DbaseConn, adOpenStatic, adLockOptimistic)
        ' Zero or several matching carriers both give "".
        If Rs.RecordCount = 1 Then
            getAirlineFromCode = Rs.Fields("CarrierName").Value
        Else
            getAirlineFromCode = ""
        End If
        Rs.Close()
        DbaseConn.Close()
    End Function
    Public Function getCityFromCode(ByVal CityCode As String) As String
        Dim CityCmd As New ADODB.Command
        DbaseConn = New ADODB.Connection
        DbaseConn.Open(dbase2)
        Rs = New ADODB.Recordset
        Rs.CursorLocation = adUseClient
        CityCmd.ActiveConnection = DbaseConn
        CityCmd.CommandText = "SELECT CityCode, CityName FROM Cities WHERE (CityCode = ?)"
        CityCmd.Parameters.Append(CityCmd.CreateParameter("CityCode", ADODB.DataTypeEnum.adVarWChar, ADODB.ParameterDirectionEnum.adParamInput, 255, CityCode))
        Rs.Open(CityCmd, , adOpenStatic, adLockOptimistic)
        ' Returns "" unless exactly one city matches.
        If Rs.RecordCount = 1 Then
            getCityFromCode = Rs.Fields("CityName").Value
        Else
            getCityFromCode = ""
        End If
        Rs.Close()
        DbaseConn.Close()
    End Function
    ''' <summary>
    ''' Replace works on any substring, so "lon-par" becomes "LHR-CDG". Uppercasing first makes
    ''' lowercase codes match.
    ''' </summary>
    Public Function CityToAirPort(ByVal CityString As String) As String
        CityString = UCase(CityString)
        CityString = Replace(CityString, "LON", "LHR")
        CityString = Replace(CityString, "NYC", "JFK")
        CityString = Replace(CityString, "PAR", "CDG")
        CityString = Replace(CityString, "TYO", "NRT")
        CityToAirPort = CityString
    End Function
    ''' <summary>
    ''' Only for DKK: Ordno and the invoice number are each left-padded with zeros to 7 digits and
    ''' joined. A check digit is appended, and any other currency returns "0". With Ordno 12 and
    ''' invoice "345" the digits are "00000120000345". Weighted sum is 2+2+6+4+1=15, last digit 5,
    ''' check digit 10-5=5, giving "000001200003455".
    ''' </summary>
    Public Function GetFoCardId(ByVal InvoiceNoStr As String, Ordno As Integer, Curr As String) As String
        Dim tmpDiff As String, kk As Integer, CheckSum As Integer, CheckDigit As Integer, MPF As String
        Dim modulo(14) As Integer
        If Curr = "DKK" Then
            tmpDiff = Ordno
            ' Longer values are not cut, so MPF can exceed 14 characters, but only its first 14
            ' digits go into the checksum.
            If Len(tmpDiff) < 7 Then
                For kk = 1 To 7 - Len(tmpDiff)
                    tmpDiff = "0" & tmpDiff
                Next
            End If
            If Len(InvoiceNoStr) < 7 Then
                For kk = 1 To 7 - Len(InvoiceNoStr)
                    InvoiceNoStr = "0" & InvoiceNoStr
                Next
            End If
            MPF = tmpDiff & InvoiceNoStr


            ' Odd positions have weight 1 and even positions weight 2. A two-digit product is
            ' replaced by its digit sum, e.g. 7*2=14 becomes 5. A non-digit character makes CInt
            ' throw.
            For kk = 1 To 14
                If kk = 1 Or kk = 3 Or kk = 5 Or kk = 7 Or kk = 9 Or kk = 11 Or kk = 13 Then
                    modulo(kk) = CInt(Mid(MPF, kk, 1)) * 1
                    If Len(Trim(modulo(kk))) = 2 Then
                        modulo(kk) = CInt(Mid(modulo(kk), 1, 1)) + CInt(Mid(modulo(kk), 2, 1))
                    End If
                Else
                    modulo(kk) = CInt(Mid(MPF, kk, 1)) * 2
                    If Len(Trim(modulo(kk))) = 2 Then
                        modulo(kk) = CInt(Mid(modulo(kk), 1, 1)) + CInt(Mid(modulo(kk), 2, 1))
                    End If
                End If
            Next
            CheckSum = modulo(1) + modulo(2) + modulo(3) + modulo(4) + modulo(5) + modulo(6) + modulo(7) + modulo(8) + modulo(9) + modulo(10) + modulo(11) + modulo(12) + modulo(13) + modulo(14)
            ' Keeps only the last digit of the sum.
            CheckSum = CInt(Mid(CStr(CheckSum), Len(CStr(CheckSum))))
            If CheckSum <> 0 Then
                CheckDigit = 10 - CheckSum
            Else
                CheckDigit = 0
            End If

            GetFoCardId = Trim(MPF & CheckDigit)
        Else
            ' Non-DKK currencies get the fixed value "0".
            GetFoCardId = "0"
        End If
    End Function
End Module
