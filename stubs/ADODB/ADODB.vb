' Stand-in for Microsoft's ADO COM library (ADODB; no COM here): only the members AmadeusPrices
' calls, handing on to ODBC (System.Data.Odbc). Every Recordset is a client cursor: Open fills a
' DataTable, whatever cursor location, cursor type or lock type is asked for.

Public Enum CursorLocationEnum
    adUseClient = 3
End Enum

Public Enum CursorTypeEnum
    adOpenForwardOnly = 0
    adOpenDynamic = 2
    adOpenStatic = 3
End Enum

Public Enum LockTypeEnum
    adLockReadOnly = 1
    adLockOptimistic = 3
End Enum

Public Enum DataTypeEnum
    adInteger = 3
    adVarWChar = 202
End Enum

Public Enum ParameterDirectionEnum
    adParamInput = 1
End Enum

Public Class Connection
    Friend Conn As OdbcConnection

    Public Sub Open(ByVal ConnectionString As String)
        Conn = New OdbcConnection(ConnectionString)
        Conn.Open()
    End Sub

    Public Sub Close()
        Conn.Close()
    End Sub
End Class

Public Class Parameter
    Public Name As String
    Public Value As Object
End Class

Public Class Parameters
    Friend Items As New List(Of Parameter)

    Public Sub Append(ByVal Param As Parameter)
        Items.Add(Param)
    End Sub
End Class

Public Class Command
    Public ActiveConnection As Connection
    Public CommandText As String
    Public ReadOnly Parameters As New Parameters

    ''' <summary>Type, direction and size are left to ODBC, which takes the type from the value.</summary>
    Public Function CreateParameter(ByVal Name As String, ByVal Type As DataTypeEnum, ByVal Direction As ParameterDirectionEnum, ByVal Size As Integer, ByVal Value As Object) As Parameter
        Return New Parameter With {.Name = Name, .Value = Value}
    End Function
End Class

Public Class Field
    Public ReadOnly Value As Object

    Friend Sub New(ByVal Value As Object)
        Me.Value = Value
    End Sub

    ''' <summary>0 for NULL or empty, else the length of the value as text.</summary>
    Public ReadOnly Property ActualSize As Integer
        Get
            If IsDBNull(Value) Then Return 0
            Return Len(CStr(Value))
        End Get
    End Property
End Class

Public Class Recordset
    Public CursorLocation As CursorLocationEnum
    Private Table As DataTable
    Private Row As Integer

    ''' <summary>Source is an SQL string run on ActiveConnection, or a Command whose parameters
    ''' bind in order to its ? markers.</summary>
    Public Sub Open(ByVal Source As Object, Optional ByVal ActiveConnection As Object = Nothing, Optional ByVal CursorType As CursorTypeEnum = CursorTypeEnum.adOpenForwardOnly, Optional ByVal LockType As LockTypeEnum = LockTypeEnum.adLockReadOnly)
        Dim Cmd As OdbcCommand
        If TypeOf Source Is Command Then
            Dim Com As Command = Source
            Cmd = New OdbcCommand(Com.CommandText, Com.ActiveConnection.Conn)
            For Each P As Parameter In Com.Parameters.Items
                Cmd.Parameters.AddWithValue(P.Name, P.Value)
            Next
        Else
            Cmd = New OdbcCommand(Source, CType(ActiveConnection, Connection).Conn)
        End If
        Table = New DataTable
        Using Adapter As New OdbcDataAdapter(Cmd)
            Adapter.Fill(Table)
        End Using
        Row = 0
    End Sub

    Public ReadOnly Property RecordCount As Integer
        Get
            Return Table.Rows.Count
        End Get
    End Property

    Public ReadOnly Property EOF As Boolean
        Get
            Return Row >= Table.Rows.Count
        End Get
    End Property

    Public ReadOnly Property Fields(ByVal Name As String) As Field
        Get
            Return New Field(Table.Rows(Row)(Name))
        End Get
    End Property

    Public Sub MoveNext()
        Row += 1
    End Sub

    Public Sub Close()
        Table = Nothing
    End Sub
End Class
