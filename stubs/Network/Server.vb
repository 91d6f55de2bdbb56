' Stand-in for the weather network, which can't be had here. It answers the three addresses that
' the program calls (extern/account.php, extern/eingabe_pruefung.php, extern/myawekas.php) by
' their path, as a proxy does: the program reaches it through http_proxy=http://127.0.0.1:PORT.
' Accounts come from accounts.txt beside it; kept reports are appended to a file.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Public Module Network
    ''' <summary>Network.exe [port [reports file [current version]]]; port 0 takes a free one.</summary>
    Public Sub Main(ByVal args() As String)
        Dim port As Integer = If(args.Length > 0, CInt(args(0)), 0)
        Dim reports As String = If(args.Length > 1, args(1), Path.Combine(Path.GetTempPath(), "rennovan-reports.txt"))
        Dim version As String = If(args.Length > 2, args(2), "1.0.0")
        Dim accounts As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "accounts.txt")
        Dim server As New NetworkServer(accounts, reports, version)
        Console.WriteLine("http_proxy=http://127.0.0.1:" & server.Start(port))
        Thread.Sleep(Timeout.Infinite)
    End Sub
End Module

Public Class NetworkServer
    Private ReadOnly accountsFile As String
    Private ReadOnly reportsFile As String
    Private ReadOnly currentVersion As String
    Private ReadOnly reportLock As New Object
    Private listener As TcpListener

    Public Sub New(ByVal accountsFile As String, ByVal reportsFile As String, ByVal currentVersion As String)
        Me.accountsFile = accountsFile
        Me.reportsFile = reportsFile
        Me.currentVersion = currentVersion
    End Sub

    ''' <summary>Listens on 127.0.0.1 and returns the port.</summary>
    Public Function Start(ByVal port As Integer) As Integer
        listener = New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim acceptor As New Thread(AddressOf AcceptLoop)
        acceptor.IsBackground = True
        acceptor.Start()
        Return CType(listener.LocalEndpoint, IPEndPoint).Port
    End Function

    Public Sub [Stop]()
        listener.Stop()
    End Sub

    Private Sub AcceptLoop()
        Do
            Dim client As TcpClient
            Try
                client = listener.AcceptTcpClient()
            Catch ex As Exception
                Return
            End Try
            Dim connection As New Thread(AddressOf Serve)
            connection.IsBackground = True
            connection.Start(client)
        Loop
    End Sub

    ''' <summary>Answers the requests of one connection, which stays open as a web server keeps it.</summary>
    Private Sub Serve(ByVal state As Object)
        Using client As TcpClient = CType(state, TcpClient)
            Dim stream As NetworkStream = client.GetStream()
            Dim reader As New StreamReader(stream, Encoding.ASCII)
            Try
                Dim requestLine As String = reader.ReadLine()
                Do While requestLine IsNot Nothing
                    ' Headers are read and dropped, and no request body is read. An HTTP/1.1
                    ' server reads Content-Length bytes of body before the next request, but this
                    ' stub would take a POST body as the next request line.
                    Do While reader.ReadLine() <> ""
                    Loop
                    Dim body As String = Nothing
                    Dim parts() As String = requestLine.Split(" "c)
                    If parts.Length = 3 Then body = Answer(parts(1))
                    Dim content() As Byte = Encoding.UTF8.GetBytes(If(body, "not found"))
                    Dim head As String = If(body Is Nothing, "HTTP/1.1 404 Not Found", "HTTP/1.1 200 OK") & vbCrLf &
                        "Content-Type: text/html; charset=utf-8" & vbCrLf & "Content-Length: " & content.Length & vbCrLf & vbCrLf
                    Dim headBytes() As Byte = Encoding.ASCII.GetBytes(head)
                    stream.Write(headBytes, 0, headBytes.Length)
                    stream.Write(content, 0, content.Length)
                    requestLine = reader.ReadLine()
                Loop
            Catch ex As IOException
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The answer to a request target (absolute, as through a proxy, or a plain path), or Nothing
    ''' for an address the network does not have.
    ''' </summary>
    Public Function Answer(ByVal target As String) As String
        Dim address As New Uri(New Uri("http://localhost/"), target)
        Dim query As String = address.Query
        If Not query.StartsWith("?val=") Then Return Nothing
        Dim val As String = Uri.UnescapeDataString(query.Substring(5).Split("&"c)(0).Replace("+", " "))
        Dim fields() As String = val.Split(";"c)
        Dim account() As String = If(fields.Length > 1, FindAccount(fields(0), fields(1)), Nothing)

        Select Case address.AbsolutePath
            Case "/extern/account.php", "/extern/myawekas.php"
                If account Is Nothing Then Return "?"
                ' station ID, software, location, active, last report, version, nine locks, map, x, y
                Return "#" & String.Join(";", account(2), account(3), account(4), account(8),
                    LastReport(account(0)), currentVersion, String.Join(";", account, 9, 9),
                    account(5), account(6), account(7))
            Case "/extern/eingabe_pruefung.php"
                If account Is Nothing Then Return "ERROR: unknown user or wrong password"
                Dim sender As String = fields(fields.Length - 1)
                If Not (sender.StartsWith("MyRENNOVAN_") OrElse sender.StartsWith("MyAWEKDL_")) Then
                    Return "ERROR: unknown sender"
                End If
                SyncLock reportLock
                    File.AppendAllText(reportsFile, UnixNow() & ";" & val & vbLf)
                End SyncLock
                If IsOlder(sender.Substring(sender.IndexOf("_"c) + 1), currentVersion) Then Return "OK new"
                Return "OK"
        End Select
        Return Nothing
    End Function

    Private Function FindAccount(ByVal user As String, ByVal hash As String) As String()
        For Each line As String In File.ReadAllLines(accountsFile)
            Dim account() As String = line.Split(";"c)
            If Not line.StartsWith("#") AndAlso account.Length = 18 AndAlso account(0) = user AndAlso account(1) = hash Then
                Return account
            End If
        Next
        Return Nothing
    End Function

    ''' <summary>Unix seconds of the user's last kept report, 0 when there is none.</summary>
    Private Function LastReport(ByVal user As String) As String
        Dim last As String = "0"
        SyncLock reportLock
            If File.Exists(reportsFile) Then
                For Each line As String In File.ReadAllLines(reportsFile)
                    Dim fields() As String = line.Split(";"c)
                    If fields.Length > 1 AndAlso fields(1) = user Then last = fields(0)
                Next
            End If
        End SyncLock
        Return last
    End Function

    Private Shared Function UnixNow() As Long
        Return CLng((DateTime.UtcNow - New DateTime(1970, 1, 1)).TotalSeconds)
    End Function

    Private Shared Function IsOlder(ByVal version As String, ByVal current As String) As Boolean
        Dim have() As String = version.Split("."c)
        Dim want() As String = current.Split("."c)
        For i As Integer = 0 To Math.Min(have.Length, want.Length) - 1
            Dim a As Integer = 0, b As Integer = 0
            Integer.TryParse(have(i), a)
            Integer.TryParse(want(i), b)
            If a <> b Then Return a < b
        Next
        Return have.Length < want.Length
    End Function
End Class
