' Stand-in for System.IO.Ports.SerialPort and the M-Bus meter on its line: these machines have no
' serial port and no meter, and Mono's SerialPort can't reach a stand-in device. Its one port, COM1,
' is wired to one meter (MBusMeter). Bytes take line time, 11 bits a byte at BaudRate.
Imports System.Diagnostics
Imports System.Threading

Namespace Global.System.IO.Ports
    Public Class SerialPort
        Implements IDisposable

        Private Shared ReadOnly clock As Stopwatch = Stopwatch.StartNew()
        ''' <summary>Bytes on their way to the port, each with the time (ms) it arrives.</summary>
        Private ReadOnly incoming As New Queue(Of KeyValuePair(Of Double, Byte))
        Private lineFree As Double

        Public Property PortName As String = "COM1"
        Public Property BaudRate As Integer = 9600
        Public Property Parity As Parity
        Public Property StopBits As StopBits = StopBits.One
        Public Property DataBits As Integer = 8
        Public Property Handshake As Handshake
        Public Property ReadTimeout As Integer = -1
        Public Property ReceivedBytesThreshold As Integer = 1
        Public Property DiscardNull As Boolean
        Public ReadOnly Property IsOpen As Boolean

        Public Shared Function GetPortNames() As String()
            Return {"COM1"}
        End Function

        Public Sub Open()
            If IsOpen Then Throw New InvalidOperationException("The port is already open.")
            If PortName <> "COM1" Then Throw New IOException("The port '" & PortName & "' does not exist.")
            _IsOpen = True
        End Sub

        Public Sub Close()
            _IsOpen = False
            SyncLock incoming
                incoming.Clear()
            End SyncLock
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Private Function ByteTime() As Double
            Return 11000.0 / BaudRate
        End Function

        ''' <summary>Sends the bytes; the meter hears them at the end of their line time and its
        ''' reply, if any, comes byte by byte after its response delay.</summary>
        Public Sub Write(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer)
            If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
            Dim frame(count - 1) As Byte
            Array.Copy(buffer, offset, frame, 0, count)
            lineFree = Math.Max(lineFree, clock.Elapsed.TotalMilliseconds) + count * ByteTime()
            Dim meter As MBusMeter = MBusMeter.Current
            If BaudRate <> meter.BaudRate Then Return
            Dim reply() As Byte = meter.Receive(frame)
            If reply Is Nothing Then Return
            Dim t As Double = lineFree + meter.ResponseDelay
            SyncLock incoming
                For Each b As Byte In reply
                    t += ByteTime()
                    incoming.Enqueue(New KeyValuePair(Of Double, Byte)(t, b))
                Next
            End SyncLock
        End Sub

        Public ReadOnly Property BytesToRead As Integer
            Get
                Dim now As Double = clock.Elapsed.TotalMilliseconds
                SyncLock incoming
                    Return incoming.Where(Function(p) p.Key <= now).Count()
                End SyncLock
            End Get
        End Property

        Public Function Read(ByVal buffer() As Byte, ByVal offset As Integer, ByVal count As Integer) As Integer
            Dim n As Integer = Math.Min(count, BytesToRead)
            SyncLock incoming
                For i As Integer = 0 To n - 1
                    buffer(offset + i) = incoming.Dequeue().Value
                Next
            End SyncLock
            Return n
        End Function

        ''' <summary>Waits for the next byte up to ReadTimeout.</summary>
        Public Function ReadByte() As Integer
            If Not IsOpen Then Throw New InvalidOperationException("The port is closed.")
            Dim deadline As Double = clock.Elapsed.TotalMilliseconds + If(ReadTimeout < 0, Double.MaxValue, ReadTimeout)
            Do
                SyncLock incoming
                    If incoming.Count > 0 AndAlso incoming.Peek().Key <= clock.Elapsed.TotalMilliseconds Then
                        Return incoming.Dequeue().Value
                    End If
                End SyncLock
                If clock.Elapsed.TotalMilliseconds >= deadline Then Throw New TimeoutException("The operation has timed out.")
                Thread.Sleep(1)
            Loop
        End Function

        Public Sub DiscardInBuffer()
            Dim now As Double = clock.Elapsed.TotalMilliseconds
            SyncLock incoming
                While incoming.Count > 0 AndAlso incoming.Peek().Key <= now
                    incoming.Dequeue()
                End While
            End SyncLock
        End Sub
    End Class

    ''' <summary>
    ''' One M-Bus meter with its state. It checks each frame's checksum and answers from its state: E5
    ''' to a reset, a write or an address or baud change, the 43-byte data reply to a request. It
    ''' answers its primary address and 254; 255 reaches it but is never answered.
    ''' </summary>
    Public Class MBusMeter
        ''' <summary>The meter on COM1's line.</summary>
        Public Shared Current As New MBusMeter()
        Public PrimaryAddress As Byte = 1
        Public BaudRate As Integer = 2400
        Public Identification As Integer = 12345678
        Public Manufacturer As String = "ABC"
        Public Generation As Byte = 1
        Public Medium As Byte = 7
        Public AccessCounter As Byte
        Public Status As Byte
        Public Vif1 As Byte = &H13
        Public Vif2 As Byte = &H13
        Public Counter1 As Integer
        Public Counter2 As Integer
        Public Multipliers() As Byte = {1, 1, 1, 1}
        Public ResponseDelay As Double = 50

        Private Shared Function Sum(ByVal f() As Byte, ByVal first As Integer, ByVal last As Integer) As Byte
            Dim s As Integer
            For i As Integer = first To last
                s += f(i)
            Next
            Return CByte(s And &HFF)
        End Function

        ''' <summary>Four BCD bytes of an 8-digit number, low byte first.</summary>
        Private Shared Function ToBcd(ByVal n As Integer) As Byte()
            Dim b(3) As Byte
            For i As Integer = 0 To 3
                b(i) = CByte((n Mod 10) + ((n \ 10) Mod 10) * 16)
                n \= 100
            Next
            Return b
        End Function

        Private Shared Function FromBcd(ByVal f() As Byte, ByVal first As Integer) As Integer
            Dim n As Integer
            For i As Integer = first + 3 To first Step -1
                n = n * 100 + (f(i) >> 4) * 10 + (f(i) And &HF)
            Next
            Return n
        End Function

        ''' <summary>Takes one frame and returns the reply, or Nothing for silence.</summary>
        Public Function Receive(ByVal f() As Byte) As Byte()
            Dim ack() As Byte = {&HE5}
            Dim address As Byte
            If f.Length = 5 AndAlso f(0) = &H10 AndAlso f(4) = &H16 AndAlso f(3) = Sum(f, 1, 2) Then
                address = f(2)
                If address <> PrimaryAddress AndAlso address < 254 Then Return Nothing
                Dim reply() As Byte = Nothing
                If f(1) = &H40 Then
                    reply = ack
                ElseIf f(1) = &H5B Or f(1) = &H7B Then
                    reply = DataReply()
                End If
                Return If(address = 255, Nothing, reply)
            End If
            If f.Length < 9 OrElse f(0) <> &H68 OrElse f(3) <> &H68 OrElse f(1) <> f(2) OrElse f.Length <> f(1) + 6 _
                OrElse f(f.Length - 1) <> &H16 OrElse f(f.Length - 2) <> Sum(f, 4, f.Length - 3) Then Return Nothing
            address = f(5)
            If address <> PrimaryAddress AndAlso address < 254 Then Return Nothing
            If f.Length = 43 AndAlso f(6) = &H51 Then
                Identification = FromBcd(f, 12)
                Medium = f(19)
                Vif1 = f(22)
                Counter1 = FromBcd(f, 23)
                Vif2 = f(30)
                Counter2 = FromBcd(f, 31)
                Multipliers = {f(37), f(38), f(39), f(40)}
                If f(9) <> 255 Then PrimaryAddress = f(9)
            ElseIf f.Length = 12 AndAlso f(6) = &H51 AndAlso f(8) = &H7A Then
                PrimaryAddress = f(9)
            ElseIf f.Length = 9 AndAlso f(6) = &HB8 Then
                BaudRate = 300
            ElseIf f.Length = 9 AndAlso f(6) = &HBB Then
                BaudRate = 2400
            ElseIf f.Length = 9 AndAlso f(6) = &HBD Then
                BaudRate = 9600
            Else
                Return Nothing
            End If
            Return If(address = 255, Nothing, ack)
        End Function

        ''' <summary>The 43-byte RSP_UD: header, address, CI 72, identification, manufacturer,
        ''' generation, medium, access counter, status, signature, the two counter records and the
        ''' multipliers, checksum and stop.</summary>
        Private Function DataReply() As Byte()
            AccessCounter = CByte((AccessCounter + 1) And &HFF)
            Dim m As Integer = ((AscW(Manufacturer(0)) - 64) << 10) Or ((AscW(Manufacturer(1)) - 64) << 5) Or (AscW(Manufacturer(2)) - 64)
            Dim r As New List(Of Byte) From {&H68, &H25, &H25, &H68, &H8, PrimaryAddress, &H72}
            r.AddRange(ToBcd(Identification))
            r.AddRange({CByte(m And &HFF), CByte(m >> 8), Generation, Medium, AccessCounter, Status, 0, 0, &H8C, &H40, Vif1})
            r.AddRange(ToBcd(Counter1))
            r.AddRange({&H8C, &H80, &H40, Vif2})
            r.AddRange(ToBcd(Counter2))
            r.AddRange({&HF, &HA0})
            r.AddRange(Multipliers)
            r.Add(0)
            r.Add(Sum(r.ToArray(), 4, 40))
            r.Add(&H16)
            Return r.ToArray()
        End Function
    End Class
End Namespace
