' Runs each test on a thread of its own, as the program's UI thread, with a CT1000 stand-in on
' loopback behind COM1; answers the message boxes and dialogs that a path opens.
Imports System.Threading
Imports System.Windows.Forms

Friend Module Gui
    Private standIn As Integer

    ' Starts the stand-in once and points COM1 at it.
    Public Sub StartUnit()
        If standIn <> 0 Then Return
        Dim probe As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        standIn = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim t As New Thread(Sub() CT1000.Unit.Main({CStr(standIn)})) With {.IsBackground = True}
        t.Start()
        Thread.Sleep(300)
        Environment.SetEnvironmentVariable("COM1", "127.0.0.1:" & standIn)
    End Sub

    ' Runs body on a new STA thread, so each test gets its own default form instances.
    Public Sub Run(body As Action)
        Dim failure As Exception = Nothing
        Dim t As New Thread(Sub()
                                SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
                                Try
                                    body()
                                Catch ex As Exception
                                    failure = ex
                                Finally
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        f.Dispose()
                                    Next
                                End Try
                            End Sub)
        t.SetApartmentState(ApartmentState.STA)
        t.Start()
        If Not t.Join(60000) Then Throw New TimeoutException("test thread hung")
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ' Pumps messages until done() holds, or fails after the timeout.
    Public Sub WaitFor(done As Func(Of Boolean), Optional ms As Integer = 5000)
        Dim until As Date = Date.Now.AddMilliseconds(ms)
        Do Until done()
            If Date.Now > until Then Throw New TimeoutException("condition not met")
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    ' Runs action; each message box or dialog it opens is closed with the next of the answers.
    ' Returns the texts of the message boxes.
    Public Function Answer(action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim index As Integer = 0
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.Modal AndAlso f.Visible Then
                                           Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                           If field IsNot Nothing Then texts.Add(CStr(field.GetValue(f)))
                                           f.DialogResult = answers(Math.Min(index, answers.Length - 1))
                                           index += 1
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
