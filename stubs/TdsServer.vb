' Stand-in for SQL Server. It speaks the part of the TDS protocol (MS-TDS) that the program's
' System.Data.SqlClient code uses, without encryption, and runs each statement on SQLite through
' Microsoft.Data.Sqlite. A new database file is made from the program's T-SQL schema.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Public Class TdsServer
    ' Packet types (MS-TDS 2.2.3.1.1).
    Private Const SqlBatch As Byte = 1, Rpc As Byte = 3, TabularResult As Byte = 4, Login7 As Byte = &H10, PreLogin As Byte = &H12
    ' DONE status bits and the statements that a DONE token names.
    Private Const DoneMore As Short = 1, DoneError As Short = 2, DoneCount As Short = &H10
    Private Const CmdSelect As Short = &HC1, CmdChange As Short = &HC3
    ' SQL_Latin1_General_CP1_CI_AS.
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly listener As TcpListener
    Private ReadOnly connectionString As String

    Public Sub New(port As Integer, databaseFile As String, schemaFile As String)
        connectionString = New SqliteConnectionStringBuilder With {.DataSource = databaseFile}.ToString()
        If Not File.Exists(databaseFile) Then
            Using db As New SqliteConnection(connectionString), command As SqliteCommand = db.CreateCommand()
                db.Open()
                command.CommandText = Translate(File.ReadAllText(schemaFile))
                command.ExecuteNonQuery()
            End Using
        End If
        listener = New TcpListener(IPAddress.Loopback, port)
    End Sub

    Public Sub Start()
        listener.Start()
        Dim accepting As New Threading.Thread(
            Sub()
                Do
                    Dim client As TcpClient = listener.AcceptTcpClient()
                    Dim serving As New Threading.Thread(Sub() Serve(client)) With {.IsBackground = True}
                    serving.Start()
                Loop
            End Sub) With {.IsBackground = True}
        accepting.Start()
    End Sub

    ''' <summary>T-SQL that SQLite lacks, put in SQLite's words.</summary>
    Public Shared Function Translate(sql As String) As String
        ' The IDENTITY seed and increment are dropped, so new rows take SQLite's own row numbers.
        ' SQL Server would start at the seed and step by the increment.
        sql = Regex.Replace(sql, "\w+\s+IDENTITY\s*\(\s*\d+\s*,\s*\d+\s*\)", "INTEGER", RegexOptions.IgnoreCase)
        Return Regex.Replace(sql, "SCOPE_IDENTITY\s*\(\s*\)", "last_insert_rowid()", RegexOptions.IgnoreCase)
    End Function

    ' One client connection: one SQLite connection, messages answered in turn until the client leaves.
    Private Sub Serve(client As TcpClient)
        Dim packetSize As Integer = 4096
        Using client
        Using stream As NetworkStream = client.GetStream(), db As New SqliteConnection(connectionString)
            db.Open()
            Try
                Do
                    Dim type As Byte
                    Dim message As Byte() = ReadMessage(stream, type)
                    Dim reply As New BinaryWriter(New MemoryStream(), Encoding.Unicode)
                    Select Case type
                        ' The reply refuses encryption whatever the client asks, so a connection
                        ' string that demands encryption fails here. SQL Server can encrypt at
                        ' least the login.
                        Case PreLogin
                            ' VERSION and ENCRYPTION options, then the terminator: encryption not supported.
                            reply.Write(New Byte() {0, 0, 11, 0, 6, 1, 0, 17, 0, 1, &HFF, 11, 0, 6, &H40, 0, 0, 2})
                        ' No user name or password is checked, and the database named in the login
                        ' is ignored. SQL Server rejects a bad login and switches to the database
                        ' it names.
                        Case Login7
                            packetSize = BitConverter.ToInt32(message, 8)
                            WriteLogin(reply, packetSize)
                        Case SqlBatch
                            Dim headers As Integer = BitConverter.ToInt32(message, 0)
                            ' The batch text runs on SQLite after only the two rewrites in
                            ' Translate. Any other T-SQL that SQLite doesn't know comes back as an
                            ' error token instead of running as it would on SQL Server.
                            Execute(db, reply, Encoding.Unicode.GetString(message, headers, message.Length - headers), Nothing, &HFD)
                        Case Rpc
                            Dim reader As New BinaryReader(New MemoryStream(message), Encoding.Unicode)
                            reader.BaseStream.Position = BitConverter.ToInt32(message, 0)
                            ReadRpc(db, reader, reply)
                        Case Else
                            Throw New InvalidDataException("TDS packet type " & type & " is not served")
                    End Select
                    SendMessage(stream, CType(reply.BaseStream, MemoryStream).ToArray(), packetSize)
                Loop
            Catch ex As IOException
            Catch ex As Exception
                Console.WriteLine("SQL Server stand-in: " & ex.Message)
            End Try
        End Using
        End Using
    End Sub

    ' A message is the data of its packets up to the one whose status marks the end of the message.
    Private Shared Function ReadMessage(stream As Stream, ByRef type As Byte) As Byte()
        Dim data As New MemoryStream()
        Dim header(7) As Byte
        Do
            stream.ReadExactly(header, 0, 8)
            type = header(0)
            Dim body(header(2) * 256 + header(3) - 9) As Byte
            stream.ReadExactly(body, 0, body.Length)
            data.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return data.ToArray()
    End Function

    Private Shared Sub SendMessage(stream As Stream, data As Byte(), packetSize As Integer)
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim count As Integer = Math.Min(packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + count = data.Length
            Dim length As Integer = count + 8
            stream.Write(New Byte() {TabularResult, CByte(If(last, 1, 0)), CByte(length >> 8), CByte(length And &HFF), 0, 0, CByte(packetId And &HFF), 0}, 0, 8)
            stream.Write(data, offset, count)
            offset += count
            packetId += 1
        Loop Until offset = data.Length
    End Sub

    ' ENVCHANGE for the database, the collation and the packet size, then LOGINACK and DONE.
    Private Shared Sub WriteLogin(reply As BinaryWriter, packetSize As Integer)
        WriteToken(reply, &HE3, Sub(t)
                                    t.Write(CByte(1))
                                    WriteBVarChar(t, "myWordsDatabase")
                                    WriteBVarChar(t, "master")
                                End Sub)
        WriteToken(reply, &HE3, Sub(t)
                                    t.Write(New Byte() {7, 5})
                                    t.Write(Collation)
                                    t.Write(CByte(0))
                                End Sub)
        WriteToken(reply, &HE3, Sub(t)
                                    t.Write(CByte(4))
                                    WriteBVarChar(t, packetSize.ToString())
                                    WriteBVarChar(t, "4096")
                                End Sub)
        WriteToken(reply, &HAD, Sub(t)
                                    t.Write(New Byte() {1, &H74, 0, 0, 4})
                                    WriteBVarChar(t, "SQL Server stand-in")
                                    t.Write(New Byte() {11, 0, 0, 0})
                                End Sub)
        WriteDone(reply, &HFD, 0, 0, 0)
    End Sub

    ' RPC: sp_executesql (procedure 10), whose first two parameters are the statement and the
    ' declaration of the named parameters that follow.
    Private Sub ReadRpc(db As SqliteConnection, reader As BinaryReader, reply As BinaryWriter)
        Dim nameLength As UShort = reader.ReadUInt16()
        If nameLength <> &HFFFF OrElse reader.ReadUInt16() <> 10 Then
            Throw New InvalidDataException("only sp_executesql is served")
        End If
        reader.ReadUInt16()
        Dim sql As String = Nothing
        Dim parameters As New List(Of SqliteParameter)
        Dim index As Integer = 0
        Do While reader.BaseStream.Position < reader.BaseStream.Length
            Dim name As String = New String(reader.ReadChars(reader.ReadByte()))
            reader.ReadByte()
            Dim value As Object = ReadValue(reader)
            If index = 0 Then
                sql = CStr(value)
            ElseIf index > 1 Then
                parameters.Add(New SqliteParameter(name, value))
            End If
            index += 1
        Loop
        Execute(db, reply, sql, parameters, &HFE)
    End Sub

    ' A parameter's TYPE_INFO and value, for the types that the program's commands send.
    Private Shared Function ReadValue(reader As BinaryReader) As Object
        Dim type As Byte = reader.ReadByte()
        Select Case type
            Case &H26 ' INTN
                reader.ReadByte()
                Select Case reader.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return CLng(reader.ReadInt32())
                    Case Else : Return reader.ReadInt64()
                End Select
            Case &HE7, &HEF ' NVARCHAR, NCHAR
                reader.ReadBytes(7) ' maximum length and collation
                Dim length As UShort = reader.ReadUInt16()
                If length = &HFFFF Then Return DBNull.Value
                Return Encoding.Unicode.GetString(reader.ReadBytes(length))
            Case &H22 ' IMAGE
                reader.ReadInt32()
                Dim length As Integer = reader.ReadInt32()
                If length = -1 Then Return DBNull.Value
                Return reader.ReadBytes(length)
            ' A parameter of any other type, such as datetime or bit, ends the connection, while
            ' SQL Server takes it.
            Case Else
                Throw New InvalidDataException("parameter type " & type & " is not served")
        End Select
    End Function

    ' Runs the statements; each result set goes back as COLMETADATA, ROWs and a DONE (DONEINPROC in
    ' an RPC) with its row count, changes as a DONE with their count, and an error as an ERROR token.
    Private Shared Sub Execute(db As SqliteConnection, reply As BinaryWriter, sql As String, parameters As List(Of SqliteParameter), doneToken As Byte)
        Dim results As New BinaryWriter(New MemoryStream(), Encoding.Unicode)
        Dim statementDone As Byte = If(doneToken = &HFE, CByte(&HFF), doneToken)
        Try
            Using command As SqliteCommand = db.CreateCommand()
                command.CommandText = Translate(sql)
                If parameters IsNot Nothing Then command.Parameters.AddRange(parameters)
                Using reader As SqliteDataReader = command.ExecuteReader()
                    Dim changes As Integer = 0
                    Do
                        If reader.FieldCount > 0 Then
                            If reader.RecordsAffected > changes Then
                                WriteDone(results, statementDone, DoneMore Or DoneCount, CmdChange, reader.RecordsAffected - changes)
                                changes = reader.RecordsAffected
                            End If
                            WriteDone(results, statementDone, DoneMore Or DoneCount, CmdSelect, WriteResultSet(results, reader))
                        End If
                    Loop While reader.NextResult()
                    If reader.RecordsAffected > changes Then
                        WriteDone(results, statementDone, DoneMore Or DoneCount, CmdChange, reader.RecordsAffected - changes)
                    End If
                End Using
            End Using
            reply.Write(CType(results.BaseStream, MemoryStream).ToArray())
            WriteDone(reply, doneToken, 0, 0, 0)
        Catch ex As SqliteException
            WriteToken(reply, &HAA, Sub(t)
                                        t.Write(50000)
                                        t.Write(New Byte() {1, 16})
                                        WriteUsVarChar(t, ex.Message)
                                        WriteBVarChar(t, "SQL Server stand-in")
                                        WriteBVarChar(t, "")
                                        t.Write(1)
                                    End Sub)
            WriteDone(reply, doneToken, DoneError, 0, 0)
        End Try
    End Sub

    ' Column types come from the declared types of SQLite's columns: int, bigint (and SQLite's
    ' INTEGER), binary data as varbinary(max), anything else as nvarchar(max).
    Private Shared Function WriteResultSet(results As BinaryWriter, reader As SqliteDataReader) As Integer
        Dim kinds(reader.FieldCount - 1) As String
        results.Write(CByte(&H81))
        results.Write(CShort(reader.FieldCount))
        For i As Integer = 0 To reader.FieldCount - 1
            Dim declared As String = reader.GetDataTypeName(i).ToLowerInvariant()
            ' Every column gets user type 0 and flags 1, which marks it nullable even when the
            ' table forbids nulls. SQL Server sets these from the column.
            results.Write(0)
            results.Write(CShort(1))
            If declared = "int" Then
                kinds(i) = "int"
                results.Write(New Byte() {&H26, 4})
            ElseIf declared.Contains("int") Then
                kinds(i) = "bigint"
                results.Write(New Byte() {&H26, 8})
            ElseIf declared.Contains("image") OrElse declared.Contains("blob") OrElse declared.Contains("binary") Then
                kinds(i) = "binary"
                results.Write(New Byte() {&HA5, &HFF, &HFF})
            Else
                kinds(i) = "text"
                results.Write(New Byte() {&HE7, &HFF, &HFF})
                results.Write(Collation)
            End If
            WriteBVarChar(results, reader.GetName(i))
        Next
        Dim rows As Integer = 0
        Do While reader.Read()
            results.Write(CByte(&HD1))
            For i As Integer = 0 To reader.FieldCount - 1
                Dim isNull As Boolean = reader.IsDBNull(i)
                Select Case kinds(i)
                    Case "int"
                        results.Write(CByte(If(isNull, 0, 4)))
                        If Not isNull Then results.Write(reader.GetInt32(i))
                    Case "bigint"
                        results.Write(CByte(If(isNull, 0, 8)))
                        If Not isNull Then results.Write(reader.GetInt64(i))
                    Case Else
                        If isNull Then
                            results.Write(ULong.MaxValue)
                        Else
                            Dim data As Byte() = If(kinds(i) = "binary", CType(reader.GetValue(i), Byte()), Encoding.Unicode.GetBytes(reader.GetString(i)))
                            results.Write(CULng(data.Length))
                            If data.Length > 0 Then
                                results.Write(data.Length)
                                results.Write(data)
                            End If
                            results.Write(0)
                        End If
                End Select
            Next
            rows += 1
        Loop
        Return rows
    End Function

    Private Shared Sub WriteDone(writer As BinaryWriter, token As Byte, status As Short, command As Short, count As Long)
        writer.Write(token)
        writer.Write(status)
        writer.Write(command)
        writer.Write(count)
    End Sub

    ' A token whose content follows its 2-byte length.
    Private Shared Sub WriteToken(writer As BinaryWriter, token As Byte, content As Action(Of BinaryWriter))
        Dim body As New BinaryWriter(New MemoryStream(), Encoding.Unicode)
        content(body)
        Dim data As Byte() = CType(body.BaseStream, MemoryStream).ToArray()
        writer.Write(token)
        writer.Write(CShort(data.Length))
        writer.Write(data)
    End Sub

    Private Shared Sub WriteBVarChar(writer As BinaryWriter, text As String)
        writer.Write(CByte(text.Length))
        writer.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Shared Sub WriteUsVarChar(writer As BinaryWriter, text As String)
        writer.Write(CShort(text.Length))
        writer.Write(Encoding.Unicode.GetBytes(text))
    End Sub
End Class
