Imports System.Reflection
Imports System.Threading

' Test bodies run one at a time on one STA thread that lives for the whole run, as WinForms under
' Mono wants all UI work on one thread. A Timer on that thread closes message boxes (keeping their
' text) and modal dialogs (after OnDialog has read them), so no test hangs on one.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>
Module Ui
    Public Messages As New List(Of String)
    Public OnDialog As Action(Of Form)
    Dim Host As Form, Failure As Exception, MainWindow As MDIParent1, Closed As New List(Of Form)

    Sub Begin()
        Dim ready As New ManualResetEvent(False)
        Dim t As New Thread(Sub()
                                Host = New Form
                                Dim h = Host.Handle
                                Dim tm As New Windows.Forms.Timer With {.Interval = 100}
                                AddHandler tm.Tick, AddressOf CloseModals
                                tm.Start()
                                ready.Set()
                                Application.Run()
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        ready.WaitOne()
    End Sub

    Sub Run(body As Action)
        If Host Is Nothing Then Begin()
        Host.Invoke(Sub()
                        Messages.Clear()
                        Failure = Nothing
                        Try
                            body()
                        Catch ex As Exception
                            If Failure Is Nothing Then Failure = ex
                        Finally
                            OnDialog = Nothing
                            Closed.ForEach(Sub(f) f.Dispose())
                            Closed.Clear()
                        End Try
                    End Sub)
        If Failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(Failure).Throw()
    End Sub

    Sub CloseModals(sender As Object, e As EventArgs)
        For Each f In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType.Name.Contains("MessageBox") Then
                Messages.Add(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                f.Close()
            ElseIf f.Modal AndAlso f.Visible Then
                Try
                    OnDialog?.Invoke(f)
                Catch ex As Exception
                    If Failure Is Nothing Then Failure = ex
                End Try
                f.Close()
                Closed.Add(f)
            End If
        Next
    End Sub

    ' Disposes every window and ends the UI thread while the X display is still there, so that
    ' no finalizer of a control runs after it has gone.
    Sub Finish()
        If Host Is Nothing Then Return
        Host.Invoke(Sub()
                        For Each f In Application.OpenForms.Cast(Of Form).ToList()
                            f.Dispose()
                        Next
                        Application.ExitThread()
                    End Sub)
        GC.Collect()
        GC.WaitForPendingFinalizers()
    End Sub

    ' The main window as the program's start makes it: its Load opens a Fares child and News.
    Function Start() As MDIParent1
        Dim m As New MDIParent1
        m.Show()
        Return m
    End Function

    ' The Fares child of one main window shared by the tests, on the given tab (Airfares first).
    Function Fares(Optional tab As Integer = 0) As Fares
        If MainWindow Is Nothing Then MainWindow = Start()
        Dim f = MainWindow.MdiChildren.OfType(Of Fares).First()
        f.TabControl1.SelectedIndex = tab
        Return f
    End Function

    ' Clicks the middle of the cell as the mouse does, through the grid's own click handling.
    Sub ClickCell(grid As DataGridView, col As Integer, row As Integer)
        Dim r = grid.GetCellDisplayRectangle(col, row, False)
        GetType(DataGridView).GetMethod("OnMouseClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid,
            {New MouseEventArgs(MouseButtons.Left, 1, r.X + r.Width \ 2, r.Y + r.Height \ 2, 0)})
    End Sub

    ' Fires a key typed into the control and gives the key as its handlers left it.
    Function Press(c As Control, key As Char) As Char
        Dim e As New KeyPressEventArgs(key)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {e})
        Return e.KeyChar
    End Function

    ' Fires a click on a control that has no PerformClick, such as a tab page.
    Sub Click(c As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Runs one statement with ? parameters on the Bookings database, or on SuitCaseMain for Invoice.
    Sub Sql(text As String, ParamArray values() As Object)
        Using c As New OdbcConnection(If(text.Contains("Invoice"), dbaseDane, dbase2)), cmd As New OdbcCommand(text, c)
            For Each v In values
                cmd.Parameters.AddWithValue("", v)
            Next
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
