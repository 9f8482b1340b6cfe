' Stand-in for System.IO.Ports.SerialPort, compiled into the program only off Windows (see
' src/232ComLog.vbproj). Mono's own class can't serve frmMain here: setting ReceivedBytesThreshold
' throws NotImplementedException, DataReceived is never raised, and Open fails on a device without
' modem lines such as a socat pty. VB binds frmMain's System.IO.Ports.SerialPort to this class
' ahead of the framework's, so the form stays as it is and a Windows build keeps the real class.
' It holds only the members frmMain calls, and works on the port's device file: the line settings
' are kept, as a pty has no line to apply them to.
Imports System.ComponentModel
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Threading

Namespace Global.System.IO.Ports

    Public Class SerialDataReceivedEventArgs
        Inherits EventArgs
    End Class

    Public Class SerialPort
        Inherits Component

        Public Event DataReceived(ByVal sender As Object, ByVal e As SerialDataReceivedEventArgs)

        Public Property PortName As String = "COM1"
        Public Property BaudRate As Integer = 9600
        Public Property Parity As Parity = Parity.None
        Public Property DataBits As Integer = 8
        Public Property Handshake As Handshake = Handshake.None
        Public Property RtsEnable As Boolean
        Public Property DtrEnable As Boolean
        Public Property ReadTimeout As Integer = -1
        Public Property ReceivedBytesThreshold As Integer = 1

        Private _StopBits As StopBits = StopBits.One
        Private _WriteTimeout As Integer = -1
        ' The open device; Nothing while the port is closed. Its reader ends once it is replaced.
        Private device As FileStream
        Private ReadOnly received As New MemoryStream
        ' The thread that reads the open device and raises DataReceived.
        Private reader As Thread

        Private Structure PollFd
            Public fd As Integer
            Public events As Short
            Public revents As Short
        End Structure
        Private Const POLLIN As Short = 1

        <DllImport("libc")>
        Private Shared Function poll(ByRef fds As PollFd, ByVal nfds As UInteger, ByVal timeout As Integer) As Integer
        End Function

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Property StopBits As StopBits
            Get
                Return _StopBits
            End Get
            Set(ByVal value As StopBits)
                If value = StopBits.None Then Throw New ArgumentOutOfRangeException("StopBits")
                _StopBits = value
            End Set
        End Property

        ''' <summary>Milliseconds, or -1 for none; 0 and other negatives are refused.</summary>
        Public Property WriteTimeout As Integer
            Get
                Return _WriteTimeout
            End Get
            Set(ByVal value As Integer)
                If value <= 0 AndAlso value <> -1 Then Throw New ArgumentOutOfRangeException("WriteTimeout")
                _WriteTimeout = value
            End Set
        End Property

        Public ReadOnly Property IsOpen As Boolean
            Get
                Return device IsNot Nothing
            End Get
        End Property

        Public Shared Function GetPortNames() As String()
            Dim names As New List(Of String)
            For Each pattern As String In {"ttyS*", "ttyUSB*", "ttyACM*"}
                names.AddRange(Directory.GetFiles("/dev", pattern))
            Next
            Return names.ToArray()
        End Function

        Public Sub Open()
            Dim stream As New FileStream(PortName, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite)
            device = stream
            reader = New Thread(AddressOf Receive)
            reader.IsBackground = True
            reader.Start(stream)
        End Sub

        ''' <summary>Closes the port and, unless called from a DataReceived handler, waits until the
        ''' reader has ended, and with it any handler that runs.</summary>
        Public Sub Close()
            device = Nothing
            If reader IsNot Nothing AndAlso reader IsNot Thread.CurrentThread Then reader.Join()
        End Sub

        Public Sub Write(ByVal data As String)
            Dim stream As FileStream = device
            Dim bytes As Byte() = Text.Encoding.ASCII.GetBytes(data)
            SyncLock stream
                stream.Write(bytes, 0, bytes.Length)
                stream.Flush()
            End SyncLock
        End Sub

        Public Function ReadExisting() As String
            SyncLock received
                Dim data As String = Text.Encoding.ASCII.GetString(received.ToArray())
                received.SetLength(0)
                Return data
            End SyncLock
        End Function

        ''' <summary>
        ''' Runs on its own thread while the port stays open on this stream: collects what arrives
        ''' and raises DataReceived once ReceivedBytesThreshold bytes wait. It polls, so that it sees
        ''' a Close at once and reads nothing meant for the next Open; then it closes the stream.
        ''' </summary>
        Private Sub Receive(ByVal state As Object)
            Dim stream As FileStream = CType(state, FileStream)
            Dim ready As New PollFd With {.fd = stream.SafeFileHandle.DangerousGetHandle().ToInt32(), .events = POLLIN}
            Dim buffer(4095) As Byte
            Do While stream Is device
                If poll(ready, 1, 50) > 0 AndAlso stream Is device Then
                    Dim count As Integer
                    SyncLock stream
                        count = stream.Read(buffer, 0, buffer.Length)
                    End SyncLock
                    ' Nothing to read although poll said so: the device has hung up.
                    If count = 0 Then Exit Do
                    Dim waiting As Long
                    SyncLock received
                        received.Write(buffer, 0, count)
                        waiting = received.Length
                    End SyncLock
                    If waiting >= ReceivedBytesThreshold Then RaiseEvent DataReceived(Me, New SerialDataReceivedEventArgs())
                End If
            Loop
            stream.Close()
        End Sub

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
