' Stand-in for SQL Server, not a real one: a small TDS server that hands the work to PostgreSQL.
' This file: TDS wire helpers (packets, tokens) and the few data types the project sends and reads:
' int (INTN), bit (BITN), float (FLTN), decimal/numeric (DECIMALN/NUMERICN), smallmoney/money (MONEYN),
' datetime (DATETIMN), varchar/nvarchar and varbinary, incl. max (PLP).

''' <summary>The TYPE_INFO of a column, parameter or return value.</summary>
Public Class TypeInfo
    Public Const INTN As Byte = &H26, BITN As Byte = &H68, FLTN As Byte = &H6D, DECIMALN As Byte = &H6A
    Public Const NUMERICN As Byte = &H6C, MONEYN As Byte = &H6E, DATETIMN As Byte = &H6F
    Public Const BIGVARBIN As Byte = &HA5, BIGVARCHR As Byte = &HA7, BIGBINARY As Byte = &HAD
    Public Const BIGCHAR As Byte = &HAF, NVARCHAR As Byte = &HE7, NCHAR As Byte = &HEF
    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, case/width/kana insensitive, sort id 52 (code page 1252).
    Public Shared ReadOnly DefaultCollation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(1252)

    Public Type As Byte
    Public MaxLen As Integer
    Public Precision As Byte
    Public Scale As Byte
    Public Collation As Byte() = DefaultCollation

    Public Sub New(type As Byte, maxLen As Integer, Optional precision As Byte = 0, Optional scale As Byte = 0)
        Me.Type = type : Me.MaxLen = maxLen : Me.Precision = precision : Me.Scale = scale
    End Sub

    ''' <summary>Types with a 2-byte maximum length (0xFFFF: max, sent as PLP).</summary>
    Public ReadOnly Property IsUShortLen As Boolean
        Get
            Return Type = BIGVARBIN OrElse Type = BIGBINARY OrElse IsChar
        End Get
    End Property

    Public ReadOnly Property IsChar As Boolean
        Get
            Return Type = BIGVARCHR OrElse Type = BIGCHAR OrElse Type = NVARCHAR OrElse Type = NCHAR
        End Get
    End Property

    Public ReadOnly Property IsPlp As Boolean
        Get
            Return IsUShortLen AndAlso MaxLen = &HFFFF
        End Get
    End Property

    Public ReadOnly Property IsUnicode As Boolean
        Get
            Return Type = NVARCHAR OrElse Type = NCHAR
        End Get
    End Property

    Public ReadOnly Property IsDecimal As Boolean
        Get
            Return Type = DECIMALN OrElse Type = NUMERICN
        End Get
    End Property

    ''' <summary>The PostgreSQL type a value of this TDS type travels as.</summary>
    Public Function PgType() As NpgsqlTypes.NpgsqlDbType
        Select Case Type
            Case INTN : Return If(MaxLen = 8, NpgsqlTypes.NpgsqlDbType.Bigint, NpgsqlTypes.NpgsqlDbType.Integer)
            Case BITN : Return NpgsqlTypes.NpgsqlDbType.Boolean
            Case FLTN : Return NpgsqlTypes.NpgsqlDbType.Double
            Case DECIMALN, NUMERICN, MONEYN : Return NpgsqlTypes.NpgsqlDbType.Numeric
            Case DATETIMN : Return NpgsqlTypes.NpgsqlDbType.Timestamp
            Case BIGVARBIN, BIGBINARY : Return NpgsqlTypes.NpgsqlDbType.Bytea
            Case Else : Return NpgsqlTypes.NpgsqlDbType.Text
        End Select
    End Function

    ''' <summary>The TDS type a PostgreSQL result column is sent as.</summary>
    Public Shared Function ForClrType(t As System.Type, numericScale As Integer?) As TypeInfo
        ' Short and Byte columns are both described as 4-byte int, and Single as 8-byte float. SQL
        ' Server would describe smallint, tinyint and real columns with their own sizes.
        If t Is GetType(Integer) OrElse t Is GetType(Short) OrElse t Is GetType(Byte) Then Return New TypeInfo(INTN, 4)
        If t Is GetType(Long) Then Return New TypeInfo(INTN, 8)
        If t Is GetType(Boolean) Then Return New TypeInfo(BITN, 1)
        If t Is GetType(Double) OrElse t Is GetType(Single) Then Return New TypeInfo(FLTN, 8)
        ' When no scale is known, a decimal column is described with precision 38 and scale 4. SQL
        ' Server instead describes each column with its own declared precision and scale.
        If t Is GetType(Decimal) Then Return New TypeInfo(DECIMALN, 17, 38, CByte(If(numericScale, 4)))
        If t Is GetType(DateTime) Then Return New TypeInfo(DATETIMN, 8)
        If t Is GetType(Byte()) Then Return New TypeInfo(BIGVARBIN, &HFFFF)
        Return New TypeInfo(NVARCHAR, &HFFFF)
    End Function
