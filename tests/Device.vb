''' <summary>
''' The device at the other end of the port: a socat pty pair, the program's end linked under /dev
''' so that Combo1 lists it, the device's end read and written by the tests.
''' </summary>
Public Class Device
    Implements IDisposable

    Public Const PortName As String = "/dev/ttyUSB232"
    Private Const DeviceEnd As String = "/tmp/ttyUSB232.device"
    Private ReadOnly socat As Process = Process.Start("socat", "pty,raw,echo=0,link=" & PortName & " pty,raw,echo=0,link=" & DeviceEnd)
    Private ReadOnly sent As New Text.StringBuilder

    Public Sub New()
        SpinWait.SpinUntil(Function() File.Exists(PortName) AndAlso File.Exists(DeviceEnd), 5000)
        Dim reader As New Thread(AddressOf Listen)
        reader.IsBackground = True
        reader.Start()
    End Sub

    ''' <summary>What the program has sent to the device since the last Clear.</summary>
    Public ReadOnly Property Received As String
        Get
            SyncLock sent
                Return sent.ToString()
            End SyncLock
        End Get
    End Property

    Public Sub Clear()
        SyncLock sent
            sent.Clear()
        End SyncLock
    End Sub

    ''' <summary>Sends text from the device to the program.</summary>
    Public Sub Send(ByVal data As String)
        Using output As New FileStream(DeviceEnd, FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
            Dim bytes As Byte() = Text.Encoding.ASCII.GetBytes(data)
            output.Write(bytes, 0, bytes.Length)
        End Using
    End Sub

    ''' <summary>Collects what the program sends, until socat ends.</summary>
    Private Sub Listen()
        Using input As New FileStream(DeviceEnd, FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim buffer(255) As Byte
            Try
                Do
                    Dim count As Integer = input.Read(buffer, 0, buffer.Length)
                    SyncLock sent
                        sent.Append(Text.Encoding.ASCII.GetString(buffer, 0, count))
                    End SyncLock
                Loop
            Catch ended As IOException
            End Try
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        socat.Kill()
        socat.WaitForExit()
        File.Delete(PortName)
        File.Delete(DeviceEnd)
    End Sub
End Class
