' Stand-in for the CT1000 leak tester: a plain device model that answers the serial protocol of
' ../shared/ct1000-protocol.md over loopback TCP, one connection at a time. It keeps the unit's
' settings in memory, builds every record and checksum from them, and stores what is downloaded.
' Usage: mono CT1000.exe PORT
Public Module Unit
    Private Const STX As Char = ChrW(2), ETX As Char = ChrW(3), ACK As Char = ChrW(6), NAK As Char = ChrW(21)
    Private Const DefaultPassword As String = "0000"
    Private Const LastItem As Integer = 29
    Private ReadOnly Invariant As System.Globalization.CultureInfo = System.Globalization.CultureInfo.InvariantCulture
    Private ReadOnly Epoch As New Date(2004, 1, 1)

    ' System record: the status string (char 1 "2", char 2 unused, chars 3 to 16 one digit each)
    ' and fields 1 to 12.
    Public Status As Char()
    Public SysFields As String()
    Public Clock As Date
    Public Password As String
    Public Mode As String
    ' Part records by part number: fields 1 to 28.
    Public Parts As Dictionary(Of Integer, String())

    ' The state the unit starts from.
    Public Sub Reset()
        Status = "2010010011010011".ToCharArray()
        SysFields = {"", "25", "30", "10", "2", "100", "S120413", "1234", "10", "", "1", "1", "15"}
        Clock = New Date(2026, 12, 1, 8, 30, 0)
        Password = DefaultPassword
        Mode = "RUN"
        Parts = New Dictionary(Of Integer, String()) From {
            {1, {"000", "5", "10", "8", "6", "8", "5", "2048", "2.5", "1.5", "5", "4", "1", "2", "1.5", "60", "50", "40", "70", "50", "2", "3", "10", "10", "123456", "0", "8", "2"}},
            {2, {"110", "50", "100", "80", "60", "80", "50", "2000", "3", "2", "6", "5", "1.5", "2.5", "1", "55", "45", "35", "65", "45", "2.5", "20", "12", "20", "654321", "5", "9", "30"}}}
    End Sub

    ' Where each system download item lands: a status character (1-based) or a field.
    Private ReadOnly SysItemChar As Integer() = {3, 4, 5, 6, 7, 0, 8, 0, 0, 0, 12, 0, 11, 9, 10, 0, 0, 13, 14, 0, 0, 0, 0, 0, 15, 16, 0, 0, 0, 0}
    Private ReadOnly SysItemField As Integer() = {0, 0, 0, 0, 0, 4, 0, 1, 2, 3, 0, 5, 0, 0, 0, 7, 8, 0, 0, 0, 0, 0, 0, 0, 0, 0, 10, 11, 12, 0}

    Sub Main(args As String())
        Reset()
        Dim listener As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, CInt(args(0)))
        listener.Start()
        Console.WriteLine("CT1000 stand-in listening on port " & args(0))
        Do
            Using client As System.Net.Sockets.TcpClient = listener.AcceptTcpClient()
                Try
                    Serve(client.GetStream())
                Catch ex As System.IO.IOException
                    ' The program closed the port.
                End Try
            End Using
        Loop
    End Sub

    Public Function CheckSum(text As String) As Integer
        Dim sum As Integer = 1
        For Each c As Char In text
            sum += AscW(c)
        Next
        Return sum
    End Function

    Private Sub Serve(stream As System.IO.Stream)
        Dim pending As New System.Text.StringBuilder()
        Dim chunk(1023) As Byte
        Do
            Dim count As Integer = stream.Read(chunk, 0, chunk.Length)
            If count <= 0 Then Return
            pending.Append(System.Text.Encoding.GetEncoding(28591).GetString(chunk, 0, count))
            Do
                Dim text As String = pending.ToString()
                Dim start As Integer = text.IndexOf(STX)
                Dim finish As Integer = If(start < 0, -1, text.IndexOf(ETX, start))
                If finish < 0 Then Exit Do
                pending.Remove(0, finish + 1)
                For Each reply As String In Answer(text.Substring(start + 1, finish - start - 1))
                    If reply Is Nothing Then
                        System.Threading.Thread.Sleep(200)
                    Else
                        Dim bytes As Byte() = System.Text.Encoding.GetEncoding(28591).GetBytes(reply)
                        stream.Write(bytes, 0, bytes.Length)
                    End If
                Next
            Loop
        Loop
    End Sub

    ' The replies to one request, in order; Nothing stands for a short pause.
    Public Function Answer(request As String) As String()
        Select Case Left(request, 1)
            Case "2"
                If request.Length = 1 Then Return {Frame(SystemRecord())}
            Case "3"
                Dim part As Integer
                If Integer.TryParse(Mid(request, 2), part) AndAlso Parts.ContainsKey(part) Then Return {Frame(PartRecord(part))}
            Case "4", "5"
                Return Download(request)
            Case "P"
                If request.Length = 9 AndAlso Mid(request, 6, 4) = Password Then
                    Password = Mid(request, 2, 4)
                    Return {ACK}
                End If
            Case "Z"
                If request = "Z1" Then
                    Password = DefaultPassword
                    Return {ACK}
                End If
            Case "8"
                Return {Frame("8" & Mode)}
            Case "A"
                Dim list As New System.Text.StringBuilder("A")
                For part As Integer = 1 To 32
                    list.Append(If(Parts.ContainsKey(part), "1", "0"))
                Next
                Return {Frame(list.ToString())}
        End Select
        Return {NAK}
    End Function

    Private Function Frame(payload As String) As String
        Return STX & payload & ETX
    End Function

    Private Function WithCheckSum(fields As IEnumerable(Of String)) As String
        Dim record As String = String.Join(",", fields) & ","
        Return record & CheckSum(record)
    End Function

    Public Function SystemRecord() As String
        Dim fields As String() = CType(SysFields.Clone(), String())
        fields(0) = New String(Status)
        fields(9) = CLng((Clock - Epoch).TotalSeconds).ToString(Invariant)
        Return WithCheckSum(fields)
    End Function

    Public Function PartRecord(part As Integer) As String
        Return WithCheckSum({"3" & part.ToString("00")}.Concat(Parts(part)))
    End Function

    ' "4" value(6) item(2) checksum(4), or "5" value(6) part(2) item(2) checksum(4).
    Private Function Download(request As String) As String()
        Dim body As String = Left(request, request.Length - 4)
        If request.Length <> If(request(0) = "4"c, 13, 15) OrElse CheckSum(body) <> Val(Right(request, 4)) Then Return {NAK}
        Dim value As String = Val(Mid(body, 2, 6)).ToString(Invariant)
        Dim item As Integer = CInt(Right(body, 2))
        If item > LastItem Then Return {NAK}
        If request(0) = "4"c Then
            Try
                StoreSystemItem(item, value)
            Catch ex As ArgumentOutOfRangeException
                Return {NAK} ' not a date the clock can hold
            End Try
        Else
            Dim part As Integer = CInt(Mid(body, 8, 2))
            If Not Parts.ContainsKey(part) Then Parts(part) = Enumerable.Repeat("0", 28).ToArray()
            Dim fields As String() = Parts(part)
            If item <= 2 Then
                Dim digits As Char() = fields(0).PadLeft(3, "0"c).ToCharArray()
                digits(item) = Right(value, 1)(0)
                fields(0) = New String(digits)
            Else
                fields(item - 2) = value
            End If
        End If
        If item < LastItem Then Return {ACK}
        Return {ACK, Nothing, Frame(Left(request, 1))}
    End Function

    Private Sub StoreSystemItem(item As Integer, value As String)
        If SysItemChar(item) > 0 Then
            Status(SysItemChar(item) - 1) = Right(value, 1)(0)
        ElseIf SysItemField(item) > 0 Then
            SysFields(SysItemField(item)) = value
        ElseIf item >= 19 AndAlso item <= 23 Then
            Dim n As Integer = CInt(value)
            Select Case item
                Case 19 : Clock = New Date(n, Clock.Month, Math.Min(Clock.Day, Date.DaysInMonth(n, Clock.Month)), Clock.Hour, Clock.Minute, 0)
                Case 20 : Clock = New Date(Clock.Year, n, Math.Min(Clock.Day, Date.DaysInMonth(Clock.Year, n)), Clock.Hour, Clock.Minute, 0)
                Case 21 : Clock = New Date(Clock.Year, Clock.Month, n, Clock.Hour, Clock.Minute, 0)
                Case 22 : Clock = New Date(Clock.Year, Clock.Month, Clock.Day, n, Clock.Minute, 0)
                Case 23 : Clock = New Date(Clock.Year, Clock.Month, Clock.Day, Clock.Hour, n, 0)
            End Select
        End If
    End Sub
End Module
