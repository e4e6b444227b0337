' Stand-in for the regulator, the heating controller that ZALVATIA talks to: a device, not rebuilt.
' A Modbus ASCII slave at one address on 127.0.0.1, over TCP, holding a table of 4001 registers
' (0-4000) and knowing nothing of what they mean. It answers read holding registers (03), write
' one register (06) and write several registers (16); a frame with a wrong LRC, without CRLF or
' for another address gets no answer. It prints one line per request.
'
'   mono Regulator.exe <port> [register file] [slave address, default 1]
'
' The register file holds one "register value" pair a line; the other registers start at 0.
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module Regulator

    Public ReadOnly Registri(4000) As Integer
    Private naslov As Integer = 1
    Private poslusalec As TcpListener
    Private odjemalec As TcpClient

    Sub Main(ByVal args As String())
        Dim port = Zazeni(CInt(args(0)), If(args.Length > 1, args(1), Nothing), If(args.Length > 2, CInt(args(2)), 1))
        Console.WriteLine("Regulator: address " & naslov & " on 127.0.0.1:" & port)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    ''' <summary>Loads the registers, listens (port 0: any free port) and returns the port.</summary>
    Public Function Zazeni(ByVal port As Integer, ByVal datoteka As String, ByVal naslov_slave As Integer) As Integer
        Array.Clear(Registri, 0, Registri.Length)
        If datoteka IsNot Nothing Then
            For Each vrstica In IO.File.ReadAllLines(datoteka)
                Dim deli = vrstica.Split(New Char() {" "c, Chr(9)}, StringSplitOptions.RemoveEmptyEntries)
                If deli.Length >= 2 Then Registri(CInt(deli(0))) = CInt(deli(1)) And &HFFFF
            Next
        End If
        naslov = naslov_slave
        poslusalec = New TcpListener(IPAddress.Loopback, port)
        poslusalec.Start()
        Dim nit As New Threading.Thread(AddressOf Strezi) With {.IsBackground = True}
        nit.Start(poslusalec)
        Return CType(poslusalec.LocalEndpoint, IPEndPoint).Port
    End Function

    ''' <summary>Stops listening and drops the connection, as a regulator that is switched off.</summary>
    Public Sub Ustavi()
        poslusalec.Stop()
        If odjemalec IsNot Nothing Then odjemalec.Close()
    End Sub

    Private Sub Strezi(ByVal p As Object)
        Dim poslusa = CType(p, TcpListener)
        Try
            Do
                odjemalec = poslusa.AcceptTcpClient()
                Try
                    Beri(odjemalec.GetStream())
                Catch ex As IO.IOException
                Catch ex As ObjectDisposedException
                End Try
                odjemalec.Close()
            Loop
        Catch ex As SocketException
        Catch ex As ObjectDisposedException
        End Try
    End Sub

    ''' <summary>Collects frames from ':' to LF and answers each one that is whole and sound.</summary>
    Private Sub Beri(ByVal tok As NetworkStream)
        Dim okvir As New StringBuilder()
        Do
            Dim b = tok.ReadByte()
            If b < 0 Then Exit Sub
            Dim c = ChrW(b)
            If c = ":"c Then okvir.Clear()
            okvir.Append(c)
            If c = vbLf Then
                Dim besedilo = okvir.ToString()
                okvir.Clear()
                If besedilo.StartsWith(":") AndAlso besedilo.EndsWith(vbCrLf) Then
                    Dim odgovor = Odgovori(besedilo.Substring(1, besedilo.Length - 3))
                    If odgovor IsNot Nothing Then
                        Dim podatki = Encoding.ASCII.GetBytes(odgovor)
                        tok.Write(podatki, 0, podatki.Length)
                    End If
                End If
            End If
        Loop
    End Sub

    ''' <summary>The answer frame to one request's hex text (LRC included), or Nothing.</summary>
    Public Function Odgovori(ByVal hex As String) As String
        If hex.Length < 6 OrElse hex.Length Mod 2 <> 0 Then Return Nothing
        Dim bajti As Byte()
        Try
            bajti = Enumerable.Range(0, hex.Length \ 2).Select(Function(i) Convert.ToByte(hex.Substring(i * 2, 2), 16)).ToArray()
        Catch ex As FormatException
            Return Nothing
        End Try
        If bajti.Sum(Function(x) CInt(x)) Mod 256 <> 0 OrElse bajti(0) <> naslov Then Return Nothing
        Dim beseda = Function(i As Integer) bajti(i) * 256 + bajti(i + 1)
        Dim funkcija = bajti(1)
        Dim odgovor As New List(Of Byte) From {bajti(0), funkcija}
        If funkcija = 3 AndAlso bajti.Length = 7 Then
            Dim start = beseda(2), stevilo = beseda(4)
            If start + stevilo > Registri.Length Then Return Nothing
            Console.WriteLine("03 read  " & start & " +" & stevilo)
            odgovor.Add(CByte(stevilo * 2))
            For r = start To start + stevilo - 1
                odgovor.Add(CByte(Registri(r) \ 256)) : odgovor.Add(CByte(Registri(r) And 255))
            Next
        ElseIf funkcija = 6 AndAlso bajti.Length = 7 Then
            Dim register = beseda(2)
            If register >= Registri.Length Then Return Nothing
            Registri(register) = beseda(4)
            Console.WriteLine("06 write " & register & " = " & Registri(register))
            odgovor.AddRange(bajti.Skip(2).Take(4))
        ElseIf funkcija = 16 AndAlso bajti.Length >= 8 AndAlso bajti.Length = 8 + bajti(6) Then
            Dim start = beseda(2), stevilo = beseda(4)
            If start + stevilo > Registri.Length OrElse bajti(6) <> stevilo * 2 Then Return Nothing
            For i = 0 To stevilo - 1
                Registri(start + i) = beseda(7 + i * 2)
            Next
            Console.WriteLine("16 write " & start & " +" & stevilo)
            odgovor.AddRange(bajti.Skip(2).Take(4))
        Else
            Return Nothing
        End If
        odgovor.Add(CByte((256 - odgovor.Sum(Function(x) CInt(x)) Mod 256) Mod 256))
        Return ":" & String.Concat(odgovor.Select(Function(x) x.ToString("X2"))) & vbCrLf
    End Function

End Module
