' Stand-in for VelveZa's licence server, which can't be had here. Set as http_proxy, it takes
' every http:// request and answers each licence question with a refusal, always.
' Usage: mono Licencias.exe [port]   (8099 by default; listens on 127.0.0.1 only)
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module ServidorLicencias
    Sub Main(args As String())
        Dim escucha As New TcpListener(IPAddress.Loopback, If(args.Length > 0, CInt(args(0)), 8099))
        escucha.Start()
        Do
            Using cliente As TcpClient = escucha.AcceptTcpClient(), flujo As NetworkStream = cliente.GetStream()
                Dim lector As New StreamReader(flujo)
                ' The request line, then the headers up to the blank line.
                Dim peticion As String = lector.ReadLine()
                Do Until String.IsNullOrEmpty(lector.ReadLine())
                Loop
                Dim cuerpo As Byte() = Encoding.UTF8.GetBytes("602-Licencia no valida.")
                Dim cabecera As Byte() = Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Type: text/plain; charset=utf-8" & vbCrLf &
                    "Content-Length: " & cuerpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                flujo.Write(cabecera, 0, cabecera.Length)
                flujo.Write(cuerpo, 0, cuerpo.Length)
                Console.WriteLine(peticion.Split("?"c)(0) & " -> refused")
            End Using
        Loop
    End Sub
End Module
