' Stand-in for Microsoft SQL Server: TDS packets and the tokens of its answers.

''' <summary>
''' Builds a TDS message: little-endian numbers, UCS-2 strings, and the tokens the stand-in sends.
''' </summary>
Public Class TokenWriter
    Public ReadOnly Buffer As New MemoryStream
    ' The collation sent with every character column and value (Latin1_General_CI_AS).
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Sub U8(value As Integer)
        Buffer.WriteByte(CByte(value And &HFF))
    End Sub

    Public Sub U16(value As Integer)
        U8(value) : U8(value >> 8)
    End Sub

    Public Sub U32(value As Long)
        Buffer.Write(BitConverter.GetBytes(CUInt(value And &HFFFFFFFFL)))
    End Sub

    Public Sub U64(value As ULong)
        Buffer.Write(BitConverter.GetBytes(value))
    End Sub

    Public Sub Bytes(data As Byte())
        Buffer.Write(data)
    End Sub

    ''' <summary>A string with a one-byte length in characters.</summary>
    Public Sub BVarchar(text As String)
        U8(text.Length) : Bytes(Encoding.Unicode.GetBytes(text))
    End Sub

    ''' <summary>A token with a two-byte length before its body.</summary>
    Public Sub Token(type As Integer, body As Action(Of TokenWriter))
        Dim inner As New TokenWriter
        body(inner)
        U8(type) : U16(CInt(inner.Buffer.Length)) : Bytes(inner.Buffer.ToArray)
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Token(&HE3, Sub(w)
                         w.U8(type) : w.BVarchar(newValue) : w.BVarchar(oldValue)
                     End Sub)
    End Sub

    Public Sub [Error](number As Integer, severity As Integer, message As String, Optional procedure As String = "")
        Token(&HAA, Sub(w)
                         w.U32(number) : w.U8(1) : w.U8(severity)
                         w.U16(message.Length) : w.Bytes(Encoding.Unicode.GetBytes(message))
                         w.BVarchar("SqlServer") : w.BVarchar(procedure) : w.U32(1)
                     End Sub)
    End Sub

    ''' <summary>DONE (&amp;HFD), DONEPROC (&amp;HFE) or DONEINPROC (&amp;HFF) with a row count.</summary>
    Public Sub Done(type As Integer, status As Integer, command As Integer, rows As Long)
        U8(type) : U16(status) : U16(command) : U64(CULng(rows))
    End Sub

    ''' <summary>The TYPE_INFO of a column or value of the given kind: int, bit, float, datetime, xml or nvarchar.</summary>
    Public Sub TypeInfo(kind As String)
        Select Case kind
            Case "int" : U8(&H26) : U8(4)
            Case "bit" : U8(&H68) : U8(1)
            Case "float" : U8(&H6D) : U8(8)
            Case "datetime" : U8(&H6F) : U8(8)
            Case "xml" : U8(&HF1) : U8(0)
            Case Else : U8(&HE7) : U16(8000) : Bytes(Collation)
        End Select
    End Sub

    ''' <summary>A value in the form that TypeInfo(kind) announced; Nothing or DBNull is NULL.</summary>
    Public Sub Value(kind As String, data As Object)
        Dim isNull = data Is Nothing OrElse TypeOf data Is DBNull
        Select Case kind
            Case "int"
                If isNull Then U8(0) Else U8(4) : U32(Convert.ToInt32(data))
            Case "bit"
                If isNull Then U8(0) Else U8(1) : U8(If(Convert.ToBoolean(data), 1, 0))
            Case "float"
                If isNull Then U8(0) Else U8(8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(data)))
            Case "datetime"
                Dim stamp As DateTime
                If isNull OrElse Not DateTime.TryParse(data.ToString, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, stamp) Then
                    U8(0)
                Else
                    U8(8) : U32((stamp.Date - New DateTime(1900, 1, 1)).Days)
                    U32(CLng(Math.Round(stamp.TimeOfDay.TotalMilliseconds * 0.3)))
                End If
            Case "xml"
                If isNull Then
                    U64(ULong.MaxValue)
                Else
                    Dim text = Encoding.Unicode.GetBytes(data.ToString)
                    U64(CULng(text.Length))
                    If text.Length > 0 Then U32(text.Length) : Bytes(text)
                    U32(0)
                End If
            Case Else
                If isNull Then
                    U16(&HFFFF)
                Else
                    Dim text = data.ToString
                    If text.Length > 4000 Then text = text.Substring(0, 4000)
                    U16(text.Length * 2) : Bytes(Encoding.Unicode.GetBytes(text))
                End If
        End Select
    End Sub

    ''' <summary>The kind of column for an SQLite type name (declared, or of the value).</summary>
    Public Shared Function KindOf(typeName As String) As String
        Dim name = typeName.ToUpperInvariant
        If name.Contains("BIT") Then Return "bit"
        If name.Contains("INT") Then Return "int"
        If name.Contains("DATE") OrElse name.Contains("TIME") Then Return "datetime"
        If name.Contains("XML") Then Return "xml"
        If {"REAL", "FLOA", "DOUB", "DEC", "NUM", "MONEY"}.Any(Function(t) name.Contains(t)) Then Return "float"
        Return "nvarchar"
    End Function
End Class

''' <summary>
''' Reads and writes TDS packets on one client's stream.
''' </summary>
Public Class PacketStream
    Public Const PacketSize As Integer = 4096
    Private ReadOnly Stream As Stream
    Private PacketId As Integer = 1

    Public Sub New(stream As Stream)
        Me.Stream = stream
    End Sub

    ''' <summary>Reads one message, joining its packets; Nothing when the client has gone.</summary>
    Public Function Read(ByRef type As Integer) As Byte()
        Dim message As New MemoryStream
        Do
            Dim header = ReadExact(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim body = ReadExact(header(2) * 256 + header(3) - 8)
            If body Is Nothing Then Return Nothing
            message.Write(body)
            If (header(1) And 1) = 1 Then Return message.ToArray
        Loop
    End Function

    Private Function ReadExact(count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim done = 0
        While done < count
            Dim n = Stream.Read(data, done, count - done)
            If n = 0 Then Return Nothing
            done += n
        End While
        Return data
    End Function

    ''' <summary>Sends a message as packets of type 4 (tabular result), the last marked end of message.</summary>
    Public Sub Send(message As TokenWriter)
        Dim data = message.Buffer.ToArray
        Dim offset = 0
        Do
            Dim size = Math.Min(PacketSize - 8, data.Length - offset)
            Dim last = offset + size >= data.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, CByte(PacketId And &HFF), 0}
            PacketId += 1
            Stream.Write(header, 0, 8)
            Stream.Write(data, offset, size)
            offset += size
            If last Then Exit Do
        Loop
        Stream.Flush()
    End Sub
