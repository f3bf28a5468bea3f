' Stand-in for the MSComm ActiveX control (AxMSCommLib.AxMSComm and the MSCommLib constants), which
' cannot be had here. There is no serial line either, so the bytes go over loopback TCP instead:
' PortOpen = True connects to the host:port named by the environment variable COM<CommPort>, for
' example COM1=127.0.0.1:5001. Only the members that the program calls are here.

Namespace Global.MSCommLib
    Public Enum CommEventConstants As Short
        comEventBreak = 1001
        comEventFrame = 1004
        comEventOverrun = 1006
        comEventRxOver = 1008
        comEventRxParity = 1009
        comEventTxFull = 1010
        comEventDCB = 1011
    End Enum

    Public Enum OnCommConstants As Short
        comEvSend = 1
        comEvReceive = 2
    End Enum
End Namespace

Namespace Global.AxMSCommLib
    Public Class AxMSComm
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize

        Public Event OnComm As EventHandler

        Private client As System.Net.Sockets.TcpClient
        Private ReadOnly received As New System.Text.StringBuilder()

        Public Property OcxState As System.Windows.Forms.AxHost.State
        ''' <summary>
        ''' Settings is only stored; the real control applies it as baud rate, parity, data and stop
        ''' bits, but this stub ignores it.
        ''' </summary>
        Public Property Settings As String
        Public Property CommPort As Short = 1
        Public Property InputLen As Short
        Public Property CommEvent As Short

        Public Property PortOpen As Boolean
            Get
                Return client IsNot Nothing
            End Get
            Set(value As Boolean)
                If value = PortOpen Then
                    If value Then Throw New InvalidOperationException("Port already open")
                    Return
                End If
                If Not value Then
                    client.Close()
                    client = Nothing
                    SyncLock received
                        received.Clear()
                    End SyncLock
                    Return
                End If
                Dim target As String = Environment.GetEnvironmentVariable("COM" & CommPort)
                If String.IsNullOrEmpty(target) Then Throw New InvalidOperationException("COM" & CommPort & " is not set")
                Dim parts() As String = target.Split(":"c)
                Dim connection As New System.Net.Sockets.TcpClient()
                connection.Connect(parts(0), CInt(parts(1)))
                client = connection
                Dim reader As New System.Threading.Thread(Sub() Receive(connection))
                reader.IsBackground = True
                reader.Start()
            End Set
        End Property

        Public WriteOnly Property Output As Object
            Set(value As Object)
                Dim bytes() As Byte = System.Text.Encoding.GetEncoding(28591).GetBytes(CStr(value))
                ' Writing while the port is closed fails here with a null reference, where the
                ' real control raises its own port-not-open error.
                client.GetStream().Write(bytes, 0, bytes.Length)
            End Set
        End Property

        Public ReadOnly Property Input As Object
            Get
                SyncLock received
                    Dim count As Integer = received.Length
                    If InputLen > 0 AndAlso InputLen < count Then count = InputLen
                    Dim text As String = received.ToString(0, count)
                    received.Remove(0, count)
                    Return text
                End SyncLock
            End Get
        End Property

        ' Runs on its own thread for one connection, and hands each arrival to the UI thread that
        ' owns the control, as the real control's OnComm arrives there.
        Private Sub Receive(connection As System.Net.Sockets.TcpClient)
            Dim chunk(1023) As Byte
            Try
                Do
                    Dim count As Integer = connection.GetStream().Read(chunk, 0, chunk.Length)
                    If count <= 0 Then Exit Do
                    Dim text As String = System.Text.Encoding.GetEncoding(28591).GetString(chunk, 0, count)
                    ' OnComm is raised for every chunk received, whatever the receive threshold;
                    ' the real control raises comEvReceive only when RThreshold is nonzero and
                    ' reached.
                    BeginInvoke(New Action(Sub()
                                               If client IsNot connection Then Return
                                               SyncLock received
                                                   received.Append(text)
                                               End SyncLock
                                               CommEvent = MSCommLib.OnCommConstants.comEvReceive
                                               RaiseEvent OnComm(Me, EventArgs.Empty)
                                           End Sub))
                Loop
            Catch ex As Exception
                ' The connection was closed by PortOpen = False.
            End Try
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