End Class

''' <summary>Reads TDS data from one message's payload.</summary>
Public Class TdsIn
    Private ReadOnly b As Byte()
    Public Pos As Integer

    Public Sub New(data As Byte())
        b = data
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= b.Length
        End Get
    End Property

    Public Function U8() As Byte
        Pos += 1
        Return b(Pos - 1)
    End Function

    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(b, Pos - 2)
    End Function

    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(b, Pos - 4)
    End Function

    Public Function I64() As Long
        Pos += 8
        Return BitConverter.ToInt64(b, Pos - 8)
    End Function

    Public Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(b, Pos, r, 0, n)
        Pos += n
        Return r
    End Function

    Public Function UStr(chars As Integer) As String
        Pos += chars * 2
        Return Encoding.Unicode.GetString(b, Pos - chars * 2, chars * 2)
    End Function

    Public Function BVarChar() As String
        Return UStr(U8())
    End Function

    ''' <summary>Skips ALL_HEADERS at the start of a batch, RPC or transaction manager request and
    ''' returns the transaction descriptor found there (0 if none).</summary>
    Public Function SkipAllHeaders() As Long
        Dim start = Pos, total = I32(), descriptor As Long = 0
        Do While Pos < start + total
            Dim hstart = Pos, hlen = I32(), htype = U16()
            If htype = 2 Then descriptor = I64()
            Pos = hstart + hlen
        Loop
        Return descriptor
    End Function

    Public Function ReadTypeInfo() As TypeInfo
        Dim t = U8()
        Dim ti As TypeInfo
        If t = TypeInfo.BIGVARBIN OrElse t = TypeInfo.BIGBINARY OrElse t = TypeInfo.BIGVARCHR OrElse
           t = TypeInfo.BIGCHAR OrElse t = TypeInfo.NVARCHAR OrElse t = TypeInfo.NCHAR Then
            ti = New TypeInfo(t, U16())
            If ti.IsChar Then ti.Collation = Bytes(5)
        ElseIf t = TypeInfo.DECIMALN OrElse t = TypeInfo.NUMERICN Then
            ti = New TypeInfo(t, U8())
            ti.Precision = U8()
            ti.Scale = U8()
        ElseIf t = TypeInfo.INTN OrElse t = TypeInfo.BITN OrElse t = TypeInfo.FLTN OrElse
               t = TypeInfo.MONEYN OrElse t = TypeInfo.DATETIMN Then
            ti = New TypeInfo(t, U8())
        Else
            ' Any other parameter type, such as date, time, uniqueidentifier or xml, fails the
            ' request with this exception. SQL Server accepts those types as parameters.
            Throw New NotSupportedException("The SQL Server stand-in does not take parameters of TDS type 0x" & t.ToString("X2"))
        End If
        Return ti
    End Function

    ''' <summary>Reads one value of the given type (DBNull for NULL).</summary>
    Public Function ReadValue(ti As TypeInfo) As Object
        Dim data As Byte()
        If ti.IsPlp Then
            Dim total = I64()
            If total = -1 Then Return DBNull.Value
            Dim ms As New MemoryStream()
            Do
                Dim chunk = I32()
                If chunk = 0 Then Exit Do
                ms.Write(b, Pos, chunk)
                Pos += chunk
            Loop
            data = ms.ToArray()
        ElseIf ti.IsUShortLen Then
            Dim n = U16()
            If n = &HFFFF Then Return DBNull.Value
            data = Bytes(n)
        Else
            Dim n = U8()
            If n = 0 Then Return DBNull.Value
            data = Bytes(n)
        End If
        Select Case ti.Type
            Case TypeInfo.INTN
                Select Case data.Length
                    Case 1 : Return CInt(data(0))
                    Case 2 : Return CInt(BitConverter.ToInt16(data, 0))
                    Case 4 : Return BitConverter.ToInt32(data, 0)
                    Case Else : Return BitConverter.ToInt64(data, 0)
                End Select
            Case TypeInfo.BITN : Return data(0) <> 0
            Case TypeInfo.FLTN : Return If(data.Length = 4, CDbl(BitConverter.ToSingle(data, 0)), BitConverter.ToDouble(data, 0))
            Case TypeInfo.DECIMALN, TypeInfo.NUMERICN
                Dim mag(15) As Byte
                Array.Copy(data, 1, mag, 0, data.Length - 1)
                Return New Decimal(BitConverter.ToInt32(mag, 0), BitConverter.ToInt32(mag, 4), BitConverter.ToInt32(mag, 8), data(0) = 0, ti.Scale)
            Case TypeInfo.MONEYN
                If data.Length = 4 Then Return BitConverter.ToInt32(data, 0) / 10000D
                Return ((CLng(BitConverter.ToInt32(data, 0)) << 32) Or BitConverter.ToUInt32(data, 4)) / 10000D
            Case TypeInfo.DATETIMN
                If data.Length = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(data, 4) * 10 / 3.0))
            Case TypeInfo.BIGVARBIN, TypeInfo.BIGBINARY : Return data
            Case Else
                Return If(ti.IsUnicode, Encoding.Unicode.GetString(data), TypeInfo.Latin1.GetString(data))
        End Select
    End Function
