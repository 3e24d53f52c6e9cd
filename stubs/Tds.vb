' Stands in for SQL Server: the TDS 7.4 side of the stand-in server. Reads the client's packets
' (PRELOGIN, LOGIN7, SQL batch, RPC, ATTENTION) and writes the response tokens that
' System.Data.SqlClient reads (ENVCHANGE, LOGINACK, COLMETADATA, ROW, DONE*, RETURNSTATUS, ERROR).
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

' A result column as the client sees it.
Public Class TdsColumn
    Public Name As String
    Public Type As Byte      ' TdsConnection.INTN, BITN, FLTN, NVARCHAR or VARBINARY
    Public Size As Integer   ' INTN/BITN/FLTN: bytes; NVARCHAR/VARBINARY: max bytes, &HFFFF = (max), sent as PLP
End Class

Public Class TdsConnection
    Public Const INTN As Byte = &H26, BITN As Byte = &H68, FLTN As Byte = &H6D, NVARCHAR As Byte = &HE7, VARBINARY As Byte = &HA5
    Public Const DONE As Byte = &HFD, DONEPROC As Byte = &HFE, DONEINPROC As Byte = &HFF
    Public Const DONE_MORE As Integer = 1, DONE_ERROR As Integer = 2, DONE_COUNT As Integer = &H10, DONE_ATTN As Integer = &H20
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _spid As Integer
    Private _packetSize As Integer = 4096
    Private _packetId As Integer

    Public Sub New(client As TcpClient, spid As Integer)
        _client = client
        _stream = client.GetStream()
        _spid = spid
    End Sub

    Public Sub Close()
        _client.Close()
    End Sub

    ' Reads one message: the payloads of its packets up to the one with the end-of-message status bit.
    ' Other status bits (reset connection 0x08/0x10 of a pooled connection) need nothing here.
    ' Returns Nothing when the client has gone.
    Public Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExact(header) Then Return Nothing
            type = header(0)
            Dim data(header(2) * 256 + header(3) - 9) As Byte
            If Not ReadExact(data) Then Return Nothing
            body.Write(data, 0, data.Length)
        Loop While (header(1) And 1) = 0
        Return body.ToArray()
    End Function

    Private Function ReadExact(buffer As Byte()) As Boolean
        Dim got = 0
        While got < buffer.Length
            Dim n = _stream.Read(buffer, got, buffer.Length - got)
            If n = 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ' Sends a reply (packet type 4, tabular result) in packets of the negotiated size.
    Public Sub Send(payload As Byte())
        Dim pos = 0
        Do
            Dim n = Math.Min(_packetSize - 8, payload.Length - pos)
            Dim last = pos + n = payload.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, 1, 0)
            packet(2) = (n + 8) >> 8
            packet(3) = (n + 8) And 255
            packet(4) = _spid >> 8
            packet(5) = _spid And 255
            packet(6) = _packetId
            _packetId = (_packetId + 1) And 255
            Buffer.BlockCopy(payload, pos, packet, 8, n)
            _stream.Write(packet, 0, packet.Length)
            pos += n
        Loop Until pos = payload.Length
    End Sub

    ' PRELOGIN: version, encryption not supported (2), instance ok, no MARS.
    Public Sub AnswerPrelogin()
        ' No encryption is offered, so the login and all later traffic go unencrypted, whereas SQL
        ' Server can negotiate TLS at this step.
        Dim options As Byte() = {0, 1, 2, 4}
        Dim data As Byte()() = {New Byte() {15, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim ms As New MemoryStream()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            ms.Write(New Byte() {options(i), CByte(offset >> 8), CByte(offset And 255), 0, CByte(data(i).Length)}, 0, 5)
            offset += data(i).Length
        Next
        ms.WriteByte(&HFF)
        For Each d In data
            ms.Write(d, 0, d.Length)
        Next
        Send(ms.ToArray())
    End Sub

    ' LOGIN7: any login is accepted. Database, collation and packet size, then LOGINACK for TDS 7.4.
    Public Sub AnswerLogin(login As Byte())
        ' Any login and password are accepted without a check, unlike SQL Server, which answers a
        ' login it cannot authenticate with an error instead of a LOGINACK.
        Dim packetSize = BitConverter.ToInt32(login, 8)
        If packetSize < 512 OrElse packetSize > 32767 Then packetSize = 4096
        Dim database = Encoding.Unicode.GetString(login, BitConverter.ToUInt16(login, 68), BitConverter.ToUInt16(login, 70) * 2)
        If database = "" Then database = "master"
        Dim ms As New MemoryStream(), w As New BinaryWriter(ms)
        EnvChange(w, 1, BVarchar(database), BVarchar("master"))
        ' The collation is always SQL_Latin1_General_CP1_CI_AS, whatever the database, whereas SQL
        ' Server reports the collation of the database the login opens.
        EnvChange(w, 7, New Byte() {5}.Concat(Collation).ToArray(), New Byte() {0})
        EnvChange(w, 4, BVarchar(packetSize.ToString()), BVarchar(_packetSize.ToString()))
        Dim program = BVarchar("SqlServerStub")
        w.Write(CByte(&HAD))
        w.Write(CUShort(1 + 4 + program.Length + 4))
        w.Write(CByte(1))                              ' interface: SQL_TSQL
        w.Write(New Byte() {&H74, 0, 0, 4})            ' TDS 7.4
        w.Write(program)
        w.Write(New Byte() {15, 0, 7, &HD0})           ' program version
        WriteDone(w, DONE, 0, 0, 0)
        Send(ms.ToArray())
        _packetSize = packetSize
    End Sub

    Private Shared Sub EnvChange(w As BinaryWriter, type As Byte, newValue As Byte(), oldValue As Byte())
        w.Write(CByte(&HE3))
        w.Write(CUShort(1 + newValue.Length + oldValue.Length))
        w.Write(type)
        w.Write(newValue)
        w.Write(oldValue)
    End Sub

    Public Shared Function BVarchar(s As String) As Byte()
        If s.Length > 128 Then s = s.Substring(0, 128)
        Return New Byte() {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
    End Function

    ' SQL batch: ALL_HEADERS, then the statement text.
    Public Shared Function BatchText(message As Byte()) As String
        Dim headers = BitConverter.ToInt32(message, 0)
        Return Encoding.Unicode.GetString(message, headers, message.Length - headers)
    End Function

    ' RPC: ALL_HEADERS, procedure name or ProcID (10 = sp_executesql), option flags, parameters.
    Public Shared Function ParseRpc(message As Byte(), ByRef procedure As String) As List(Of KeyValuePair(Of String, Object))
        Dim r As New BinaryReader(New MemoryStream(message))
        r.BaseStream.Position = r.ReadInt32()
        Dim nameLength = r.ReadUInt16()
        If nameLength = &HFFFF Then
            Dim id = r.ReadUInt16()
            ' Only ProcID 10 gets a name here. The other ProcIDs that SQL Server understands, such
            ' as those of the prepare and cursor procedures, end up as an unknown procedure.
            procedure = If(id = 10, "sp_executesql", "ProcID " & id)
        Else
            procedure = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        ' The option flags are read and ignored, so requests such as recompile or no-metadata have
        ' no effect here, unlike on SQL Server.
        r.ReadUInt16()
        Dim params As New List(Of KeyValuePair(Of String, Object))
        While r.BaseStream.Position < r.BaseStream.Length
            Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
            ' Because the status flags are dropped, an output parameter is handled as input, and
            ' no RETURNVALUE token comes back for it as it would from SQL Server.
            r.ReadByte()                               ' status flags
            params.Add(New KeyValuePair(Of String, Object)(name, ReadValue(r)))
        End While
        Return params
    End Function

    ' One parameter's TYPE_INFO and value: int/tinyint (INTN), bit (BITN), nvarchar (also PLP), ntext,
    ' varbinary (also PLP), image. Returns Long, String, Byte() or DBNull.
    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim type = r.ReadByte()
        ' Fixed-length types, and any type not handled below, fail with an error, while SQL Server
        ' accepts them as parameters.
        If (type And &H30) = &H30 Then Throw New NotSupportedException("Fixed-length parameter type 0x" & type.ToString("X2") & " is not supported.")
        Dim lengthSize = If((type And &H80) <> 0, 2, If((type And &HC) = 0, 4, 1))
        Dim maxLength = ReadLength(r, lengthSize)
        If type = NVARCHAR OrElse type = &HEF OrElse type = &H63 Then r.ReadBytes(5)   ' collation
        Dim data As Byte()
        If lengthSize = 2 AndAlso maxLength = &HFFFF Then
            ' PLP: total length (all ones = NULL), chunks, zero terminator
            If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
            Dim ms As New MemoryStream()
            Dim chunk = r.ReadInt32()
            While chunk <> 0
                ms.Write(r.ReadBytes(chunk), 0, chunk)
                chunk = r.ReadInt32()
            End While
            data = ms.ToArray()
        Else
            Dim length = ReadLength(r, lengthSize)
            If (lengthSize = 1 AndAlso length = 0) OrElse (lengthSize = 2 AndAlso length = &HFFFF) OrElse length = -1 Then Return DBNull.Value
            data = r.ReadBytes(length)
        End If
        Select Case type
            Case INTN
                Select Case data.Length
                    Case 1 : Return CLng(data(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(data, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(data, 0))
                    Case Else : Return BitConverter.ToInt64(data, 0)
                End Select
            Case BITN : Return If(data(0) <> 0, 1L, 0L)
            Case NVARCHAR, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case VARBINARY, &HAD, &H22 : Return data
        End Select
        Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not supported.")
    End Function

    Private Shared Function ReadLength(r As BinaryReader, size As Integer) As Integer
        Select Case size
            Case 1 : Return r.ReadByte()
            Case 2 : Return r.ReadUInt16()
            Case Else : Return r.ReadInt32()
        End Select
    End Function

    Public Shared Sub WriteColMetadata(w As BinaryWriter, columns As List(Of TdsColumn))
        w.Write(CByte(&H81))
        w.Write(CUShort(columns.Count))
        For Each c In columns
            w.Write(0UI)                               ' user type
            ' Every column is described as nullable and never as an identity or key column,
            ' whereas SQL Server reports each column's real flags.
            w.Write(CUShort(1))                        ' flags: nullable
            w.Write(c.Type)
            If c.Type = NVARCHAR OrElse c.Type = VARBINARY Then w.Write(CUShort(c.Size)) Else w.Write(CByte(c.Size))
            If c.Type = NVARCHAR Then w.Write(Collation)
            w.Write(BVarchar(c.Name))
        Next
    End Sub

    Public Shared Sub WriteRow(w As BinaryWriter, columns As List(Of TdsColumn), values As Object())
        w.Write(CByte(&HD1))
        For i = 0 To columns.Count - 1
            Dim c = columns(i), v = values(i)
            If c.Type = NVARCHAR OrElse c.Type = VARBINARY Then
                Dim data As Byte() = Nothing
                If TypeOf v Is Byte() Then
                    data = DirectCast(v, Byte())
                ElseIf Not IsDBNull(v) Then
                    data = Encoding.Unicode.GetBytes(Convert.ToString(v, CultureInfo.InvariantCulture))
                End If
                If c.Size <> &HFFFF Then
                    w.Write(If(data Is Nothing, UShort.MaxValue, CUShort(data.Length)))
                    If data IsNot Nothing Then w.Write(data)
                ElseIf data Is Nothing Then
                    w.Write(ULong.MaxValue)                ' PLP NULL
                Else
                    w.Write(CULng(data.Length))
                    If data.Length > 0 Then
                        w.Write(data.Length)
                        w.Write(data)
                    End If
                    w.Write(0)                             ' PLP terminator
                End If
            ElseIf IsDBNull(v) Then
                w.Write(CByte(0))
            Else
                w.Write(CByte(c.Size))
                Select Case c.Type
                    Case BITN : w.Write(CByte(If(Convert.ToInt64(v) <> 0, 1, 0)))
                    Case FLTN : w.Write(Convert.ToDouble(v))
                    Case Else
                        If c.Size = 1 Then w.Write(CByte(Convert.ToInt64(v) And 255)) Else w.Write(Convert.ToInt32(v))
                End Select
            End If
        Next
    End Sub

    ' DONE, DONEPROC or DONEINPROC: status, current command (0xC1 SELECT, 0xC3 INSERT, 0xC4 DELETE,
    ' 0xC5 UPDATE) and row count.
    Public Shared Sub WriteDone(w As BinaryWriter, token As Byte, status As Integer, command As Integer, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(CUShort(command))
        w.Write(count)
    End Sub

    Public Shared Sub WriteReturnStatus(w As BinaryWriter, value As Integer)
        w.Write(CByte(&H79))
        w.Write(value)
    End Sub

    ' ERROR: number 50000, class 16, the message as given.
    Public Shared Sub WriteError(w As BinaryWriter, message As String)
        Dim server = BVarchar("SqlServerStub")
        w.Write(CByte(&HAA))
        w.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + server.Length + 1 + 4))
        ' A client that tests SqlException.Number therefore always sees 50000, not the number SQL
        ' Server would give for the same failure, and the reported line is always 1.
        w.Write(50000)
        w.Write(CByte(1))                              ' state
        w.Write(CByte(16))                             ' class
        w.Write(CUShort(message.Length))
        w.Write(Encoding.Unicode.GetBytes(message))
        w.Write(server)
        w.Write(CByte(0))                              ' procedure name
        w.Write(1)                                     ' line number
    End Sub
End Class
