' Part of the SQL Server stand-in: writes the tokens of a TDS reply (MS-TDS 2.2.7), little-endian.
Imports System.IO
Imports System.Text

Public Class TokenWriter
    Public Const DONE_TOKEN As Byte = &HFD, DONEPROC_TOKEN As Byte = &HFE, DONEINPROC_TOKEN As Byte = &HFF
    Public Const DONE_MORE As UShort = &H1, DONE_ERROR As UShort = &H2, DONE_COUNT As UShort = &H10, DONE_ATTN As UShort = &H20
    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409 with its comparison flags, sort id 52.
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public ReadOnly Stream As New MemoryStream
    Public ReadOnly W As New BinaryWriter(Stream)
    Public LastError As String

    Public Sub Ucs2(s As String)
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub BVarchar(s As String)
        W.Write(CByte(s.Length))
        Ucs2(s)
    End Sub

    Public Sub Done(token As Byte, status As UShort, curCmd As UShort, count As Long)
        W.Write(token)
        W.Write(status)
        W.Write(curCmd)
        W.Write(count)
    End Sub

    Public Sub ErrorToken(number As Integer, severity As Byte, message As String)
        LastError = message
        Dim body As New TokenWriter
        body.W.Write(number)
        body.W.Write(CByte(1))
        body.W.Write(severity)
        body.W.Write(CUShort(message.Length))
        body.Ucs2(message)
        body.BVarchar("VeldaBex")
        body.BVarchar("")
        body.W.Write(1)
        W.Write(CByte(&HAA))
        W.Write(CUShort(body.Stream.Length))
        W.Write(body.Stream.ToArray())
    End Sub

    ''' <summary>ENVCHANGE with B_VARCHAR values (database, packet size).</summary>
    Public Sub EnvChange(type As Byte, newValue As String, oldValue As String)
        W.Write(CByte(&HE3))
        W.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        W.Write(type)
        BVarchar(newValue)
        BVarchar(oldValue)
    End Sub

    Public Sub CollationChange()
        W.Write(CByte(&HE3))
        W.Write(CUShort(8))
        W.Write(CByte(7))
        W.Write(CByte(5))
        W.Write(Collation)
        W.Write(CByte(0))
    End Sub

    Public Sub LoginAck(program As String)
        W.Write(CByte(&HAD))
        W.Write(CUShort(10 + 2 * program.Length))
        W.Write(CByte(1))
        W.Write(New Byte() {&H74, 0, 0, &H4})
        BVarchar(program)
        W.Write(New Byte() {15, 0, 0, 1})
    End Sub
End Class
