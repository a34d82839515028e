Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Public Class Cliente
    Public Async Function EnviarMensagem(ip As String, porta As Integer, mensagem As String) As Task
        ' Each call connects synchronously in the TcpClient constructor, writes the message as raw
        ' UTF-8 bytes with no length prefix or terminator, then disposes the connection.
        Using client As New TcpClient(ip, porta)
            Dim stream As NetworkStream = client.GetStream()

            Dim byteMsg As Byte() = Encoding.UTF8.GetBytes(mensagem)
            Await stream.WriteAsync(byteMsg, 0, byteMsg.Length)

            Console.WriteLine("Mensagem enviada!")
        End Using
    End Function

End Class
