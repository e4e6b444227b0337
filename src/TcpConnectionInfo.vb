Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The program's TCP link to the regulator's network adapter: opens one connection, sends a
''' request's text and hands back the text received so far.
''' </summary>
Public Class TcpConnectionInfo

    Private ReadOnly _Client As New TcpClient()

    ''' <summary>
    ''' Connects to address:port; a refused or unreachable address throws, the latter after
    ''' casovna_meja milliseconds.
    ''' </summary>
    Public Sub New(ByVal address As IPAddress, ByVal port As Integer, Optional ByVal casovna_meja As Integer = 3000)
        If Not _Client.ConnectAsync(address, port).Wait(casovna_meja) Then
            _Client.Close()
            Throw New SocketException(SocketError.TimedOut)
        End If
    End Sub

    Public Sub Send(ByVal besedilo As String)
        Dim podatki = Text.Encoding.ASCII.GetBytes(besedilo)
        _Client.GetStream().Write(podatki, 0, podatki.Length)
    End Sub

    ''' <summary>
    ''' The text that has arrived since the last call, or "" when none has; never waits.
    ''' </summary>
    Public Function Receive() As String
        Dim n = _Client.Available
        If n = 0 Then Return ""
        Dim podatki(n - 1) As Byte
        n = _Client.GetStream().Read(podatki, 0, n)
        Return Text.Encoding.ASCII.GetString(podatki, 0, n)
    End Function

    Public Sub Close()
        _Client.Close()
    End Sub

End Class