End Class

''' <summary>Builds one TDS response message (a token stream).</summary>
Public Class TdsOut
    Public ReadOnly Ms As New MemoryStream()
    Public Const TokDone As Byte = &HFD, TokDoneProc As Byte = &HFE, TokDoneInProc As Byte = &HFF
    Public Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10, DoneAttn As Integer = &H20
    Public Const CmdSelect As Integer = &HC1, CmdUpdate As Integer = &HC5

    Public Sub U8(v As Integer)
        Ms.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        Bytes(BitConverter.GetBytes(CUShort(v And &HFFFF)))
    End Sub

    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub Bytes(v As Byte())
        Ms.Write(v, 0, v.Length)
    End Sub

    Public Sub BVarChar(s As String)
        U8(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub UsVarChar(s As String)
        U16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>A token whose body starts with its 2-byte length.</summary>
    Private Sub Sized(token As Byte, body As TdsOut)
        U8(token)
        U16(CInt(body.Ms.Length))
        Bytes(body.Ms.ToArray())
    End Sub

    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        U8(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Dim body As New TdsOut()
        body.U8(type) : body.BVarChar(newValue) : body.BVarChar(oldValue)
        Sized(&HE3, body)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        Dim body As New TdsOut()
        body.U8(type)
        body.U8(newValue.Length) : body.Bytes(newValue)
        body.U8(oldValue.Length) : body.Bytes(oldValue)
        Sized(&HE3, body)
    End Sub

    ''' <summary>ERROR (class 11 and up) or INFO token.</summary>
    Public Sub Message(number As Integer, cls As Integer, text As String)
        Dim body As New TdsOut()
        body.I32(number) : body.U8(1) : body.U8(cls)
        ' The server name is fixed as SQLEXPRESS, the procedure name is empty, and state and line
        ' number are both 1. SQL Server reports its own instance name and the actual procedure and
        ' line.
        body.UsVarChar(text) : body.BVarChar("SQLEXPRESS") : body.BVarChar("") : body.I32(1)
        Sized(CByte(If(cls > 10, &HAA, &HAB)), body)
    End Sub

    Public Sub LoginAck(progName As String)
        Dim body As New TdsOut()
        body.U8(1)
        ' The acknowledgement always claims TDS 7.4 and version 15.0.2000, whatever the client
        ' asked for. SQL Server acknowledges the version it negotiated with the client.
        body.Bytes({&H74, 0, 0, 4}) ' TDS 7.4
        body.BVarChar(progName)
        body.Bytes({15, 0, &H7, &HD0}) ' 15.0.2000
        Sized(&HAD, body)
    End Sub

    Public Sub ReturnStatus(v As Integer)
        U8(&H79) : I32(v)
    End Sub

    Public Sub WriteTypeInfo(ti As TypeInfo)
        U8(ti.Type)
        If ti.IsUShortLen Then
            U16(ti.MaxLen)
            If ti.IsChar Then Bytes(ti.Collation)
        ElseIf ti.IsDecimal Then
            U8(ti.MaxLen) : U8(ti.Precision) : U8(ti.Scale)
        Else
            U8(ti.MaxLen)
        End If
    End Sub

    Public Sub ColMetadata(names As IList(Of String), types As IList(Of TypeInfo))
        U8(&H81) : U16(names.Count)
        For i = 0 To names.Count - 1
            ' Every column gets user type 0 and is marked nullable. SQL Server sets these fields
            ' per column from the column's definition.
            I32(0) : U16(&H9) ' user type; flags: nullable, updateable unknown
            WriteTypeInfo(types(i))
            BVarChar(names(i))
        Next
    End Sub

    Public Sub Row(types As IList(Of TypeInfo), values As Object())
        U8(&HD1)
        For i = 0 To types.Count - 1
            Value(types(i), values(i))
        Next
    End Sub

    Public Sub ReturnValue(ordinal As Integer, name As String, ti As TypeInfo, v As Object)
        U8(&HAC) : U16(ordinal) : BVarChar(name) : U8(1) : I32(0) : U16(&H9)
        WriteTypeInfo(ti)
        Value(ti, v)
    End Sub

    ''' <summary>Writes one value in the given type (the value is converted to it; Nothing/DBNull is NULL).</summary>
    Public Sub Value(ti As TypeInfo, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        If ti.IsUShortLen Then
            Dim data As Byte() = Nothing
            If Not isNull Then
                If ti.IsChar Then
                    Dim s = If(TypeOf v Is Byte(), BitConverter.ToString(DirectCast(v, Byte())), Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
                    If TypeOf v Is Boolean Then s = If(CBool(v), "1", "0")
                    data = If(ti.IsUnicode, Encoding.Unicode.GetBytes(s), TypeInfo.Latin1.GetBytes(s))
                Else
                    data = If(TypeOf v Is Byte(), DirectCast(v, Byte()), Encoding.UTF8.GetBytes(v.ToString()))
                End If
                ' A value longer than its declared size is cut, as SQL Server does for output parameters.
                If Not ti.IsPlp AndAlso data.Length > ti.MaxLen Then ReDim Preserve data(ti.MaxLen - 1)
            End If
            If ti.IsPlp Then
                If isNull Then
                    I64(-1)
                Else
                    I64(data.Length)
                    If data.Length > 0 Then I32(data.Length) : Bytes(data)
                    I32(0)
                End If
            ElseIf isNull Then
                U16(&HFFFF)
            Else
                U16(data.Length) : Bytes(data)
            End If
            Return
        End If
        If isNull Then U8(0) : Return
        Select Case ti.Type
            Case TypeInfo.INTN
                U8(ti.MaxLen)
                Select Case ti.MaxLen
                    Case 1 : U8(Convert.ToByte(v))
                    Case 2 : U16(Convert.ToInt16(v))
                    Case 4 : I32(Convert.ToInt32(v))
                    Case Else : I64(Convert.ToInt64(v))
                End Select
            Case TypeInfo.BITN
                U8(1) : U8(If(Convert.ToBoolean(v), 1, 0))
            Case TypeInfo.FLTN
                U8(ti.MaxLen)
                If ti.MaxLen = 4 Then Bytes(BitConverter.GetBytes(Convert.ToSingle(v))) Else Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
            Case TypeInfo.DECIMALN, TypeInfo.NUMERICN
                Dim d = Math.Round(Convert.ToDecimal(v), ti.Scale)
                Dim scaled = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, ti.Scale)))
                Dim bits = Decimal.GetBits(scaled)
                Dim mag(15) As Byte
                For k = 0 To 2
                    Array.Copy(BitConverter.GetBytes(bits(k)), 0, mag, k * 4, 4)
                Next
                U8(ti.MaxLen) : U8(If(d < 0, 0, 1))
                Ms.Write(mag, 0, ti.MaxLen - 1)
            Case TypeInfo.MONEYN
                Dim m = CLng(Math.Round(Convert.ToDecimal(v) * 10000D))
                U8(ti.MaxLen)
                If ti.MaxLen = 4 Then I32(CInt(m)) Else I32(CInt(m >> 32)) : Bytes(BitConverter.GetBytes(CUInt(m And &HFFFFFFFFL)))
            Case TypeInfo.DATETIMN
                Dim dt = Convert.ToDateTime(v)
                Dim days = CInt((dt.Date - New DateTime(1900, 1, 1)).TotalDays)
                U8(ti.MaxLen)
                If ti.MaxLen = 4 Then
                    U16(days) : U16(CInt(dt.TimeOfDay.TotalMinutes))
                Else
                    I32(days) : I32(CInt(Math.Round(dt.TimeOfDay.TotalMilliseconds * 3 / 10)))
                End If
        End Select
    End Sub

    ''' <summary>Sends the message as packets of at most packetSize bytes.</summary>
    Public Sub Send(stream As Stream, packetType As Byte, packetSize As Integer)
        Dim data = Ms.ToArray()
        Dim offset = 0, id = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - offset)
            Dim last = offset + n >= data.Length
            ' The SPID and window bytes stay 0 in every packet header, where SQL Server puts the
            ' session's SPID. The status byte only ever carries the end-of-message bit.
            Dim header As Byte() = {packetType, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, CByte(id And &HFF), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, n)
            offset += n : id += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub
End Class
