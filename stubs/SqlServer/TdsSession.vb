' Part of the SQL Server stand-in: one client connection speaking TDS 7.4 as System.Data.SqlClient
' does: pre-login without encryption, login, SQL batches and RPC calls (sp_executesql, stored
' procedures by name, sp_detach_db and sp_attach_single_file_db). Results go back in the column
' types the client expects; failures go back as SQL Server errors.
Imports System.Net.Sockets

Public Class TdsSession

    Private Const ProcExecuteSql As Integer = 10
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly _client As TcpClient
    Private ReadOnly _stream As NetworkStream
    Private ReadOnly _engine As SqlEngine
    Private ReadOnly _login As String
    Private ReadOnly _password As String
    Private ReadOnly _state As New SqlSessionState
    Private _loginDatabase As String = "master"
    Private _packetSize As Integer = 4096

    Public Sub New(ByVal client As TcpClient, ByVal engine As SqlEngine, ByVal login As String, ByVal password As String)
        _client = client
        _stream = client.GetStream()
        _engine = engine
        _login = login
        _password = password
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte
                Dim reset As Boolean
                Dim message As Byte() = ReadMessage(type, reset)
                If message Is Nothing Then Exit Do
                Dim response As New TdsWriter
                Dim keepOpen As Boolean = True
                ' Every session holds the engine's lock for a whole request, so requests from
                ' different connections run one after another here, whereas SQL Server runs them
                ' at the same time.
                SyncLock _engine.SyncRoot
                    ' A reset flag only restores the login database here, while SQL Server's
                    ' connection reset also clears other session state such as temporary tables
                    ' and SET options.
                    If reset Then _state.Database = _loginDatabase
                    Select Case type
                        Case &H12 : PreLogin(response)
                        Case &H10 : keepOpen = Login(New TdsReader(message), response)
                        Case &H1 : Batch(New TdsReader(message), response)
                        Case &H3 : Rpc(New TdsReader(message), response)
                        Case &H6 : response.Done(&HFD, &H20, 0, 0)
                        Case Else
                            ' Message types other than these five, such as bulk load or
                            ' transaction manager requests, get an error from this stub, while SQL
                            ' Server handles them.
                            response.ErrorToken(8009, "The TDS message type " & type & " is not supported.", 16)
                            response.Done(&HFD, &H2, 0, 0)
                    End Select
                End SyncLock
                Send(response.ToArray())
                If Not keepOpen Then Exit Do
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            SyncLock _engine.SyncRoot
                _engine.CloseSession(_state)
            End SyncLock
            _client.Close()
        End Try
    End Sub

