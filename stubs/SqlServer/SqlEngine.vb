' Part of the SQL Server stand-in: runs a T-SQL batch on SQLite, statement by statement, and writes
' each statement's result set or row count as TDS tokens, as SQL Server does.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Class SqlEngine
    Public Const DateFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)
    Private ReadOnly Db As SqliteConnection

    Public Sub New(db As SqliteConnection)
        Me.Db = db
    End Sub

    ''' <summary>The few rewrites that T-SQL needs on SQLite.</summary>
    Public Shared Function Rewrite(sql As String) As String
        sql = Regex.Replace(sql, "\[dbo\]\.|\bdbo\.", "", RegexOptions.IgnoreCase)
        sql = Regex.Replace(sql, "\bSCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "\bINT\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER", RegexOptions.IgnoreCase)
    End Function

    ''' <summary>Splits a batch at the semicolons outside quotes, brackets and -- comments.</summary>
    Public Shared Function Split(sql As String) As List(Of String)
        Dim statements As New List(Of String)
        Dim current As New StringBuilder
        Dim closer As Char = Nothing
        Dim i = 0
        Do While i < sql.Length
            Dim c = sql(i)
            If closer <> Nothing Then
                If c = closer Then closer = Nothing
            ElseIf c = "'"c OrElse c = """"c Then
                closer = c
            ElseIf c = "["c Then
                closer = "]"c
            ElseIf c = "-"c AndAlso i + 1 < sql.Length AndAlso sql(i + 1) = "-"c Then
                Do While i < sql.Length AndAlso sql(i) <> vbLf
                    i += 1
                Loop
                Continue Do
            ElseIf c = ";"c Then
                statements.Add(current.ToString())
                current.Clear()
                i += 1
                Continue Do
            End If
            current.Append(c)
            i += 1
        Loop
        statements.Add(current.ToString())
        statements.RemoveAll(Function(s) s.Trim() = "")
        Return statements
    End Function

    ''' <summary>
    ''' Runs the batch, writing one result or count for each statement, each DONE token marked as
    ''' followed by more except the last when final. On a failing statement it writes SQLite's
    ''' message as an ERROR token, stops and returns False.
    ''' </summary>
    Public Function Execute(sql As String, params As List(Of SqliteParameter), out As TokenWriter, doneToken As Byte, Optional final As Boolean = True) As Boolean
        Dim statements = Split(Rewrite(sql))
        For i = 0 To statements.Count - 1
            Dim more As UShort = If(final AndAlso i = statements.Count - 1, 0US, TokenWriter.DONE_MORE)
            Try
                Using cmd = Db.CreateCommand()
                    cmd.CommandText = statements(i)
                    For Each p In params
                        cmd.Parameters.AddWithValue(p.ParameterName, p.Value)
                    Next
                    Using r = cmd.ExecuteReader()
                        If r.FieldCount > 0 Then
                            out.Done(doneToken, more Or TokenWriter.DONE_COUNT, &HC1US, WriteResult(r, out))
                        Else
                            Dim curCmd = Array.IndexOf({"INSERT", "DELETE", "UPDATE"}, FirstWord(statements(i)))
                            If curCmd < 0 Then
                                out.Done(doneToken, more, 0, 0)
                            Else
                                out.Done(doneToken, more Or TokenWriter.DONE_COUNT, CUShort(&HC3 + curCmd), r.RecordsAffected)
                            End If
                        End If
                    End Using
                End Using
            Catch ex As SqliteException
                out.ErrorToken(50000, 16, ex.Message)
                out.Done(doneToken, TokenWriter.DONE_ERROR Or If(final, 0US, TokenWriter.DONE_MORE), 0, 0)
                Return False
            End Try
        Next
        If statements.Count = 0 AndAlso final Then out.Done(doneToken, 0, 0, 0)
        Return True
    End Function

    Private Shared Function FirstWord(statement As String) As String
        Return Regex.Match(statement, "\w+").Value.ToUpperInvariant()
    End Function

    ''' <summary>
    ''' Writes COLMETADATA and the ROW tokens. Integer columns go out as bigint, date and time
    ''' columns as datetime, real ones as float and the rest as nvarchar(max). Returns the rows.
    ''' </summary>
    Private Function WriteResult(r As SqliteDataReader, out As TokenWriter) As Integer
        Dim declared = Enumerable.Range(0, r.FieldCount).Select(Function(c) r.GetDataTypeName(c)).ToArray()
        Dim rows As New List(Of Object())
        Do While r.Read()
            Dim values(r.FieldCount - 1) As Object
            r.GetValues(values)
            rows.Add(values)
        Loop
        Dim kinds(r.FieldCount - 1) As Char
        Dim w = out.W
        w.Write(CByte(&H81))
        w.Write(CUShort(r.FieldCount))
        For c = 0 To r.FieldCount - 1
            kinds(c) = Kind(declared(c))
            w.Write(0)
            w.Write(&H1US)
            Select Case kinds(c)
                Case "I"c : w.Write(New Byte() {&H26, 8})
                Case "D"c : w.Write(New Byte() {&H6F, 8})
                Case "F"c : w.Write(New Byte() {&H6D, 8})
                Case Else
                    w.Write(CByte(&HE7))
                    w.Write(&HFFFFUS)
                    w.Write(TokenWriter.Collation)
            End Select
            out.BVarchar(r.GetName(c))
        Next
        For Each values In rows
            w.Write(CByte(&HD1))
            For c = 0 To values.Length - 1
                Dim v = values(c)
                If kinds(c) = "S"c Then
                    If IsDBNull(v) Then
                        w.Write(ULong.MaxValue)
                    Else
                        Dim bytes = Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
                        w.Write(CULng(bytes.Length))
                        If bytes.Length > 0 Then
                            w.Write(bytes.Length)
                            w.Write(bytes)
                        End If
                        w.Write(0)
                    End If
                ElseIf IsDBNull(v) Then
                    w.Write(CByte(0))
                Else
                    w.Write(CByte(8))
                    Select Case kinds(c)
                        Case "I"c : w.Write(Convert.ToInt64(v))
                        Case "F"c : w.Write(Convert.ToDouble(v))
                        Case "D"c
                            Dim d = DateTime.Parse(Convert.ToString(v), CultureInfo.InvariantCulture)
                            w.Write(CInt((d.Date - BaseDate).TotalDays))
                            w.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                    End Select
                End If
            Next
        Next
        Return rows.Count
    End Function

    ''' <summary>The column's kind from its declared type, or for an expression from its value's type.</summary>
    Private Shared Function Kind(declared As String) As Char
        declared = declared.ToUpperInvariant()
        If declared.Contains("INT") Then Return "I"c
        If declared.Contains("DATE") OrElse declared.Contains("TIME") Then Return "D"c
        If declared.Contains("REAL") OrElse declared.Contains("FLOA") OrElse declared.Contains("DOUB") Then Return "F"c
        Return "S"c
    End Function

    ''' <summary>A DATETIMN value from the client (smalldatetime in 4 bytes, datetime in 8) as stored text.</summary>
    Public Shared Function DateText(data As Byte(), pos As Integer, length As Integer) As String
        Dim d As DateTime
        If length = 4 Then
            d = BaseDate.AddDays(BitConverter.ToUInt16(data, pos)).AddMinutes(BitConverter.ToUInt16(data, pos + 2))
        Else
            d = BaseDate.AddDays(BitConverter.ToInt32(data, pos)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(data, pos + 4) / 0.3))
        End If
        Return d.ToString(DateFormat, CultureInfo.InvariantCulture)
    End Function
End Class