End Class

''' <summary>
''' Reads the values of an RPC request: numbers, strings, and typed parameter values.
''' </summary>
Public Class TokenReader
    Private ReadOnly Data As Byte()
    Public Position As Integer

    Public Sub New(data As Byte(), position As Integer)
        Me.Data = data
        Me.Position = position
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Position >= Data.Length
        End Get
    End Property

    Public Function U8() As Integer
        Position += 1
        Return Data(Position - 1)
    End Function

    Public Function U16() As Integer
        Position += 2
        Return BitConverter.ToUInt16(Data, Position - 2)
    End Function

    Public Function Take(count As Integer) As Byte()
        Position += count
        Return Data.Skip(Position - count).Take(count).ToArray
    End Function

    Public Function UcsString(chars As Integer) As String
        Return Encoding.Unicode.GetString(Take(chars * 2))
    End Function

    ''' <summary>A partially length-prefixed value: chunks until a zero length; Nothing for NULL.</summary>
    Private Function Plp() As Byte()
        If BitConverter.ToUInt64(Take(8), 0) = ULong.MaxValue Then Return Nothing
        Dim value As New MemoryStream
        Do
            Dim size = BitConverter.ToInt32(Take(4), 0)
            If size = 0 Then Return value.ToArray
            value.Write(Take(size))
        Loop
    End Function

    ''' <summary>
    ''' Reads a TYPE_INFO and the value after it, as a value SQLite can bind (DBNull for NULL): the
    ''' int, bit, varchar, nvarchar and xml parameters that the program sends.
    ''' </summary>
    Public Function TypedValue() As Object
        Dim type = U8()
        Select Case type
            Case &H26, &H68 ' INTN, BITN
                U8()
                Dim size = U8()
                If size = 0 Then Return DBNull.Value
                Dim raw = Take(size)
                If type = &H68 Then Return CLng(raw(0))
                Return If(size = 8, BitConverter.ToInt64(raw, 0), CLng(BitConverter.ToInt32(raw, 0)))
            Case &HE7, &HA7 ' NVARCHAR, BIGVARCHR
                Dim maxLength = U16()
                Take(5)
                Dim raw As Byte()
                If maxLength = &HFFFF Then
                    raw = Plp()
                Else
                    Dim size = U16()
                    raw = If(size = &HFFFF, Nothing, Take(size))
                End If
                If raw Is Nothing Then Return DBNull.Value
                Return If(type = &HE7, Encoding.Unicode.GetString(raw), Encoding.Latin1.GetString(raw))
            Case &HF1 ' XML, without a schema collection
                U8()
                Dim raw = Plp()
                If raw Is Nothing Then Return DBNull.Value
                Return Encoding.Unicode.GetString(raw).TrimStart(ChrW(&HFEFF))
            Case Else
                Throw New NotSupportedException("parameter type " & type.ToString("X2") & " is not served")
        End Select
    End Function
End Class
