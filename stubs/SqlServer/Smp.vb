' Stand-in for SQL Server: MARS, the Session Multiplex Protocol (SMP) that carries several TDS sessions over one
' connection. Each SMP packet has a 16-byte header: SMID 0x53, FLAGS (SYN 1, ACK 2, FIN 4, DATA 8), SID, LENGTH,
' SEQNUM, WNDW (little-endian).
Imports System.IO
Imports System.Threading

''' <summary>A connection that speaks SMP: opens a session for each SYN and runs its TDS message stream on its own thread.</summary>
Public Class SmpConnection
    Private ReadOnly net As Stream
    Private ReadOnly sessions As New Dictionary(Of UShort, SmpSession)
    Private ReadOnly threads As New List(Of Thread)

    Public Sub New(net As Stream)
        Me.net = net
    End Sub

    Private Function ReadFully(buf As Byte()) As Boolean
        Dim got = 0
        While got < buf.Length
            Dim n = net.Read(buf, got, buf.Length - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>Reads SMP packets until the client closes the connection; serve answers the TDS messages of one session.</summary>
    Public Sub Run(serve As Action(Of Stream))
        Dim hdr(15) As Byte
        Try
            While ReadFully(hdr) AndAlso hdr(0) = &H53
                Dim sid = BitConverter.ToUInt16(hdr, 2), seq = BitConverter.ToUInt32(hdr, 8)
                Dim data(BitConverter.ToInt32(hdr, 4) - 17) As Byte
                If data.Length > 0 AndAlso Not ReadFully(data) Then Exit While
                Dim s As SmpSession = Nothing
                If hdr(1) = 1 Then
                    s = Open(sid, serve)
                ElseIf Not sessions.TryGetValue(sid, s) Then
                    Continue While
                End If
                s.Window(BitConverter.ToUInt32(hdr, 12))
                If hdr(1) = 8 AndAlso s.Received(data, seq) Then Send(2, s, data, 0, 0)
                If hdr(1) = 4 Then sessions.Remove(sid) : s.Finish(True)
            End While
        Catch ex As IOException
        Finally
            For Each s In sessions.Values : s.Finish() : Next
            For Each th In threads : th.Join() : Next
        End Try
    End Sub

    Private Function Open(sid As UShort, serve As Action(Of Stream)) As SmpSession
        Dim s As New SmpSession(Me)
        s.Id = sid
        sessions(sid) = s
        Dim th As New Thread(Sub() serve(s)) With {.IsBackground = True}
        threads.Add(th)
        th.Start()
        Return s
    End Function

    ''' <summary>Sends one SMP packet of a session: DATA takes the next sequence number, ACK and FIN repeat the last one.</summary>
    Public Sub Send(flags As Byte, s As SmpSession, data As Byte(), offset As Integer, count As Integer)
        Dim p(15 + count) As Byte
        If flags = 8 Then s.SendSeq += 1UI
        s.Advertised = s.RecvSeq + SmpSession.WindowSize
        p(0) = &H53 : p(1) = flags
        BitConverter.GetBytes(s.Id).CopyTo(p, 2)
        BitConverter.GetBytes(16 + count).CopyTo(p, 4)
        BitConverter.GetBytes(s.SendSeq).CopyTo(p, 8)
        BitConverter.GetBytes(s.Advertised).CopyTo(p, 12)
        Array.Copy(data, offset, p, 16, count)
        SyncLock net
            net.Write(p, 0, p.Length)
            net.Flush()
        End SyncLock
    End Sub
End Class

''' <summary>One SMP session seen as a stream: reads the client's DATA packets in order, writes each TDS packet as one
''' DATA packet once the client's window allows it.</summary>
Public Class SmpSession
    Inherits Stream
    Public Const WindowSize As UInteger = 4
    Public Id As UShort
    Public SendSeq As UInteger          ' last DATA sequence number sent
    Public RecvSeq As UInteger          ' last DATA sequence number received
    Public Advertised As UInteger = WindowSize
    Private clientWindow As UInteger = WindowSize
    Private closed As Boolean
    Private ReadOnly incoming As New Queue(Of Byte())
    Private current As Byte() = {}
    Private pos As Integer
    Private ReadOnly connection As SmpConnection

    Public Sub New(connection As SmpConnection)
        Me.connection = connection
    End Sub

    ''' <summary>Queues a DATA packet; True when the client is near the end of the window and wants an ACK.</summary>
    Public Function Received(data As Byte(), seq As UInteger) As Boolean
        SyncLock Me
            incoming.Enqueue(data) : RecvSeq = seq
            Monitor.PulseAll(Me)
        End SyncLock
        Return CLng(Advertised) - seq <= 2
    End Function

    ''' <summary>The client's WNDW: DATA packets may be sent while their sequence number stays below it.</summary>
    Public Sub Window(highWater As UInteger)
        SyncLock Me
            clientWindow = highWater : Monitor.PulseAll(Me)
        End SyncLock
    End Sub

    ''' <summary>Ends the session (fin: answers the client's FIN with a FIN).</summary>
    Public Sub Finish(Optional fin As Boolean = False)
        SyncLock Me
            closed = True : Monitor.PulseAll(Me)
            If fin Then connection.Send(4, Me, {}, 0, 0)
        End SyncLock
    End Sub

    Public Overrides Function Read(buffer() As Byte, offset As Integer, count As Integer) As Integer
        SyncLock Me
            While pos >= current.Length
                If incoming.Count > 0 Then
                    current = incoming.Dequeue() : pos = 0
                ElseIf closed Then
                    Return 0
                Else
                    Monitor.Wait(Me)
                End If
            End While
            Dim n = Math.Min(count, current.Length - pos)
            Array.Copy(current, pos, buffer, offset, n)
            pos += n
            Return n
        End SyncLock
    End Function

    Public Overrides Sub Write(buffer() As Byte, offset As Integer, count As Integer)
        SyncLock Me
            While SendSeq + 1UI >= clientWindow AndAlso Not closed
                Monitor.Wait(Me)
            End While
            If closed Then Throw New IOException("MARS session " & Id & " closed")
            connection.Send(8, Me, buffer, offset, count)
        End SyncLock
    End Sub

    Public Overrides Sub Flush()
    End Sub
    Public Overrides ReadOnly Property CanRead As Boolean = True
    Public Overrides ReadOnly Property CanWrite As Boolean = True
    Public Overrides ReadOnly Property CanSeek As Boolean = False
    Public Overrides ReadOnly Property Length As Long
        Get
            Throw New NotSupportedException()
        End Get
    End Property
    Public Overrides Property Position As Long
        Get
            Throw New NotSupportedException()
        End Get
        Set(value As Long)
            Throw New NotSupportedException()
        End Set
    End Property
    Public Overrides Function Seek(offset As Long, origin As SeekOrigin) As Long
        Throw New NotSupportedException()
    End Function
    Public Overrides Sub SetLength(value As Long)
        Throw New NotSupportedException()
    End Sub
End Class
