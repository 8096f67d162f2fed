' A stand-in for Microsoft SQL Server, for trying and testing frm006_SQL連線測試 where no SQL Server
' can be had. It listens for TDS on the address and port it is started with, and serves the one
' account and the databases it is started with. It answers PRELOGIN (no encryption) and LOGIN7
' only: a login with a wrong account or password gets SQL Server's login-failed error (18456), one
' to a database it does not serve gets the cannot-open-database error (4060), any other gets
' LOGINACK. Nothing else: no query is run.
'
'   mono SqlServerStandIn.exe <address> <port> <user> <password> <database> [<database> ...]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Class SqlServerStandIn

    ' The version this stand-in gives for itself in PRELOGIN and LOGINACK.
    Private Shared ReadOnly ServerVersion() As Byte = {15, 0, 0, 1}
    Private Const ServerName As String = "SqlServerStandIn"

    Private ReadOnly Listener As TcpListener
    Private ReadOnly User As String
    Private ReadOnly Password As String
    Private ReadOnly Databases As HashSet(Of String)

    Public Sub New(ByVal address As IPAddress, ByVal port As Integer, ByVal user As String, ByVal password As String, ByVal ParamArray databases() As String)
        Listener = New TcpListener(address, port)
        Me.User = user
        Me.Password = password
        Me.Databases = New HashSet(Of String)(databases, StringComparer.OrdinalIgnoreCase)
    End Sub

    Public Shared Sub Main(ByVal args() As String)
        If args.Length < 5 Then
            Console.Error.WriteLine("SqlServerStandIn <address> <port> <user> <password> <database> [<database> ...]")
            Environment.Exit(2)
        End If
        Dim server As New SqlServerStandIn(IPAddress.Parse(args(0)), CInt(args(1)), args(2), args(3), args.Skip(4).ToArray())
        server.Start()
        Console.WriteLine("SqlServerStandIn listening on {0}:{1}", args(0), server.Port)
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ''' <summary>The port it listens on, once started (port 0 at New takes a free one).</summary>
    Public ReadOnly Property Port() As Integer
        Get
            Return CType(Listener.LocalEndpoint, IPEndPoint).Port
        End Get
    End Property

    Public Sub Start()
        Listener.Start()
        Dim accept As New Thread(AddressOf AcceptLoop)
        accept.IsBackground = True
        accept.Start()
    End Sub

    Public Sub [Stop]()
        Listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Try
            Do
                Dim client As TcpClient = Listener.AcceptTcpClient()
                Dim session As New Thread(Sub() Serve(client))
                session.IsBackground = True
                session.Start()
            Loop
        Catch ex As SocketException
            ' Stop closes the listener.
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    Private Sub Serve(ByVal client As TcpClient)
        Using client
            Try
                Dim stream As NetworkStream = client.GetStream()
                Dim payload() As Byte = Nothing
                If ReadMessage(stream, payload) <> &H12 Then Return
                SendMessage(stream, PreLoginResponse())
                If ReadMessage(stream, payload) <> &H10 Then Return
                SendMessage(stream, LoginResponse(payload))
                ' The login's answer is all it gives; it waits for the client to close.
                Do While ReadMessage(stream, payload) >= 0
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' Reads one TDS message, packet by packet to the one marked end of message, and returns its
    ''' type, or -1 when the client has closed.
    ''' </summary>
    Private Shared Function ReadMessage(ByVal stream As Stream, ByRef payload() As Byte) As Integer
        Dim body As New MemoryStream()
        Dim header(7) As Byte
        Do
            If Not ReadExactly(stream, header) Then Return -1
            Dim data((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadExactly(stream, data) Then Return -1
            body.Write(data, 0, data.Length)
        Loop Until (header(1) And 1) = 1
        payload = body.ToArray()
        Return header(0)
    End Function

    Private Shared Function ReadExactly(ByVal stream As Stream, ByVal buffer() As Byte) As Boolean
        Dim done As Integer = 0
        Do While done < buffer.Length
            Dim n As Integer = stream.Read(buffer, done, buffer.Length - done)
            If n = 0 Then Return False
            done += n
        Loop
        Return True
    End Function

    ''' <summary>Sends a tabular result (type 4) in one packet.</summary>
    Private Shared Sub SendMessage(ByVal stream As Stream, ByVal payload() As Byte)
        Dim length As Integer = payload.Length + 8
        Dim header() As Byte = {4, 1, CByte(length >> 8), CByte(length And 255), 0, 0, 1, 0}
        stream.Write(header, 0, 8)
        stream.Write(payload, 0, payload.Length)
        stream.Flush()
    End Sub

    ''' <summary>
    ''' PRELOGIN's answer: this server's version, encryption not supported, the instance accepted,
    ''' and no MARS.
    ''' </summary>
    Private Shared Function PreLoginResponse() As Byte()
        Dim options()() As Byte = {
            New Byte() {ServerVersion(0), ServerVersion(1), ServerVersion(2), ServerVersion(3), 0, 0},
            New Byte() {2},
            New Byte() {0},
            New Byte() {},
            New Byte() {0}}
        Dim result As New MemoryStream()
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            result.Write({CByte(i), CByte(offset >> 8), CByte(offset And 255), 0, CByte(options(i).Length)}, 0, 5)
            offset += options(i).Length
        Next
        result.WriteByte(&HFF)
        For Each data As Byte() In options
            result.Write(data, 0, data.Length)
        Next
        Return result.ToArray()
    End Function

    ''' <summary>LOGIN7's answer, from the user name, password and database the client sent.</summary>
    Private Function LoginResponse(ByVal login() As Byte) As Byte()
        Dim loginUser As String = LoginText(login, 40)
        Dim loginPassword As String = DecodePassword(login)
        Dim database As String = LoginText(login, 68)
        Dim host As String = LoginText(login, 52)
        If database = "" Then database = "master"
        Dim result As New MemoryStream()
        If loginUser <> User OrElse loginPassword <> Password Then
            WriteError(result, 18456, 14, "Login failed for user '" & loginUser & "'.", host)
        ElseIf Not Databases.Contains(database) Then
            WriteError(result, 4060, 11, "Cannot open database """ & database & """ requested by the login. The login failed.", host)
        Else
            ' ENVCHANGE: the database is now the one asked for.
            Dim change As New MemoryStream()
            change.WriteByte(1)
            WriteBVarChar(change, database)
            WriteBVarChar(change, "")
            WriteToken(result, &HE3, change.ToArray())
            ' LOGINACK: T-SQL, the client's own TDS version (LOGIN7 holds it low byte first,
            ' LOGINACK high byte first), and this server's name and version.
            Dim ack As New MemoryStream()
            ack.WriteByte(1)
            ack.Write({login(7), login(6), login(5), login(4)}, 0, 4)
            WriteBVarChar(ack, ServerName)
            ack.Write(ServerVersion, 0, 4)
            WriteToken(result, &HAD, ack.ToArray())
            WriteDone(result, 0)
        End If
        Return result.ToArray()
    End Function

    ''' <summary>The UCS-2 text whose offset and length in characters stand at index in LOGIN7.</summary>
    Private Shared Function LoginText(ByVal login() As Byte, ByVal index As Integer) As String
        Dim offset As Integer = BitConverter.ToUInt16(login, index)
        Dim chars As Integer = BitConverter.ToUInt16(login, index + 2)
        Return Encoding.Unicode.GetString(login, offset, chars * 2)
    End Function

    ''' <summary>
    ''' LOGIN7 carries the password with each byte's halves swapped and then XORed with 0xA5;
    ''' this undoes that.
    ''' </summary>
    Private Shared Function DecodePassword(ByVal login() As Byte) As String
        Dim offset As Integer = BitConverter.ToUInt16(login, 44)
        Dim bytes(BitConverter.ToUInt16(login, 46) * 2 - 1) As Byte
        For i As Integer = 0 To bytes.Length - 1
            Dim b As Integer = login(offset + i) Xor &HA5
            bytes(i) = CByte(((b And &HF) << 4) Or (b >> 4))
        Next
        Return Encoding.Unicode.GetString(bytes)
    End Function

    ''' <summary>An ERROR token, then DONE with its error bit.</summary>
    Private Shared Sub WriteError(ByVal result As Stream, ByVal number As Integer, ByVal severity As Byte, ByVal message As String, ByVal host As String)
        Dim token As New MemoryStream()
        token.Write(BitConverter.GetBytes(number), 0, 4)
        token.WriteByte(1)
        token.WriteByte(severity)
        Dim text() As Byte = Encoding.Unicode.GetBytes(message)
        token.Write(BitConverter.GetBytes(CUShort(message.Length)), 0, 2)
        token.Write(text, 0, text.Length)
        WriteBVarChar(token, host)
        WriteBVarChar(token, "")
        token.Write(BitConverter.GetBytes(1), 0, 4)
        WriteToken(result, &HAA, token.ToArray())
        WriteDone(result, 2)
    End Sub

    Private Shared Sub WriteToken(ByVal result As Stream, ByVal type As Byte, ByVal data() As Byte)
        result.WriteByte(type)
        result.Write(BitConverter.GetBytes(CUShort(data.Length)), 0, 2)
        result.Write(data, 0, data.Length)
    End Sub

    ''' <summary>DONE: status, command 0, row count 0.</summary>
    Private Shared Sub WriteDone(ByVal result As Stream, ByVal status As Short)
        result.WriteByte(&HFD)
        result.Write(BitConverter.GetBytes(status), 0, 2)
        result.Write(New Byte(9) {}, 0, 10)
    End Sub

    Private Shared Sub WriteBVarChar(ByVal result As Stream, ByVal text As String)
        Dim bytes() As Byte = Encoding.Unicode.GetBytes(text)
        result.WriteByte(CByte(text.Length))
        result.Write(bytes, 0, bytes.Length)
    End Sub

End Class
