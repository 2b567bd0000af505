' Part of the SQL Server stand-in: one client connection. It reads TDS messages (MS-TDS 2.2.3) and
' answers PRELOGIN without encryption, LOGIN7 for the one SQL login, SQL batches, RPC calls of
' sp_executesql and attention, with one SQLite connection for the client.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports Microsoft.Data.Sqlite

Public Class TdsSession
    Private Shared NextSpid As Integer = 50
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly Database As String
    Private ReadOnly Login As String
    Private ReadOnly Password As String
    Private ReadOnly Spid As Integer = Threading.Interlocked.Increment(NextSpid)
    Private PacketSize As Integer = 4096
    Private Engine As SqlEngine

    Public Sub New(client As TcpClient, database As String, login As String, password As String)
        Me.Client = client
        Net = client.GetStream()
        Me.Database = database
        Me.Login = login
        Me.Password = password
    End Sub

    Public Sub Run()
        Using db As New SqliteConnection(Database)
            Try
                db.Open()
                Engine = New SqlEngine(db)
                Do
                    Dim type As Byte
                    Dim data = ReadMessage(type)
                    If data Is Nothing OrElse Not Answer(type, data) Then Exit Do
                Loop
            Catch ex As Exception
                Console.Error.WriteLine("connection " & Spid & " closed: " & ex.Message)
            Finally
                Client.Close()
            End Try
        End Using
    End Sub

    ''' <summary>Answers one message; False ends the connection.</summary>
    Private Function Answer(type As Byte, data As Byte()) As Boolean
        Dim out As New TokenWriter
        Select Case type
            Case &H12
                Prelogin(out)
            Case &H10
                Dim size = Login7(data, out)
                Send(out)
                If size = 0 Then Return False
                PacketSize = size
                Return True
            Case &H1
                Dim pos = BitConverter.ToInt32(data, 0)
                Engine.Execute(Encoding.Unicode.GetString(data, pos, data.Length - pos), New List(Of SqliteParameter), out, TokenWriter.DONE_TOKEN)
            Case &H3
                Rpc(data, out)
            Case &H6
                out.Done(TokenWriter.DONE_TOKEN, TokenWriter.DONE_ATTN, 0, 0)
            Case Else
                Return False
        End Select
        Send(out)
        Return True
    End Function

    Private Sub Prelogin(out As TokenWriter)
        ' VERSION, ENCRYPTION (not supported), INSTOPT and MARS (off), each as token, offset, length.
        Dim options = {New Byte() {0, 15, 0, 7, &HD0, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {4, 0}}
        Dim offset = options.Length * 5 + 1
        For Each o In options
            out.W.Write(New Byte() {o(0), CByte(offset >> 8), CByte(offset And &HFF), 0, CByte(o.Length - 1)})
            offset += o.Length - 1
        Next
        out.W.Write(CByte(&HFF))
        For Each o In options
            out.W.Write(o, 1, o.Length - 1)
        Next
    End Sub

    ''' <summary>Checks the SQL login and answers it; returns the packet size, 0 when refused.</summary>
    Private Function Login7(data As Byte(), out As TokenWriter) As Integer
        Dim text = Function(at As Integer) Encoding.Unicode.GetString(data, BitConverter.ToUInt16(data, at), 2 * BitConverter.ToUInt16(data, at + 2))
        Dim user = text(40)
        Dim secret = data.Skip(BitConverter.ToUInt16(data, 44)).Take(4 * BitConverter.ToUInt16(data, 46) \ 2).
            Select(Function(b) CByte(((b Xor &HA5) >> 4) Or (((b Xor &HA5) And &HF) << 4))).ToArray()
        If user <> Login OrElse Encoding.Unicode.GetString(secret) <> Password Then
            out.ErrorToken(18456, 14, "Login failed for user '" & user & "'.")
            out.Done(TokenWriter.DONE_TOKEN, TokenWriter.DONE_ERROR, 0, 0)
            Return 0
        End If
        Dim requested = BitConverter.ToInt32(data, 8)
        Dim catalog = text(68)
        ' An empty database name becomes OPD and any other name is accepted unchecked, whereas SQL
        ' Server uses the login's default database and refuses one it does not have.
        out.EnvChange(1, If(catalog = "", "OPD", catalog), "master")
        out.CollationChange()
        out.EnvChange(4, requested.ToString(), PacketSize.ToString())
        out.LoginAck("Microsoft SQL Server")
        out.Done(TokenWriter.DONE_TOKEN, 0, 0, 0)
        ' The requested packet size is taken as sent, with no bound, whereas SQL Server keeps the
        ' negotiated size within its own limits.
        Return requested
    End Function

    ''' <summary>An RPC call of sp_executesql: the statement, its declarations, then the parameters.</summary>
    Private Sub Rpc(data As Byte(), out As TokenWriter)
        Dim pos = BitConverter.ToInt32(data, 0)
        Dim nameLength = BitConverter.ToUInt16(data, pos)
        Dim procedure = If(nameLength = &HFFFF, BitConverter.ToUInt16(data, pos + 2).ToString(), Encoding.Unicode.GetString(data, pos + 2, 2 * nameLength))
        pos += If(nameLength = &HFFFF, 4, 2 + 2 * nameLength) + 2
        ' Only sp_executesql is run; any other procedure gets the not-found error, even one that
        ' SQL Server would have.
        If procedure <> "10" AndAlso procedure.ToLowerInvariant() <> "sp_executesql" Then
            out.ErrorToken(2812, 16, "Could not find stored procedure '" & procedure & "'.")
            out.Done(TokenWriter.DONEPROC_TOKEN, TokenWriter.DONE_ERROR, 0, 0)
            Return
        End If
        Dim values As New List(Of SqliteParameter)
        Do While pos < data.Length
            Dim name = Encoding.Unicode.GetString(data, pos + 1, 2 * data(pos))
            pos += 2 + 2 * data(pos)
            values.Add(New SqliteParameter(name, ReadValue(data, pos)))
        Loop
        Dim ok = Engine.Execute(values(0).Value, values.Skip(2).ToList(), out, TokenWriter.DONEINPROC_TOKEN, False)
        out.W.Write(CByte(&H79))
        out.W.Write(0)
        out.Done(TokenWriter.DONEPROC_TOKEN, If(ok, 0US, TokenWriter.DONE_ERROR), 0, 0)
    End Sub

    ''' <summary>Reads one parameter's TYPE_INFO and value: int, float, bit, datetime and nvarchar kinds.</summary>
    Private Shared Function ReadValue(data As Byte(), ByRef pos As Integer) As Object
        Dim type = data(pos)
        Select Case type
            Case &H26, &H6D, &H68, &H6F
                Dim length = data(pos + 2)
                pos += 3 + length
                If length = 0 Then Return DBNull.Value
                Dim at = pos - length
                Select Case type
                    Case &H6F : Return SqlEngine.DateText(data, at, length)
                    Case &H6D : Return If(length = 4, BitConverter.ToSingle(data, at), BitConverter.ToDouble(data, at))
                    Case &H68 : Return data(at) <> 0
                    Case Else : Return If(length = 1, data(at), If(length = 2, BitConverter.ToInt16(data, at), If(length = 4, BitConverter.ToInt32(data, at), BitConverter.ToInt64(data, at))))
                End Select
            Case &HE7
                Dim max = BitConverter.ToUInt16(data, pos + 1)
                pos += 8
                If max = &HFFFF Then Return ReadPlp(data, pos)
                Dim length = BitConverter.ToUInt16(data, pos)
                pos += 2
                If length = &HFFFF Then Return DBNull.Value
                pos += length
                Return Encoding.Unicode.GetString(data, pos - length, length)
            Case &H63
                pos += 10
                Dim length = BitConverter.ToInt32(data, pos)
                pos += 4
                If length = -1 Then Return DBNull.Value
                pos += length
                Return Encoding.Unicode.GetString(data, pos - length, length)
        End Select
        Throw New NotSupportedException("parameter type 0x" & type.ToString("X2"))
    End Function

    ''' <summary>A PLP value (nvarchar(max)): total length, then chunks until a zero-length one.</summary>
    Private Shared Function ReadPlp(data As Byte(), ByRef pos As Integer) As Object
        Dim total = BitConverter.ToUInt64(data, pos)
        pos += 8
        If total = ULong.MaxValue Then Return DBNull.Value
        Dim bytes As New MemoryStream
        Do
            Dim chunk = BitConverter.ToInt32(data, pos)
            pos += 4
            If chunk = 0 Then Exit Do
            bytes.Write(data, pos, chunk)
            pos += chunk
        Loop
        Return Encoding.Unicode.GetString(bytes.ToArray())
    End Function

    ''' <summary>Reads the packets of one message until the one marked end of message.</summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim message As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadExactly(body) Then Return Nothing
            message.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return message.ToArray()
    End Function

    Private Function ReadExactly(buffer As Byte()) As Boolean
        Dim done = 0
        Do While done < buffer.Length
            Dim n = Net.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        Loop
        Return True
    End Function

    ''' <summary>Sends the reply as tabular result packets no larger than the packet size.</summary>
    Private Sub Send(out As TokenWriter)
        Dim data = out.Stream.ToArray()
        Dim pos = 0
        Dim id As Byte = 1
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - pos)
            Dim last = pos + size = data.Length
            Dim length = size + 8
            Net.Write(New Byte() {4, If(last, 1, 0), CByte(length >> 8), CByte(length And &HFF), CByte(Spid >> 8), CByte(Spid And &HFF), id, 0}, 0, 8)
            Net.Write(data, pos, size)
            pos += size
            id = CByte((id + 1) And &HFF)
        Loop Until pos = data.Length
    End Sub
End Class
