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

    ' A unit of the test's own on COM2: it takes one connection and answers the first request
    ' with reply, or stays silent when reply is empty.
    Public Sub FakeUnit(reply As String)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Environment.SetEnvironmentVariable("COM2", "127.0.0.1:" & CType(listener.LocalEndpoint, Net.IPEndPoint).Port)
        Dim t As New Thread(Sub()
                                Using client = listener.AcceptTcpClient()
                                    listener.Stop()
                                    Dim stream = client.GetStream()
                                    Dim request(255) As Byte
                                    stream.Read(request, 0, request.Length)
                                    Dim bytes = Text.Encoding.GetEncoding(28591).GetBytes(reply)
                                    stream.Write(bytes, 0, bytes.Length)
                                    Thread.Sleep(3000)
                                End Using
                            End Sub) With {.IsBackground = True}
        t.Start()
    End Sub

    ' Mono's Windows Forms keeps to one UI thread, so every test runs on this one.
    Private ui As Control

    ' Runs body on the UI thread, then closes the program's forms so that the next test gets new
    ' default instances.
    Public Sub Run(body As Action)
        If ui Is Nothing Then
            Dim ready As New ManualResetEvent(False)
            Dim t As New Thread(Sub()
                                    ui = New Control()
                                    ui.CreateControl()
                                    ready.Set()
                                    Application.Run()
                                End Sub) With {.IsBackground = True}
            t.SetApartmentState(ApartmentState.STA)
            t.Start()
            ready.WaitOne()
        End If
        Dim failure As Exception = Nothing
        Dim done = ui.BeginInvoke(New Action(Sub()
                                                 Try
                                                     body()
                                                 Catch ex As Exception
                                                     failure = ex
                                                 Finally
                                                     If My.Forms.Form1.MSComm1.PortOpen Then My.Forms.Form1.MSComm1.PortOpen = False
                                                     My.Forms.FormCT1000 = Nothing
                                                     My.Forms.FormPort = Nothing
                                                     My.Forms.frmAbout = Nothing
                                                     My.Forms.Form1 = Nothing
                                                 End Try
                                             End Sub))
        If Not done.AsyncWaitHandle.WaitOne(60000) Then Throw New TimeoutException("test hung")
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
    ' Returns the texts of the message boxes and the titles of the dialogs.
    Public Function Answer(action As Action, ParamArray answers() As DialogResult) As List(Of String)
        Dim texts As New List(Of String)
        Dim index As Integer = 0
        Dim timer As New Windows.Forms.Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms.Cast(Of Form)().Reverse()
                                       If f.Modal AndAlso f.Visible Then
                                           Dim field = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                           texts.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                                           Dim result = answers(Math.Min(index, answers.Length - 1))
                                           ' A file dialog returns OK only through its own button.
                                           If result = DialogResult.OK AndAlso f.AcceptButton IsNot Nothing Then
                                               f.AcceptButton.PerformClick()
                                           Else
                                               f.DialogResult = result
                                           End If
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