#Region " Packets "

    ''' <summary>The payload of one message (its packets joined), or Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef reset As Boolean) As Byte()
        Dim payload As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            reset = reset OrElse (header(1) And &H18) <> 0
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadExactly(body) Then Return Nothing
            payload.Write(body, 0, body.Length)
            If (header(1) And 1) <> 0 Then Return payload.ToArray()
        Loop
    End Function

    Private Function ReadExactly(ByVal buffer As Byte()) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim count As Integer = _stream.Read(buffer, done, buffer.Length - done)
            If count = 0 Then Return False
            done += count
        End While
        Return True
    End Function

    Private Sub Send(ByVal data As Byte())
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(_packetSize - 8, data.Length - offset)
            Dim last As Boolean = offset + size >= data.Length
            Dim packet(size + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, CByte(1), CByte(0))
            packet(2) = CByte((size + 8) >> 8)
            packet(3) = CByte((size + 8) And &HFF)
            packet(6) = packetId
            Buffer.BlockCopy(data, offset, packet, 8, size)
            _stream.Write(packet, 0, packet.Length)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
            If last Then Exit Do
        Loop
    End Sub

#End Region

#Region " Login "

    ''' <summary>Version 15.0.2000, no encryption, no instance name, no MARS.</summary>
    Private Sub PreLogin(ByVal response As TdsWriter)
        ' The reply never offers encryption, whatever the client asks for, while SQL Server can
        ' negotiate TLS at this step, so a client that requires encryption cannot connect to this
        ' stub.
        Dim options As Byte()() = {New Byte() {15, 0, &H7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim optionTypes As Byte() = {0, 1, 2, 4}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            response.Byte(optionTypes(i))
            response.UInt16BigEndian(offset)
            response.UInt16BigEndian(options(i).Length)
            offset += options(i).Length
        Next
        response.Byte(&HFF)
        For Each data As Byte() In options
            response.Bytes(data)
        Next
    End Sub

    ''' <summary>Checks the login and password it was started with; a wrong one gets error 18456.</summary>
    Private Function Login(ByVal request As TdsReader, ByVal response As TdsWriter) As Boolean
        Dim packetSize As Integer = request.Int32At(8)
        Dim user As String = request.StringAt(request.UInt16At(40), request.UInt16At(42))
        Dim password As String = request.PasswordAt(request.UInt16At(44), request.UInt16At(46))
        Dim database As String = request.StringAt(request.UInt16At(68), request.UInt16At(70))
        If user <> _login OrElse password <> _password Then
            response.ErrorToken(18456, "Login failed for user '" & user & "'.", 14)
            response.Done(&HFD, &H2, 0, 0)
            Return False
        End If
        If database <> "" Then
            Try
                _engine.CheckDatabase(database)
            Catch ex As SqlServerException
                response.ErrorToken(4060, "Cannot open database """ & database & """ requested by the login. The login failed.", 11)
                response.Done(&HFD, &H2, 0, 0)
                Return False
            End Try
            _loginDatabase = database
            _state.Database = database
        End If
        response.EnvChange(1, _state.Database, "master")
        response.Byte(&HE3)
        response.UInt16(3 + Collation.Length)
        response.Byte(7)
        response.Byte(CByte(Collation.Length))
        response.Bytes(Collation)
        response.Byte(0)
        response.EnvChange(2, "us_english", "")
        Dim program As String = "Microsoft SQL Server"
        response.Byte(&HAD)
        response.UInt16(1 + 4 + 1 + program.Length * 2 + 4)
        response.Byte(1)
        response.Bytes(New Byte() {&H74, 0, 0, 4})
        response.BVarChar(program)
        response.Bytes(New Byte() {15, 0, &H7, &HD0})
        If packetSize >= 512 AndAlso packetSize <= 32767 Then
            response.EnvChange(4, packetSize.ToString(), _packetSize.ToString())
            _packetSize = packetSize
        End If
        response.Done(&HFD, 0, 0, 0)
        Return True
    End Function

#End Region

#Region " Requests "

    Private Sub Batch(ByVal request As TdsReader, ByVal response As TdsWriter)
        request.SkipAllHeaders()
        Dim sql As String = request.UnicodeToEnd()
        WriteResults(_engine.Execute(_state, sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)), response, False)
    End Sub

    Private Sub Rpc(ByVal request As TdsReader, ByVal response As TdsWriter)
        request.SkipAllHeaders()
        Dim nameLength As Integer = request.UInt16()
        Dim procedure As String = If(nameLength = &HFFFF, "#" & request.UInt16(), request.Unicode(nameLength))
        request.UInt16()
        Dim names As New List(Of String)
        Dim values As New List(Of Object)
        Try
            While Not request.AtEnd
                names.Add(request.Unicode(request.Byte()))
                request.Byte()
                values.Add(request.ParameterValue())
            End While
        Catch ex As NotSupportedException
            response.ErrorToken(8016, ex.Message, 16)
            response.Done(&HFE, &H2, 0, 0)
            Return
        End Try
        Dim parameters As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim results As List(Of StatementResult)
        Dim bare As String = SqlEngine.Unqualified(procedure).ToLowerInvariant()
        If procedure = "#" & ProcExecuteSql OrElse bare = "sp_executesql" Then
            For i As Integer = 2 To names.Count - 1
                parameters(names(i)) = values(i)
            Next
            results = _engine.Execute(_state, CStr(values(0)), parameters)
        ElseIf bare = "sp_detach_db" OrElse bare = "sp_attach_single_file_db" Then
            results = New List(Of StatementResult)
            Try
                If bare = "sp_detach_db" Then
                    _engine.Detach(CStr(values(0)))
                Else
                    _engine.Attach(CStr(values(0)), CStr(values(1)))
                End If
                results.Add(New StatementResult)
            Catch ex As SqlServerException
                results.Add(New StatementResult With {.ErrorNumber = ex.Number, .ErrorMessage = ex.Message})
            End Try
        Else
            For i As Integer = 0 To names.Count - 1
                parameters(names(i)) = values(i)
            Next
            results = _engine.ExecuteProcedure(_state, procedure, parameters)
        End If
        WriteResults(results, response, True)
    End Sub

    ''' <summary>Each statement's rows and DONE token; an error ends the response.</summary>
    Private Sub WriteResults(ByVal results As List(Of StatementResult), ByVal response As TdsWriter, ByVal inProcedure As Boolean)
        Dim doneToken As Byte = If(inProcedure, CByte(&HFF), CByte(&HFD))
        Dim failed As Boolean = False
        For i As Integer = 0 To results.Count - 1
            Dim result As StatementResult = results(i)
            If result.ErrorMessage IsNot Nothing Then
                response.ErrorToken(result.ErrorNumber, result.ErrorMessage, 16)
                failed = True
                Exit For
            End If
            If result.NewDatabase IsNot Nothing Then response.EnvChange(1, result.NewDatabase, _state.Database)
            If result.Columns IsNot Nothing Then response.Rows(result.Columns, result.Rows, Collation)
            Dim more As Boolean = inProcedure OrElse i < results.Count - 1
            response.Done(doneToken, If(more, 1, 0) Or If(result.Command <> 0, &H10, 0), result.Command, result.RowCount)
        Next
        If inProcedure Then
            response.Byte(&H79)
            response.Int32(If(failed, -6, 0))
            response.Done(&HFE, If(failed, &H2, 0), 0, 0)
        ElseIf failed OrElse results.Count = 0 Then
            response.Done(&HFD, If(failed, &H2, 0), 0, 0)
        End If
    End Sub

#End Region

End Class
