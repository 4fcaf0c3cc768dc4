' Stand-in for Microsoft SQL Server Express (instance SQLEXPRESS), for MSSQL2SQLite only; not the real
' server. One client connection: TDS 7.3 PRELOGIN and LOGIN7 (the SSPI token of Integrated Security is
' accepted without checking), then MARS (SMP) framing if the client asked for it, and SQL batches run on
' the SQLite file named by AttachDbFilename, whose rows go back as COLMETADATA, ROW and DONE tokens.
Imports System.Data.SQLite
Imports System.Text.RegularExpressions

''' <summary>
''' Serves one client socket. It reads plain TDS packets, or SMP frames once MARS is on after login,
''' and gathers each message before answering it through Handle and Send. When the stream ends it
''' closes the SQLite file and the socket. Unlike SQL Server, it answers only PRELOGIN, LOGIN7, SQL
''' batches and attention. Any other request, such as an RPC call, gets error 2812 and a DONE with
''' its error bit.
''' </summary>
Friend Class TdsConnection
    Private Const SmpSyn As Byte = 1, SmpAck As Byte = 2, SmpFin As Byte = 4, SmpData As Byte = 8
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Day0 As New Date(1900, 1, 1)

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private marsAsked As Boolean = False
    Private mars As Boolean = False
    Private db As SQLiteConnection
    ' Per MARS session: the TDS message gathered so far, and the last sequence numbers in and out.
    Private ReadOnly gathered As New Dictionary(Of UShort, MemoryStream)
    Private ReadOnly seqIn As New Dictionary(Of UShort, UInteger)
    Private ReadOnly seqOut As New Dictionary(Of UShort, UInteger)

    Public Sub New(client As TcpClient)
        Me.client = client
        stream = client.GetStream()
    End Sub

    Public Sub Run()
        Try
            Do
                If mars Then
                    ReadSmpFrame()
                Else
                    Dim message As New MemoryStream
                    Dim header As Byte()
                    Do
                        header = ReadBytes(8)
                        message.Write(ReadBytes((header(2) * 256 + header(3)) - 8), 0, (header(2) * 256 + header(3)) - 8)
                    Loop Until (header(1) And 1) = 1
                    Handle(header(0), message.ToArray(), 0)
                End If
            Loop
        Catch ex As EndOfStreamException
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex.ToString())
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    Private Function ReadBytes(count As Integer) As Byte()
        Dim data(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(data, done, count - done)
            If n = 0 Then Throw New EndOfStreamException()
            done += n
        End While
        Return data
    End Function

    ''' <summary>One SMP frame: SYN opens a session, DATA carries one TDS packet of it, FIN ends it.</summary>
    Private Sub ReadSmpFrame()
        Dim header As Byte() = ReadBytes(16)
        Dim sid As UShort = BitConverter.ToUInt16(header, 2)
        Dim body As Byte() = ReadBytes(BitConverter.ToInt32(header, 4) - 16)
        Select Case header(1)
            Case SmpSyn
                gathered(sid) = New MemoryStream
                seqIn(sid) = BitConverter.ToUInt32(header, 8)
                seqOut(sid) = 0
            Case SmpFin
                gathered.Remove(sid)
            Case SmpData
                seqIn(sid) = BitConverter.ToUInt32(header, 8)
                gathered(sid).Write(body, 8, body.Length - 8)
                If (body(1) And 1) = 1 Then
                    Dim message As Byte() = gathered(sid).ToArray()
                    gathered(sid) = New MemoryStream
                    Handle(body(0), message, sid)
                Else
                    WriteSmp(sid, SmpAck, New Byte() {})
                End If
        End Select
    End Sub

    Private Sub WriteSmp(sid As UShort, flags As Byte, body As Byte())
        Dim frame As New BinaryWriter(New MemoryStream)
        frame.Write(CByte(&H53))
        frame.Write(flags)
        frame.Write(sid)
        frame.Write(16 + body.Length)
        If flags = SmpData Then seqOut(sid) += 1UI
        frame.Write(seqOut(sid))
        ' The window lets the client send four packets past the last one seen.
        frame.Write(seqIn(sid) + 4UI)
        frame.Write(body)
        Dim bytes As Byte() = CType(frame.BaseStream, MemoryStream).ToArray()
        stream.Write(bytes, 0, bytes.Length)
    End Sub

    ''' <summary>Sends a message as TDS packets of the agreed size, each in an SMP frame under MARS.</summary>
    Private Sub Send(type As Byte, message As Byte(), sid As UShort)
        Dim offset As Integer = 0
        Dim number As Byte = 1
        Do
            Dim size As Integer = Math.Min(packetSize - 8, message.Length - offset)
            Dim packet(size + 7) As Byte
            packet(0) = type
            packet(1) = If(offset + size = message.Length, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And 255)
            packet(6) = number
            Array.Copy(message, offset, packet, 8, size)
            If mars Then
                WriteSmp(sid, SmpData, packet)
            Else
                stream.Write(packet, 0, packet.Length)
            End If
            offset += size
            number = CByte((number + 1) And 255)
        Loop While offset < message.Length
    End Sub

    Private Sub Handle(type As Byte, message As Byte(), sid As UShort)
        Dim reply As New BinaryWriter(New MemoryStream, Encoding.Unicode)
        Select Case type
            Case &H12
                PreLogin(message, reply)
            Case &H10
                Login(message, reply)
            Case &H1
                Batch(message, reply)
            Case &H6
                ' Attention: the request is over.
                WriteDone(reply, &H20, 0, 0)
            Case Else
                WriteError(reply, 2812, "Only SQL batches are served by this SQL Server Express stand-in.")
                WriteDone(reply, &H2, 0, 0)
        End Select
        Send(4, CType(reply.BaseStream, MemoryStream).ToArray(), sid)
        If type = &H10 AndAlso db IsNot Nothing Then mars = marsAsked
    End Sub

    ''' <summary>
    ''' Answers with version 10.0, no encryption, the instance accepted, and MARS as the client asked.
    ''' </summary>
    Private Sub PreLogin(message As Byte(), reply As BinaryWriter)
        Dim i As Integer = 0
        While i < message.Length AndAlso message(i) <> &HFF
            If message(i) = 4 Then marsAsked = message(message(i + 1) * 256 + message(i + 2)) = 1
            i += 5
        End While
        Dim options As Byte()() = {
            New Byte() {10, 0, 6, 64, 0, 0},
            New Byte() {2},
            New Byte() {0},
            New Byte() {0, 0, 0, 0},
            New Byte() {If(marsAsked, CByte(1), CByte(0))}}
        Dim offset As Integer = options.Length * 5 + 1
        For token As Integer = 0 To options.Length - 1
            reply.Write(CByte(token))
            reply.Write(CByte(offset >> 8))
            reply.Write(CByte(offset And 255))
            reply.Write(CByte(0))
            reply.Write(CByte(options(token).Length))
            offset += options(token).Length
        Next
        reply.Write(CByte(&HFF))
        For Each value As Byte() In options
            reply.Write(value)
        Next
    End Sub

    ''' <summary>
    ''' LOGIN7: takes the packet size and the AttachDbFilename path, opens that file with SQLite, and
    ''' answers ENVCHANGE, LOGINACK and DONE. Any credentials or SSPI token are accepted unchecked.
    ''' </summary>
    Private Sub Login(message As Byte(), reply As BinaryWriter)
        Dim wantedSize As Integer = BitConverter.ToInt32(message, 8)
        Dim path As String = Encoding.Unicode.GetString(message, BitConverter.ToUInt16(message, 82), BitConverter.ToUInt16(message, 84) * 2)
        If Not File.Exists(path) Then path = path.Replace("\"c, "/"c)
        Try
            db = New SQLiteConnection(New SQLiteConnectionStringBuilder With {.DataSource = path, .FailIfMissing = True}.ToString())
            db.Open()
        Catch ex As Exception
            db = Nothing
            WriteError(reply, 5120, "Unable to open the physical file """ & path & """. " & ex.Message)
            WriteDone(reply, &H2, 0, 0)
            Return
        End Try
        WriteEnvChange(reply, 1, IO.Path.GetFileNameWithoutExtension(path), "master")
        reply.Write(CByte(&HE3))
        reply.Write(CUShort(3 + Collation.Length))
        reply.Write(CByte(7))
        reply.Write(CByte(Collation.Length))
        reply.Write(Collation)
        reply.Write(CByte(0))
        WriteEnvChange(reply, 2, "us_english", "")
        Dim program As String = "Microsoft SQL Server"
        reply.Write(CByte(&HAD))
        reply.Write(CUShort(1 + 4 + 1 + program.Length * 2 + 4))
        reply.Write(CByte(1))
        reply.Write(New Byte() {&H73, &HB, &H0, &H3})
        WriteBVarChar(reply, program)
        reply.Write(New Byte() {10, 0, 6, 64})
        If wantedSize >= 512 AndAlso wantedSize <= 32767 Then
            WriteEnvChange(reply, 4, wantedSize.ToString(), packetSize.ToString())
            packetSize = wantedSize
        End If
        WriteDone(reply, 0, 0, 0)
    End Sub

    ''' <summary>
    ''' SQL_BATCH: the text after ALL_HEADERS runs on SQLite once the dbo schema prefix is dropped
    ''' (SQLite reads [brackets] as they are). Each result set goes back with its rows.
    ''' </summary>
    Private Sub Batch(message As Byte(), reply As BinaryWriter)
        ' The ALL_HEADERS block is only skipped by its total length. Its transaction descriptor
        ' and any other header, which SQL Server reads, are ignored here.
        Dim skip As Integer = BitConverter.ToInt32(message, 0)
        Dim sql As String = Encoding.Unicode.GetString(message, skip, message.Length - skip)
        sql = Regex.Replace(sql, "(\[dbo\]|\bdbo)\.", "", RegexOptions.IgnoreCase)
        Try
            Using command As New SQLiteCommand(sql, db), reader As SQLiteDataReader = command.ExecuteReader()
                Do
                    If reader.FieldCount > 0 Then
                        Dim kinds As String() = WriteColumns(reader, reply)
                        Dim count As Long = 0
                        While reader.Read()
                            reply.Write(CByte(&HD1))
                            For i As Integer = 0 To kinds.Length - 1
                                WriteValue(reply, kinds(i), reader.GetValue(i))
                            Next
                            count += 1
                        End While
                        WriteDone(reply, &H11, &HC1, count)
                    End If
                Loop While reader.NextResult()
                ' One final DONE carries the affected count for the whole batch, and statements
                ' without a result set get no DONE of their own, whereas SQL Server sends a DONE
                ' for each statement.
                WriteDone(reply, &H10, 0, Math.Max(reader.RecordsAffected, 0))
            End Using
        Catch ex As SQLiteException
            ' Every SQLite failure is reported as error 102 at severity 16, whatever its cause,
            ' where SQL Server gives each kind of error its own number.
            WriteError(reply, 102, ex.Message)
            WriteDone(reply, &H2, 0, 0)
        End Try
    End Sub

    ''' <summary>COLMETADATA: each column's SQL Server type, from the .NET type SQLite gives it.</summary>
    Private Function WriteColumns(reader As SQLiteDataReader, reply As BinaryWriter) As String()
        Dim kinds(reader.FieldCount - 1) As String
        reply.Write(CByte(&H81))
        reply.Write(CUShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = If(reader.GetDataTypeName(i), "").ToLowerInvariant()
            Dim length As Match = Regex.Match(declared, "\((\d+)\)")
            reply.Write(0UI)
            reply.Write(CUShort(1))
            Dim type As String = reader.GetFieldType(i).Name
            ' SQLite keeps smalldatetime values as text.
            If declared.StartsWith("smalldatetime") Then type = "DateTime"
            Select Case type
                Case "Int64", "Int32", "Int16", "Byte"
                    Dim size As Integer = Runtime.InteropServices.Marshal.SizeOf(reader.GetFieldType(i))
                    kinds(i) = "int" & size
                    reply.Write(New Byte() {&H26, CByte(size)})
                Case "Boolean"
                    kinds(i) = "bit"
                    reply.Write(New Byte() {&H68, 1})
                ' Decimal values go back as money, so they are rounded to four decimal places,
                ' where SQL Server would describe a decimal column with its own precision and
                ' scale.
                Case "Decimal"
                    kinds(i) = "money"
                    reply.Write(New Byte() {&H6E, 8})
                Case "DateTime"
                    kinds(i) = If(declared.StartsWith("smalldatetime"), "smalldatetime", "datetime")
                    reply.Write(New Byte() {&H6F, If(kinds(i) = "datetime", CByte(8), CByte(4))})
                ' Single columns are sent as 8-byte float, not as SQL Server's 4-byte real.
                Case "Double", "Single"
                    kinds(i) = "float"
                    reply.Write(New Byte() {&H6D, 8})
                Case "Byte[]"
                    kinds(i) = "varbinary(max)"
                    reply.Write(New Byte() {&HA5, &HFF, &HFF})
                Case Else
                    ' Any other column, a varchar or char one included, goes back as Unicode
                    ' nvarchar with the one fixed collation.
                    If length.Success AndAlso CInt(length.Groups(1).Value) <= 4000 Then
                        kinds(i) = "nvarchar"
                        reply.Write(CByte(&HE7))
                        reply.Write(CUShort(CInt(length.Groups(1).Value) * 2))
                    Else
                        kinds(i) = "nvarchar(max)"
                        reply.Write(New Byte() {&HE7, &HFF, &HFF})
                    End If
                    reply.Write(Collation)
            End Select
            WriteBVarChar(reply, reader.GetName(i))
        Next
        Return kinds
    End Function

    Private Sub WriteValue(reply As BinaryWriter, kind As String, value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case kind
            Case "nvarchar"
                If isNull Then
                    reply.Write(UShort.MaxValue)
                Else
                    Dim bytes As Byte() = Encoding.Unicode.GetBytes(CStr(value))
                    reply.Write(CUShort(bytes.Length))
                    reply.Write(bytes)
                End If
            Case "nvarchar(max)", "varbinary(max)"
                ' PLP: the whole length, one chunk, and the terminator.
                If isNull Then
                    reply.Write(ULong.MaxValue)
                Else
                    Dim bytes As Byte() = If(TypeOf value Is Byte(), CType(value, Byte()), Encoding.Unicode.GetBytes(CStr(value)))
                    reply.Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then
                        reply.Write(bytes.Length)
                        reply.Write(bytes)
                    End If
                    reply.Write(0)
                End If
            Case Else
                If isNull Then
                    reply.Write(CByte(0))
                    Return
                End If
                Select Case kind
                    Case "int8" : reply.Write(CByte(8)) : reply.Write(CLng(value))
                    Case "int4" : reply.Write(CByte(4)) : reply.Write(CInt(value))
                    Case "int2" : reply.Write(CByte(2)) : reply.Write(CShort(value))
                    Case "int1" : reply.Write(CByte(1)) : reply.Write(CByte(value))
                    Case "bit" : reply.Write(CByte(1)) : reply.Write(If(CBool(value), CByte(1), CByte(0)))
                    Case "float" : reply.Write(CByte(8)) : reply.Write(CDbl(value))
                    Case "money"
                        ' Ten-thousandths, high 32 bits first.
                        Dim units As Long = Decimal.ToInt64(Decimal.Round(CDec(value) * 10000D))
                        reply.Write(CByte(8))
                        reply.Write(CInt(units >> 32))
                        reply.Write(CUInt(units And &HFFFFFFFFL))
                    Case "datetime"
                        Dim d As Date = CDate(value)
                        reply.Write(CByte(8))
                        reply.Write((d.Date - Day0).Days)
                        reply.Write(CUInt(Math.Min(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3), 25919999)))
                    Case "smalldatetime"
                        Dim d As Date = CDate(value)
                        reply.Write(CByte(4))
                        reply.Write(CUShort((d.Date - Day0).Days))
                        reply.Write(CUShort(Math.Floor(d.TimeOfDay.TotalMinutes)))
                End Select
        End Select
    End Sub

    Private Shared Sub WriteBVarChar(reply As BinaryWriter, text As String)
        reply.Write(CByte(text.Length))
        reply.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Shared Sub WriteEnvChange(reply As BinaryWriter, type As Byte, newValue As String, oldValue As String)
        reply.Write(CByte(&HE3))
        reply.Write(CUShort(3 + (newValue.Length + oldValue.Length) * 2))
        reply.Write(type)
        WriteBVarChar(reply, newValue)
        WriteBVarChar(reply, oldValue)
    End Sub

    Private Shared Sub WriteDone(reply As BinaryWriter, status As Integer, command As Integer, count As Long)
        reply.Write(CByte(&HFD))
        reply.Write(CUShort(status))
        reply.Write(CUShort(command))
        reply.Write(count)
    End Sub

    Private Shared Sub WriteError(reply As BinaryWriter, number As Integer, text As String)
        Dim server As String = "SQLEXPRESS"
        reply.Write(CByte(&HAA))
        reply.Write(CUShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        reply.Write(number)
        reply.Write(CByte(1))
        reply.Write(CByte(16))
        reply.Write(CUShort(text.Length))
        reply.Write(Encoding.Unicode.GetBytes(text))
        WriteBVarChar(reply, server)
        reply.Write(CByte(0))
        reply.Write(1)
    End Sub
End Class
