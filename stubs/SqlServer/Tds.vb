' Stands in for Microsoft SQL Server for the zalreVan program and hands storage and SQL to SQLite.
' This file: the part of TDS (the SQL Server wire protocol) that SqlClient uses:
' PRELOGIN (no encryption), LOGIN7 (any user), SQL batches, RPC sp_executesql, attention.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>Builds the tokens of one answer (little-endian).</summary>
Friend Class TdsWriter
    Public ReadOnly M As New MemoryStream
    Public ReadOnly W As New BinaryWriter(M)
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Sub B(ParamArray x As Byte())
        W.Write(x)
    End Sub

    Sub U16(v As Integer)
        W.Write(CUShort(v And &HFFFF))
    End Sub

    Sub BVar(s As String)
        W.Write(CByte(s.Length))
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>DONE (FD), DONEPROC (FE) or DONEINPROC (FF).</summary>
    Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        W.Write(token) : U16(status) : U16(curCmd) : W.Write(count)
    End Sub

    Sub Err(msg As String)
        ' Messages are cut to 4000 characters and every error goes out as number 50000, state 1,
        ' class 16, unlike SQL Server's own error numbers.
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        Dim srv = "SqlServer"
        W.Write(CByte(&HAA))
        U16(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + srv.Length * 2 + 1 + 4)
        W.Write(50000) : W.Write(CByte(1)) : W.Write(CByte(16))
        U16(msg.Length) : W.Write(Encoding.Unicode.GetBytes(msg))
        BVar(srv) : BVar("") : W.Write(1)
    End Sub

    Sub Env(type As Byte, newV As String, oldV As String)
        W.Write(CByte(&HE3)) : U16(3 + 2 * (newV.Length + oldV.Length)) : W.Write(type)
        BVar(newV) : BVar(oldV)
    End Sub

    ''' <summary>A PLP value (NVARCHAR(MAX), VARBINARY(MAX)): total length, one chunk, terminator.</summary>
    Sub Plp(data As Byte())
        If data Is Nothing Then W.Write(-1L) : Return
        W.Write(CLng(data.Length))
        If data.Length > 0 Then W.Write(data.Length) : W.Write(data)
        W.Write(0)
    End Sub
End Class

''' <summary>Reads a client message.</summary>
Friend Class TdsReader
    ReadOnly D As Byte()
    Public P As Integer

    Sub New(d As Byte(), p As Integer)
        Me.D = d : Me.P = p
    End Sub

    ReadOnly Property AtEnd As Boolean
        Get
            Return P >= D.Length
        End Get
    End Property

    Function Bytes(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Buffer.BlockCopy(D, P, r, 0, n) : P += n
        Return r
    End Function

    Function U8() As Integer
        P += 1 : Return D(P - 1)
    End Function

    Function U16() As Integer
        P += 2 : Return BitConverter.ToUInt16(D, P - 2)
    End Function

    Function I32() As Integer
        P += 4 : Return BitConverter.ToInt32(D, P - 4)
    End Function

    Function I64() As Long
        P += 8 : Return BitConverter.ToInt64(D, P - 8)
    End Function

    Function Ucs2(chars As Integer) As String
        P += chars * 2 : Return Encoding.Unicode.GetString(D, P - chars * 2, chars * 2)
    End Function

    Function Money8() As Double
        Dim hi As Long = I32(), lo As Long = CUInt(I32() And &HFFFFFFFFL)
        Return CDbl(CDec((hi << 32) Or lo) / 10000D)
    End Function

    Function DateTime8() As String
        Dim days = I32(), t As Long = CUInt(I32() And &HFFFFFFFFL)
        Return Engine.DateText(New DateTime(1900, 1, 1).AddDays(days).AddTicks(CLng(Math.Round(t * 100000 / 3.0))))
    End Function

    Function DateTime4() As String
        Dim days = U16(), mins = U16()
        Return Engine.DateText(New DateTime(1900, 1, 1).AddDays(days).AddMinutes(mins))
    End Function

    Function Plp() As Byte()
        Dim total = I64()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = I32()
            If n = 0 Then Exit Do
            ms.Write(D, P, n) : P += n
        Loop
        Return ms.ToArray()
    End Function

    ''' <summary>One RPC parameter value after its name and status: TYPE_INFO, then the value.</summary>
    Function Value() As Object
        Dim t = U8()
        Select Case t
            Case &H1F : Return DBNull.Value                       ' NULLTYPE
            Case &H30, &H32 : Return CLng(U8())                   ' INT1, BIT
            Case &H34 : P += 2 : Return CLng(BitConverter.ToInt16(D, P - 2))
            Case &H38 : Return CLng(I32())
            Case &H7F : Return I64()
            Case &H3B : P += 4 : Return CDbl(BitConverter.ToSingle(D, P - 4))
            Case &H3E : P += 8 : Return BitConverter.ToDouble(D, P - 8)
            Case &H3C : Return Money8()
            Case &H7A : Return I32() / 10000.0
            Case &H3D : Return DateTime8()
            Case &H3A : Return DateTime4()
            Case &H26, &H68, &H6D, &H6E, &H6F                     ' INTN, BITN, FLTN, MONEYN, DATETIMN
                U8()
                Dim n = U8()
                If n = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26
                        Select Case n
                            Case 1 : Return CLng(U8())
                            Case 2 : P += 2 : Return CLng(BitConverter.ToInt16(D, P - 2))
                            Case 4 : Return CLng(I32())
                            Case Else : Return I64()
                        End Select
                    Case &H68 : Return CLng(U8())
                    Case &H6D
                        If n = 4 Then P += 4 : Return CDbl(BitConverter.ToSingle(D, P - 4))
                        P += 8 : Return BitConverter.ToDouble(D, P - 8)
                    Case &H6E
                        If n = 4 Then Return I32() / 10000.0
                        Return Money8()
                    Case Else
                        If n = 4 Then Return DateTime4()
                        Return DateTime8()
                End Select
            Case &H6A, &H6C                                       ' DECIMALN, NUMERICN
                U8() : U8()
                Dim scale = U8(), n = U8()
                If n = 0 Then Return DBNull.Value
                Dim sign = U8()
                Dim mag = New Numerics.BigInteger(Bytes(n - 1), isUnsigned:=True)
                ' Decimal parameters become Double here, so SQLite receives a binary approximation
                ' instead of SQL Server's exact decimal.
                Return If(sign = 1, 1, -1) * CDbl(mag) / Math.Pow(10, scale)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD               ' VARCHAR, CHAR, NVARCHAR, NCHAR, VARBINARY, BINARY
                Dim max = U16()
                If t <> &HA5 AndAlso t <> &HAD Then P += 5
                Dim data As Byte()
                If max = &HFFFF Then
                    data = Plp()
                Else
                    Dim n = U16()
                    data = If(n = &HFFFF, Nothing, Bytes(n))
                End If
                Return Decode(t, data)
            Case &H23, &H63, &H22                                 ' TEXT, NTEXT, IMAGE
                I32()
                If t <> &H22 Then P += 5
                Dim n = I32()
                Return Decode(t, If(n = -1, Nothing, Bytes(n)))
            Case Else
                Throw New NotSupportedException("parameter type 0x" & t.ToString("X2") & " is not supported")
        End Select
    End Function

    Shared ReadOnly Ansi As Encoding = GetAnsi()

    Shared Function GetAnsi() As Encoding
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Return Encoding.GetEncoding(1252)
    End Function

    Shared Function Decode(t As Integer, data As Byte()) As Object
        If data Is Nothing Then Return DBNull.Value
        Select Case t
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return Ansi.GetString(data)
            Case Else : Return data
        End Select
    End Function
End Class

''' <summary>One client connection: reads messages, answers them.</summary>
Friend Class TdsConnection
    ReadOnly S As NetworkStream

    Sub New(client As TcpClient)
        S = client.GetStream()
    End Sub

    Sub Serve()
        Try
            Do
                Dim type As Integer
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                Dim w As New TdsWriter
                Select Case type
                    Case &H12 : Prelogin(w)
                    Case &H10 : Login(w)
                    Case &H1 : Batch(msg, w)
                    Case &H3 : Rpc(msg, w)
                    ' Acknowledges the attention without cancelling anything, since each batch has
                    ' finished before the next message is read.
                    Case &H6 : w.Done(&HFD, &H20, 0, 0)           ' attention: acknowledge
                    Case Else
                        ' Transaction manager requests (type 0x0E), which SqlClient sends for
                        ' BeginTransaction, end here in an error, so SqlTransaction does not work
                        ' against this stub as it does against SQL Server.
                        w.Err("TDS message type 0x" & type.ToString("X2") & " is not supported")
                        w.Done(&HFD, 2, 0, 0)
                End Select
                Send(w.M.ToArray())
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("connection ended: " & ex.Message)
        Finally
            S.Dispose()
        End Try
    End Sub

    Function ReadMessage(ByRef type As Integer) As Byte()
        Dim ms As New MemoryStream, h(7) As Byte
        Do
            If S.ReadAtLeast(h, 8, False) < 8 Then Return Nothing
            type = h(0)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body(len - 9) As Byte
            S.ReadExactly(body, 0, body.Length)
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    ''' <summary>Sends one answer (type 4) in packets of 4096 bytes.</summary>
    Sub Send(data As Byte())
        Dim off = 0, id = 1
        Do
            ' Packets are at most 4096 bytes, the size Login reports, whatever Packet Size the
            ' client asked for.
            Dim n = Math.Min(4096 - 8, data.Length - off)
            Dim last = off + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4 : p(1) = If(last, 1, 0) : p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255)
            p(6) = CByte(id And 255)
            Buffer.BlockCopy(data, off, p, 8, n)
            S.Write(p, 0, p.Length)
            off += n : id += 1
            If last Then Exit Do
        Loop
    End Sub

    Shared Sub Prelogin(w As TdsWriter)
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS; terminator; data
        w.B(0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 0, 4, 0, 34, 0, 1, &HFF)
        w.B(15, 0, 7, &HD0, 0, 0, 2, 0, 0)
    End Sub

    Shared Sub Login(w As TdsWriter)
        ' Any login is accepted without checking user or password, and the database is always
        ' reported as jalvitia, whatever Initial Catalog names.
        w.Env(1, "jalvitia", "master")
        w.B(&HE3, 8, 0, 7, 5) : w.B(TdsWriter.Collation) : w.B(0)
        w.Env(4, "4096", "4096")
        Dim prog = "SqlServer stand-in"
        w.B(&HAD) : w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        w.B(1, &H73, &HB, 0, 3) : w.BVar(prog) : w.B(15, 0, 7, &HD0)
        w.Done(&HFD, 0, 0, 0)
    End Sub

    ''' <summary>Skips ALL_HEADERS (TDS 7.2 and later).</summary>
    Shared Function Headers(m As Byte()) As Integer
        If m.Length < 4 Then Return 0
        Dim n = BitConverter.ToInt32(m, 0)
        Return If(n >= 4 AndAlso n <= m.Length, n, 0)
    End Function

    Shared Sub Batch(m As Byte(), w As TdsWriter)
        Dim p = Headers(m)
        Engine.Run(Encoding.Unicode.GetString(m, p, m.Length - p), New List(Of KeyValuePair(Of String, Object)), w, False)
    End Sub

    Shared Sub Rpc(m As Byte(), w As TdsWriter)
        Dim r As New TdsReader(m, Headers(m))
        Dim n = r.U16(), proc As String
        If n = &HFFFF Then proc = If(r.U16() = 10, "sp_executesql", "#" & n) Else proc = r.Ucs2(n)
        r.U16()                                                    ' option flags
        Dim pars As New List(Of KeyValuePair(Of String, Object))
        Try
            Do Until r.AtEnd
                Dim b = m(r.P)
                ' Further RPCs in the same request are ignored, and output parameters are never
                ' sent back, unlike SQL Server.
                If b = &H80 OrElse b = &HFF OrElse b = &HFE Then Exit Do ' a further RPC in the batch: not used
                Dim name = r.Ucs2(r.U8())
                r.U8()                                             ' status flags
                pars.Add(New KeyValuePair(Of String, Object)(name, r.Value()))
            Loop
        Catch ex As NotSupportedException
            w.Err(ex.Message) : w.Done(&HFE, 2, 0, 0) : Return
        End Try
        ' Only sp_executesql runs; any other stored procedure, which SQL Server would run, is
        ' answered with a not-found error.
        If Not proc.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse pars.Count = 0 Then
            w.Err("Could not find stored procedure '" & proc & "'.") : w.Done(&HFE, 2, 0, 0) : Return
        End If
        Dim sql = Convert.ToString(pars(0).Value)
        pars.RemoveRange(0, Math.Min(2, pars.Count))               ' the statement and its declarations
        Engine.Run(sql, pars, w, True)
    End Sub
End Class
