Imports System.Threading
Imports System.Collections.Concurrent

' Runs every test step on one thread that pumps the Windows Forms messages, as the program's own
' UI thread does. My.Forms keeps one default form per thread, so all tests share this thread and
' the program's default Form1 on it.
Public Module Ui
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Pump As Thread = StartPump()
    ' Texts of the message boxes and dialogs that Closing closed.
    Public ReadOnly Closed As New List(Of String)

    Private Function StartPump() As Thread
        Dim t As New Thread(Sub()
                                Dim a As Action = Nothing
                                Do
                                    If Work.TryTake(a, 5) Then a() Else Application.DoEvents()
                                Loop
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.IsBackground = True
        t.Start()
        Return t
    End Function

    ' Runs a step on the UI thread and waits for it; an exception in the step fails the test.
    Public Sub Run(ByVal act As Action)
        Dim err As Exception = Nothing
        Using done As New ManualResetEventSlim(False)
            Work.Add(Sub()
                         Try
                             act()
                         Catch ex As Exception
                             err = ex
                         End Try
                         done.Set()
                     End Sub)
            If Not done.Wait(120000) Then Throw New TimeoutException("UI step")
        End Using
        If err IsNot Nothing Then Throw New Exception(err.Message, err)
    End Sub

    Public Function Form1() As SMP328U04.Form1
        Dim f = SMP328U04.My.MyProject.Forms.Form1
        If Not f.Visible Then f.Show()
        Return f
    End Function

    ' Raises a control's or tool strip item's event through its protected On... method, as Windows
    ' Forms does when the user acts, and returns the event's arguments.
    Public Function Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs) As EventArgs
        target.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(target, {e})
        Return e
    End Function

    ' Runs a step that opens modal windows (message boxes, dialogs) and closes each one that is not
    ' in keep, recording its text, so an unattended test never blocks.
    Public Sub Closing(ByVal act As Action, ParamArray keep() As Form)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToArray
                                   If f.Modal AndAlso Not keep.Contains(f) Then
                                       ' Mono's message box keeps its text in a private field.
                                       Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                       Closed.Add(f.Text & ": " & If(text Is Nothing, "", text.GetValue(f)))
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            act()
        Finally
            t.Dispose()
        End Try
    End Sub
End Module
